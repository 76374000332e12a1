Option Strict Off
Option Explicit On
' The unlock dialog: the code received is stored where Init_FormALoad reads it at the next start
' (record 9 of the log file, NUMLOGX0) and handed to FormA_Activated (AR). Those checks alone
' decide; this form decides nothing.
Public Class deve
	Inherits System.Windows.Forms.Form

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Dim Code As String
		Dim NumFic As Short

		Code = Trim(TextBox1.Text)
		If Code = "" Then Exit Sub

		' Same file and record length as Init_FormALoad; a 15-byte record holds 13 characters.
		NumFic = FreeFile()
		FileOpen(NumFic, System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\System" & FormA.lenght("SJUP_q_.^QZ"), OpenMode.Random, , , 15)
		FilePut(NumFic, Mid(Code, 1, 13), 9)
		FileClose(NumFic)

		FormA.AR = Code

		MsgBox("Le code sera vérifié au prochain démarrage du jeu.", MsgBoxStyle.Information, "Déverrouillage")
		Me.Close()
	End Sub

	Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class
