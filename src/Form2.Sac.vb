Option Strict Off
Option Explicit On
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' One tile of this letter leaves the bag (drawn): one more of its pictures is hidden, from the
	''' end of its row. NBTIRES(Asc(letter)) counts the tiles of the letter out of the bag, so the view
	''' starts full, as the designer shows it. A letter with no picture ("?") changes nothing.
	''' </summary>
	Public Sub RetirerLettreSac(ByVal lettre As String)
		Dim n As Short = NbImagesLettre(lettre)
		If n = 0 Then Exit Sub
		If NBTIRES(Asc(lettre)) < n Then NBTIRES(Asc(lettre)) = NBTIRES(Asc(lettre)) + 1
		AfficherLettre(lettre, n)
	End Sub

	''' <summary>
	''' One tile of this letter goes back into the bag (undo, exchange, new game): one of its hidden
	''' pictures is shown again. Never more than the designer's pictures of the letter.
	''' </summary>
	Public Sub AjouterLettreSac(ByVal lettre As String)
		Dim n As Short = NbImagesLettre(lettre)
		If n = 0 Then Exit Sub
		If NBTIRES(Asc(lettre)) > 0 Then NBTIRES(Asc(lettre)) = NBTIRES(Asc(lettre)) - 1
		AfficherLettre(lettre, n)
	End Sub

	' Picture i of a letter: "_ImageK_i", K = 1 for A .. 26 for Z.
	Private Function ImageLettre(ByVal lettre As String, ByVal i As Short) As PictureBox
		ImageLettre = Controls("_Image" & (Asc(lettre) - 64) & "_" & i)
	End Function

	' The pictures of the letter that belong to its array ImageK (indexes 0 to n - 1); the hidden
	' pictures the designer added after them lie outside the window and are not counted.
	Private Function NbImagesLettre(ByVal lettre As String) As Short
		Dim tableau As Object
		Dim n As Short = 0
		If Not lettre Like "[A-Z]" Then Return 0
		tableau = CallByName(Me, "Image" & (Asc(lettre) - 64), CallType.Get)
		Do While ImageLettre(lettre, n) IsNot Nothing
			If tableau.GetIndex(ImageLettre(lettre, n)) <> n Then Exit Do
			n = n + 1
		Loop
		Return n
	End Function

	' The first n - NBTIRES pictures of the letter show the tiles still in the bag.
	Private Sub AfficherLettre(ByVal lettre As String, ByVal n As Short)
		Dim i As Short
		For i = 0 To n - 1
			ImageLettre(lettre, i).Visible = (i < n - NBTIRES(Asc(lettre)))
		Next i
	End Sub

	' "Fermer" and the window's close box only hide the view: the default instance keeps the
	' bag's state while the game runs.
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Hide()
	End Sub

	Private Sub Form2_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		If eventArgs.CloseReason = CloseReason.UserClosing Then
			eventArgs.Cancel = True
			Me.Hide()
		End If
	End Sub
End Class
