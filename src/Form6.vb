Option Strict Off
Option Explicit On
' "7 et 8 lettres avec tirage": the words made of all the letters of TextBox1 (ListBox1), and of
' those letters plus one more (ListBox2), in the full dictionary.
Public Class Form6
	Inherits System.Windows.Forms.Form

	Private Ana As ClsMots

	Public Sub scrabble()
		Dim Lettres As String
		Dim Mot As String
		Dim NbLettres, i As Integer

		Lettres = SansAccents(TextBox1.Text)
		NbLettres = Len(Lettres)
		ListBox1.Items.Clear()
		ListBox2.Items.Clear()
		Label1.Text = NbLettres & " lettres"
		Label2.Text = NbLettres + 1 & " lettres"
		' The word engine reads A to Z and "?" only: anything else gives no word.
		If NbLettres = 0 Or Lettres Like "*[!A-Z?]*" Then Exit Sub

		If Ana Is Nothing Then
			Ana = New ClsMots
			Ana.Dictionnaire = ModMain.Dico
		End If

		Me.Cursor = Cursors.WaitCursor
		' Words using every letter. A blank's letter follows the word, as in "CHAT (H)".
		For i = 1 To Ana.AnaGramme(Lettres)
			Mot = Ana.GetMot(i)
			If Len(Split(Mot, " ")(0)) = NbLettres Then ListBox1.Items.Add(Mot)
		Next i
		' The "?" stands for the extra letter: words one letter longer use all the letters and it.
		For i = 1 To Ana.AnaGramme(Lettres & "?")
			Mot = Ana.GetMot(i)
			If Len(Split(Mot, " ")(0)) = NbLettres + 1 Then ListBox2.Items.Add(Mot)
		Next i
		Me.Cursor = Cursors.Default
	End Sub

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		scrabble()
	End Sub

	Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click
		Me.Close()
	End Sub
End Class
