Option Strict Off
Option Explicit On
Partial Friend Class Options1
	Inherits System.Windows.Forms.Form

	' Valeurs par défaut de l'onglet Jeu : celles que Init_FormALoad prend quand rien n'est
	' sauvegardé (TMD, CA, DA, VF, MA, CNVV, CNCC, DICS).
	Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
		Option2(0).Checked = True
		Check1.Checked = True
		Duree.Text = "600"
		Veri.Checked = True
		Check2.Checked = True
		Text1.Text = "2"
		Text2.Text = "2"
		CheckDicoSimp.Checked = True
	End Sub

	' Un clic sur l'intitulé d'un niveau règle TrackBarNiveau sur ce niveau ; contre Ordi, seul
	' cet intitulé reste en gras, comme CBJeuContreOrdi le marque.
	Private Sub Lbniv_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lbniv1.Click, Lbniv2.Click, Lbniv3.Click, Lbniv4.Click, Lbniv5.Click
		Dim niveaux() As Label = {Lbniv1, Lbniv2, Lbniv3, Lbniv4, Lbniv5}
		Dim k As Short
		TrackBarNiveau.Value = Array.IndexOf(niveaux, sender) + 1
		For k = 0 To 4
			If k + 1 = TrackBarNiveau.Value And CBJeuContreOrdi.Checked Then
				niveaux(k).Font = New Font(niveaux(k).Font, FontStyle.Bold)
			Else
				niveaux(k).Font = New Font(niveaux(k).Font, FontStyle.Regular)
			End If
		Next k
	End Sub

	' Couleurs personnalisées : la case cliquée prend la couleur choisie (que OK lit dans BackColor)
	' et coche son option, "Fond personnalisé" ou "couleur texte".
	Private Sub TextCouleur_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TextCouleurFond.Click, TextCouleurTexte.Click
		ColorDialog1.Color = sender.BackColor
		If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			sender.BackColor = ColorDialog1.Color
			If sender Is TextCouleurFond Then CheckBoxFondPerso.Checked = True Else CheckCouleurTexte.Checked = True
		End If
	End Sub

	' Image de fond de la fenêtre de jeu : le fichier choisi va, à OK, à IMAGE_FOND et sous IMG, que
	' Init_FormALoad lit pour SetImageFond.
	Private Sub BtRevers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtRevers.Click
		OpenFileDialog1.Filter = "Images (*.bmp;*.jpg;*.gif;*.png)|*.bmp;*.jpg;*.jpeg;*.gif;*.png"
		If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
			IMAGEFOND = OpenFileDialog1.FileName
		End If
	End Sub
End Class
