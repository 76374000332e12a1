Option Strict Off
Option Explicit On
' "Vérifier un mot": the word typed is looked up in the full dictionary (ODS), as AnaVerif does.
Public Class Form5
	Inherits System.Windows.Forms.Form

	Private AnaVerif As ClsMots

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Dim Mot As String

		Mot = SansAccents(TextBox1.Text)
		If Mot = "" Then Exit Sub

		If AnaVerif Is Nothing Then
			AnaVerif = New ClsMots
			AnaVerif.Dictionnaire = ModMain.Dico
		End If

		' IsMotexiste reads letters A to Z only, so anything else is not a word of the list.
		If Not Mot Like "*[!A-Z]*" AndAlso AnaVerif.IsMotexiste(Mot) Then
			Label2.Text = Mot & " est valide."
		Else
			Label2.Text = Mot & " n'est pas dans le dictionnaire."
		End If
	End Sub

	Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class
