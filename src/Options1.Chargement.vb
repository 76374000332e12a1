Option Strict Off
Option Explicit On
Partial Friend Class Options1
	Inherits System.Windows.Forms.Form

	' Noms des grilles dans l'ordre de ComboGrille et de FormA.TYPEDEPLATEAU.
	Private ReadOnly NOMSGRILLE() As String = {"Defaut", "Etoile", "Carrefour", "Excentrique", "Losange", "Quadruples", "Megaprime", "Péripherie", "Parcimonie", "Couronne", "SansPrime"}
	' Le thème de couleur et l'image de fond choisis, que seul OK applique et sauvegarde.
	Dim CHOIXCOULEUR As String
	Dim IMAGEFOND As String

	''' <summary>
	''' Opens the dialog on the current settings: FormA's values, or the saved ones that FormA
	''' keeps no field for. LOADENCOURS is True while the controls are being set.
	''' </summary>
	Private Sub Options1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		LOADENCOURS = True
		IOK = False
		PARTIECHANGEE = False
		Select Case FormA.MODEJEU
			Case "training"
				Option1(0).Checked = True
			Case "duplicate"
				Option1(2).Checked = True
			Case Else
				Option1(1).Checked = True
		End Select
		If FormA.MODETIRAGE = "manu" Then Option2(1).Checked = True Else Option2(0).Checked = True
		CHOIXCOULEUR = FormA.CHOIXCOULEUR
		IMAGEFOND = FormA.IMAGE_FOND
		Option4(Val(FormA.CHOIXCOULEUR)).Checked = True
		ComboGrille.SelectedIndex = FormA.TYPEDEPLATEAU
		If GetSetting("Autostat", "Layout", "CFG", "1") = "2" Then RadioFondg2.Checked = True Else RadioFondg1.Checked = True
		If GetSetting("Autostat", "Layout", "STJ", "2") = "1" Then RadioButtonJetonsModernes.Checked = True Else RadioButtonJetonsClassiques.Checked = True
		TrackBarNiveau.Value = FormA.NIVEAUJEU
		CBJeuContreOrdi.Checked = FormA.JEUCONTREORDI
		' The computer stays player 2 here even when the draw made it begin: OK takes the swapped
		' pair as no change.
		If FormA.JOUEUR1 = "Ordi" Then
			NomJoueur(1).Text = FormA.JOUEUR2
			NomJoueur(2).Text = FormA.JOUEUR1
		Else
			NomJoueur(1).Text = FormA.JOUEUR1
			NomJoueur(2).Text = FormA.JOUEUR2
		End If
		Check1.Checked = FormA.CHRONOACTIF
		' DA holds the duration plus 8038, as Button1_Click saves it.
		Duree.Text = Val(GetSetting("Autostat", "Layout", "DA", "8638")) - 8038
		CheckBoxSons.Checked = FormA.SONACTIF
		Check2.Checked = FormA.MASQUERLETTRESECONDJOUEUR
		Veri.Checked = FormA.VERIFICATION
		Text1.Text = FormA.MINIVOYELLE
		Text2.Text = FormA.MINICONSONE
		CheckDicoSimp.Checked = FormA.CHOIXDICOSIMPLIFIE
		CheckBoxFondPerso.Checked = FormA.CHOIX_COULEUR_PERSO_FOND
		CheckCouleurTexte.Checked = FormA.CHOIX_COULEUR_PERSO_TEXTE
		TextCouleurFond.BackColor = FormA.COULEUR_PERSO_FOND
		TextCouleurTexte.BackColor = FormA.COULEUR_PERSO_TEXTE
		LOADENCOURS = False
		' L'onglet choisi avant l'ouverture (SelectTab) est la page montrée.
		For Each Page As TabPage In TabControl1.TabPages
			If Page Is TabControl1.SelectedTab Then Page.Show() Else Page.Hide()
		Next
	End Sub

	' Type de partie : 0 entraînement, 1 partie normale, 2 tirage commun.
	Private Sub Option1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option1.CheckedChanged
		If sender.Checked = False Then Exit Sub
		CHOIXMODEJEU = Option1.GetIndex(sender)
		' Masking the opponent's letters only applies to a normal game, as ChangerTrait does.
		Check2.Enabled = CHOIXMODEJEU = 1
	End Sub

	' Tirage : 0 automatique, 1 manuel.
	Private Sub Option2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option2.CheckedChanged
		If sender.Checked Then CHOIXMODETIRAGE = Option2.GetIndex(sender)
	End Sub

	' Couleur de fond : l'indice du bouton est le thème colN que OK applique.
	Private Sub Option4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option4.CheckedChanged
		If sender.Checked Then CHOIXCOULEUR = CStr(Option4.GetIndex(sender))
	End Sub

	' OK a demandé une nouvelle partie : elle commence dès que la boîte est fermée, d'où qu'on l'ait ouverte.
	Private Sub Options1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
		If FormA.LANCERDEBUTJEU Then FormA.BeginInvoke(New MethodInvoker(AddressOf FormA.LancerPartieDemandee))
	End Sub

	' Fond de la grille : 1 blanc, 2 image Fond_Grille.
	Private Sub RadioFondg_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioFondg1.CheckedChanged, RadioFondg2.CheckedChanged
		If RadioFondg2.Checked Then CHOIXCOULEUR_FG = 2 Else CHOIXCOULEUR_FG = 1
	End Sub

	' Style des jetons : 1 modernes (ImageM), 2 classiques (Image1), comme Init_FormALoad lit STJ.
	Private Sub RadioButtonJetons_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonJetonsClassiques.CheckedChanged, RadioButtonJetonsModernes.CheckedChanged
		If RadioButtonJetonsModernes.Checked Then STYLEJETONS = 1 Else STYLEJETONS = 2
		ImageM_1.Visible = RadioButtonJetonsModernes.Checked
		_Image1_1.Visible = Not RadioButtonJetonsModernes.Checked
	End Sub

	''' <summary>
	''' Draws the named bonus layout in PictureBoxRef: FormA lays it (its Image6 squares), each
	''' square's picture is drawn at its place, one fifteenth of the box a side, and FormA's own
	''' layout (TYPEDEPLATEAU) is laid again. The LigneFine lines mark the 15 x 15 squares and
	''' the LigneEpaisse lines the border.
	''' </summary>
	Public Sub dessinergrille(ByVal nom As String)
		Dim l As Integer = PictureBoxRef.Width
		Dim h As Integer = PictureBoxRef.Height
		Dim dessin As New Bitmap(l, h)
		Dim g As Graphics = Graphics.FromImage(dessin)
		Dim k As Short
		g.Clear(Color.White)
		' Each picture fills its square, edge to edge.
		g.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
		g.PixelOffsetMode = Drawing2D.PixelOffsetMode.Half
		' Only the squares laid by this layout get a picture back.
		For k = 0 To 100
			FormA.Image6(k).Image = Nothing
		Next k
		PoserGrille(Array.IndexOf(NOMSGRILLE, nom))
		For k = 0 To 100
			If FormA.Image6(k).Image IsNot Nothing Then
				g.DrawImage(FormA.Image6(k).Image, CSng((FormA.Image6(k).Left - FormA.XMINGRILLE) \ FormA.LARGEURJETON) * l / 15, CSng((FormA.Image6(k).Top - FormA.YMINGRILLE) \ FormA.HAUTEURJETON) * h / 15, CSng(l / 15), CSng(h / 15))
			End If
		Next k
		g.Dispose()
		PoserGrille(FormA.TYPEDEPLATEAU)
		PictureBoxRef.Image = dessin
		PictureBoxRef.Visible = True
		PictureBoxRef.SendToBack()
		For k = 1 To 14
			TabPage2.Controls("LigneFine" & k).SetBounds(PictureBoxRef.Left + k * l \ 15, PictureBoxRef.Top, 1, h)
			TabPage2.Controls("LigneFineH" & k).SetBounds(PictureBoxRef.Left, PictureBoxRef.Top + k * h \ 15, l, 1)
		Next k
		LigneEpaisse1.SetBounds(PictureBoxRef.Left - 1, PictureBoxRef.Top - 1, l + 2, 2)
		LigneEpaisse2.SetBounds(PictureBoxRef.Left - 1, PictureBoxRef.Top + h - 1, l + 2, 2)
		LigneEpaisse3.SetBounds(PictureBoxRef.Left - 1, PictureBoxRef.Top - 1, 2, h + 2)
		LigneEpaisse4.SetBounds(PictureBoxRef.Left + l - 1, PictureBoxRef.Top - 1, 2, h + 2)
	End Sub

	' Pose sur FormA la grille d'indice n (ordre de ComboGrille), l'étoile pour tout autre indice.
	Private Sub PoserGrille(ByVal n As Short)
		Select Case n
			Case 0
				FormA.GrillePlateau_par_defaut()
			Case 2
				FormA.GrilleCarrefour()
			Case 3
				FormA.GrilleExcentrique()
			Case 4
				FormA.GrilleLosange()
			Case 5
				FormA.GrilleMot_quadruples()
			Case 6
				FormA.GrilleMegaprime()
			Case 7
				FormA.GrillePeripherie()
			Case 8
				FormA.GrilleParcimonie()
			Case 9
				FormA.GrilleCouronne()
			Case 10
				FormA.GrilleSans_Prime()
			Case Else
				FormA.GrilleEtoile()
		End Select
	End Sub
End Class
