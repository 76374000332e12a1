Option Strict Off
Option Explicit On
' The "À propos" box: the program's name and version.
Public Class Form1
	Inherits System.Windows.Forms.Form

	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Two lines are shown: the game's name, then "Version " followed by
		' FormA.VERSION_COURANTE, split by vbCrLf.
		Label2.Text = "Jeu de lettres" & vbCrLf & "Version " & FormA.VERSION_COURANTE
	End Sub

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' The button's only action is closing this box.
		Me.Close()
	End Sub
End Class
