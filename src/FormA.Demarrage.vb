Option Strict Off
Option Explicit On

Partial Friend Class FormA
	Inherits System.Windows.Forms.Form
	'(DOMAINE GENERAL)

	Sub gestion_resolution_ecran()
		Dim mon_ecran_largeur_totale, mon_ecran_hauteur_totale As Long ' FONCTION POUR DEFINIR LA RESOLUTION DE L'ECRAN
		Dim mon_ecran_largeur, mon_ecran_hauteur As Integer
		mon_ecran_largeur_totale = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
		mon_ecran_hauteur_totale = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
		mon_ecran_largeur = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width
		mon_ecran_hauteur = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height

		' And binds before Or, so this reads (w < 1024 And h < 768) Or w < 1014 Or h < 720. It
		' only warns and does not stop start-up.
		If mon_ecran_largeur_totale < 1024 And mon_ecran_hauteur_totale < 768 Or mon_ecran_largeur_totale < 1014 Or mon_ecran_hauteur_totale < 720 Then
			MsgBox("Le jeu requiert une résolution de 1024 * 768 au minimum, en taille de police normale." & vbCrLf & vbCrLf & "Pour profiter pleinement de Torbevel+ il est recommandé d'augmenter votre résolution d'écran, ou bien diminuer la taille de la police par le Panneau de Configuration Windows (rubrique affichage).")
		End If

		If mon_ecran_largeur_totale <= 1024 And mon_ecran_hauteur_totale <= 768 Then
			'DANS CE CAS L'ECRAN N'EST PAS EN GRAND ECRAN
			GRAND_ECRAN = False
			' The saved value is applied as a FormWindowState number, so the default "2" maps to
			' Maximized.
			WINDOWS_STATE = Val(GetSetting("Autostat", "Layout", "WST", "2")) 'PAR DEFAUT TOUJOURS EN MODE EN FENETRE, APRES OPTIONS DE JEU MENU POPUP POSSIBILITE DE PASSER EN PLEIN ECRAN
			Me.WindowState = WINDOWS_STATE

			Me.Width = mon_ecran_largeur
			Me.Height = mon_ecran_hauteur

			'Position de la feuille pour bien remplir l'ecran
			Me.Location = New Point(0, 0)
			' When the working area is below 1014 x 720, the form is made at least 1024 x 730,
			' given a fixed border and forced to maximized.
			If Me.Width < 1014 Or Me.Height < 720 Then
				Me.Width = max(mon_ecran_largeur, 1024)
				Me.Height = max(mon_ecran_hauteur, 730)
				Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
				Me.MaximizeBox = False
				WINDOWS_STATE = Val(GetSetting("Autostat", "Layout", "WST", "2")) 'PAR DEFAUT TOUJOURS EN MODE EN FENETRE, APRES OPTIONS DE JEU MENU POPUP POSSIBILITE DE PASSER EN PLEIN ECRAN
				Me.WindowState = FormWindowState.Maximized
			End If
			'Sinon on laisse tout par defaut
		Else

			' The large layout depends on the working area, not the full screen bounds.
			If mon_ecran_largeur >= 1320 And mon_ecran_hauteur >= 852 Then
				'DANS CE CAS L'ECRAN EST EN GRAND ECRAN

				GRAND_ECRAN = True
				'Retailler fenêtre
				If mon_ecran_hauteur < 860 Then
					WINDOWS_STATE = Val(GetSetting("Autostat", "Layout", "WST", "2")) 'PAR DEFAUT TOUJOURS EN MODE EN FENETRE, APRES OPTIONS DE JEU MENU POPUP POSSIBILITE DE PASSER EN PLEIN ECRAN
				Else

					WINDOWS_STATE = Val(GetSetting("Autostat", "Layout", "WST", "2")) 'PAR DEFAUT TOUJOURS EN MODE EN FENETRE, APRES OPTIONS DE JEU MENU POPUP POSSIBILITE DE PASSER EN PLEIN ECRAN
				End If
				Me.WindowState = WINDOWS_STATE

				' The width is capped at 1310 and centred on the full screen. For example, on a
				' 1440-wide screen Left is (1440 - 1310) / 2 = 65.
				Me.Width = min(1310, System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width)
				Me.Height = min(865, System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height)
				Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
			Else
				'DANS CE CAS L'ECRAN N'EST PAS EN GRAND ECRAN, MAIS PLUS PETIT QUE DU 1320 * 852
				GRAND_ECRAN = False
				Me.Width = 1042
				Me.Height = 753

				WINDOWS_STATE = Val(GetSetting("Autostat", "Layout", "WST", "2")) 'PAR DEFAUT TOUJOURS EN MODE EN FENETRE, APRES OPTIONS DE JEU MENU POPUP POSSIBILITE DE PASSER EN PLEIN ECRAN
				Me.WindowState = WINDOWS_STATE

				Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2

				' This is the same small-screen fallback as above, but with a minimum width of
				' 1042.
				If System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width < 1014 Or Screen.PrimaryScreen.WorkingArea.Height < 720 Then
					Me.Width = max(mon_ecran_largeur, 1042)
					Me.Height = max(mon_ecran_hauteur, 730)
					Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
					Me.MaximizeBox = False
					Me.WindowState = FormWindowState.Maximized
				End If
			End If

		End If
	End Sub

	Sub Init_FormALoad()
		Dim NumFic As Short
		Dim X1, X2 As Double
		Dim j As Integer
		Dim DATERECALCUL, DATERECALCUL1 As Short
		Dim NUMLOGX0 As String = "", NUMLOGX1 As String = ""
		Dim CHOIXCONFIG, CHOIXTYPEAFFICHAGE As String
		Dim CHEMIN_ACCES1 As String

		Dim DOSSIERLOCAL As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData)

		'SI LE REPERTOIRE TORBEVEL SOUHAITE N'EXISTE PAS ON LE CREE AVEC CETTE BOUCLE SUIVANTE
		If My.Computer.FileSystem.FileExists(DOSSIERLOCAL & "\Torbevel\Parties") = False Then
			Dim MON_DOSSIER As New System.IO.DirectoryInfo(DOSSIERLOCAL)
			MON_DOSSIER.CreateSubdirectory("Torbevel\Parties")
		End If
		' Status 1 is the default; the checks below set it to 3 or 2.
		STATUTLICENCE = 1
		NumFic = FreeFile()

		Dim PATHONDATA0, PATHONDATA2 As String

		PATHONDATA0 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)
		If My.Computer.FileSystem.FileExists(PATHONDATA0 & "\System") = False Then
			Dim MON_DOSSIER As New System.IO.DirectoryInfo(PATHONDATA0)
			MON_DOSSIER.CreateSubdirectory("System")
		End If

		PATHONDATA2 = System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\System"

		CHEMIN_ACCES1 = PATHONDATA2 & Lenght("SJUP_q_.^QZ")  '>>> FICHIER X DEJA EXISTANT LOG STANDARD PROGRAMME
		' Records are 15 bytes long. When the file is new or empty, EOF is true, both values stay
		' "" and Val gives 0.
		FileOpen(NumFic, CHEMIN_ACCES1, OpenMode.Random, , , 15)
		If (EOF(NumFic) = False) Then
			FileGet(NumFic, NUMLOGX0, 9, False)  '>>>LOG PC
			FileGet(NumFic, NUMLOGX1, 11, False) '>>>LOG VERIFICATION
		End If
		FileClose(NumFic)

		Dim NUM_SYSTEM_INST_DEBUT, NUM_SYSTEM_INST_DATE_BASE_DU_SYSTEM As String
		NUM_SYSTEM_INST_DEBUT = GetSetting("Autostat", "Layout", "FNT", "0")
		NUM_SYSTEM_INST_DATE_BASE_DU_SYSTEM = GetSetting("Autostat", "Layout", "WTH", "0")

		' A match with the stored FNT value means the full licence: status becomes 3, the remain1
		' menu is disabled and CoupN.Tag is set to "1". Any other value goes through the trial
		' counting below.
		If Val(NUMLOGX0) = (Math.Abs(Int(Math.Cos(Val(NUM_SYSTEM_INST_DEBUT)) * 7956958)) + Math.Abs(Int(Math.Sin(Val(NUM_SYSTEM_INST_DEBUT)) * 1000000)) + 35868921) Then 'VERSION REMOVE
			CoupN.Tag = "1"
			Me.Text = "Torbevel+ " & VERSION_COURANTE & Lenght("  M__agle w\[nièk_")

			Me.remain1.Enabled = False
			STATUTLICENCE = 3

		Else

			' An FNT value of 0 means first run. A machine number is taken from the drive serial,
			' then the board serial, then a random number, and saved as FNT.
			If Val(NUM_SYSTEM_INST_DEBUT) = 0 Then
				'AFFECTATION DES NUMEROS  SYSTEM STATIC
				Dim BoardSerial As String

				BoardSerial = GetDriveSerialNumber()
				BoardSerial = Trim(BoardSerial)
				BoardSerial = Supprimer20ADroite(BoardSerial)
				BoardSerial = Replace(BoardSerial, " ", "")
				BoardSerial = Replace(BoardSerial, "_", "")
				' The serial is kept only if more than 4 characters remain after removing spaces
				' and underscores. The prefix saved in FDD records which source was used.
				If BoardSerial IsNot Nothing AndAlso BoardSerial.Length > 4 Then

					SaveSetting("Autostat", "Layout", "FDD", "Di:" & BoardSerial)

					Dim Tmp As String
					Tmp = transform(BoardSerial)
					X1 = Val(Tmp)
				Else

					Dim BaseBoardSerial As String

					BaseBoardSerial = GetBaseBoardSerialNumber()

					BaseBoardSerial = Trim(BaseBoardSerial)
					BaseBoardSerial = Replace(BaseBoardSerial, " ", "")
					BaseBoardSerial = Replace(BaseBoardSerial, "_", "")
					If BaseBoardSerial IsNot Nothing AndAlso BaseBoardSerial.Length > 4 Then
						SaveSetting("Autostat", "Layout", "FDD", "Bi:" & BaseBoardSerial)

						Dim Tmp As String
						Tmp = transform(BaseBoardSerial)
						X1 = Val(Tmp)
					Else
						SaveSetting("Autostat", "Layout", "FDD", "A")
						Randomize()
						' The result always falls in 10000000..99999999, so it has eight digits.
						X1 = 10000000 + Int(Rnd() * 90000000)  'DANS CE CAS ON FORGE QUI SERA BON POUR LA SUITE LA DATE  10000000 + ALEA * 90M
					End If
				End If
				SaveSetting("Autostat", "Layout", "FNT", X1) 'MEMORISATION D'UN NUMERO PROPRE A L'ENVT( Xij0 )
				' These keys use the same random range and are not related to X1.
				SaveSetting("Autostat", "Layout", "HDR", 10000000 + Int(Rnd() * 90000000)) 'CORRESPONDANCE DE X1 CF CONSTRUC BDD .db
				SaveSetting("Autostat", "Layout", "RTD", 10000000 + Int(Rnd() * 90000000)) ' CLE LOG n° 01 à proscrire aucune corrélation avec le vrai log
				SaveSetting("Autostat", "Layout", "DZS", 10000000 + Int(Rnd() * 90000000)) ' CLE LOG n° 02 à proscrire aucune corrélation avec le vrai log
				SaveSetting("Autostat", "Layout", "EEF", 10000000 + Int(Rnd() * 90000000)) ' CLE LOG n° 03 à proscrire aucune corrélation avec le vrai log
				SaveSetting("Autostat", "Layout", "EEG", 10000000 + Int(Rnd() * 90000000)) ' CLE LOG n° 04 à proscrire aucune corrélation avec le vrai log
			End If

			' Each launch adds 5584 to WTH, so after n launches WTH holds n * 5584. For example,
			' the third launch stores 16752.
			DATERECALCUL = 5584
			X1 = Val(NUM_SYSTEM_INST_DATE_BASE_DU_SYSTEM) + DATERECALCUL
			SaveSetting("Autostat", "Layout", "WTH", X1)   '..... JOURS

			DATERECALCUL1 = 7691
			NumFic = FreeFile()
			FileOpen(NumFic, CHEMIN_ACCES1, OpenMode.Random, , , 15)
			' Record 11 grows by 7691 each launch, in step with WTH. Both counters must give the
			' same launch count, or status drops to 2.
			X2 = Val(NUMLOGX1) + DATERECALCUL1
			FilePut(NumFic, CStr(X2), 11)
			FileClose(NumFic)
			' The arithmetic runs before the & joins, so the title shows 11 minus the launch
			' count. For example, the third launch shows 8.
			Me.Text = "Torbevel+ " & VERSION_COURANTE & " Version d'évaluation - " & 11 - (X1 / DATERECALCUL) & Lenght(" \m`Og(p) i_`b_kk(m)")
			CoupN.Tag = "0"
			If (X2 / DATERECALCUL1) <> (X1 / DATERECALCUL) Then
				Me.Text = "Torbevel+ " & VERSION_COURANTE & Lenght(" gélV]bb ['_`a_f \r]Wpéb")
				STATUTLICENCE = 2
			End If

			' After more than 10 launches the trial is over, and status 2 also turns off the
			' computer opponent further down.
			If (X2 / DATERECALCUL1) > 10 Then
				Me.Text = "Torbevel+ " & VERSION_COURANTE & Lenght(" gélV]bb ['_`a_f \r]Wpéb")
				STATUTLICENCE = 2
			End If
		End If

		Dim CHOIXTAILLEECRAN As String
		' This must run before GRAND_ECRAN is read below.
		gestion_resolution_ecran()

		If GRAND_ECRAN = True Then
			' CShort throws if the stored STJ text is not numeric. Values other than "1" and "2"
			' leave ImageGLOBAL unset.
			CHOIXTAILLEECRAN = CStr(CShort(GetSetting("Autostat", "Layout", "STJ", "2")))
		Else
			CHOIXTAILLEECRAN = CStr(CShort(GetSetting("Autostat", "Layout", "STJ", "2")))
		End If

		'CHOIX D'AFFICHAGE (TAILLE DES JETONS)
		Select Case CHOIXTAILLEECRAN
			Case "1"
				ImageGLOBAL = Me.ImageM
			Case "2"
				ImageGLOBAL = Me.Image1
		End Select

		'CONFIGURATIONS
		If GRAND_ECRAN = True Then
			InitResol_1440_par_900()
		Else
			InitResol_1024_par_768()
		End If

		' MODE D'AFFICHAGE PAR DEFAUT EN FONCTION DE LA LICENCE
		Dim partie As Boolean = False '>>> PAS EN PARTIE (A VRAI SINON)
		Call initialisation(partie)
		' The panel is centred using widths and heights that are 1.5 % and 5 % larger. For
		' example, a 1000-wide panel in a 1042 form gives Left = (1042 - 1015) / 2 = 13.
		Panel1.Left = (Me.Width - (Panel1.Width) * 1.015) / 2
		Panel1.Top = (Me.Height + MainMenu1.Height - (Panel1.Height) * 1.05) / 2


		' The seven rack masks step by one token width minus 1 pixel. GAUCHEDURACK and
		' LARGEURJETON must already be set here.
		For j = 0 To 6
			Mask1(j).Left = GAUCHEDURACK + j * (LARGEURJETON - 1)
			Mask2(j).Left = GAUCHEDURACK + j * (LARGEURJETON - 1)
		Next

		'CONFIGURATION INIT
		' 0----->training
		' 1----->libre
		' 2----->duplicate

		CHOIXCONFIG = GetSetting("Autostat", "Layout", "JMD", "1")
		' An unknown JMD value leaves MODEJEU empty and runs no mode configuration.
		Select Case CHOIXCONFIG
			Case "0"
				MODEJEU = "training"
				Njoueur(2).Visible = False
				Label1(2).Visible = False
				Label11.Visible = False
				ConfigTraining()
			Case "1"
				MODEJEU = "libre"
				Njoueur(2).Visible = True
				Label1(2).Visible = True
				Label11.Visible = True
				ConfigLibre()
			Case "2"
				MODEJEU = "duplicate"
				Njoueur(2).Visible = True
				Label1(2).Visible = True
				Label11.Visible = True
				ConfigDuplicate()
		End Select

		'MODE DE TIRAGE
		CHOIXCONFIG = GetSetting("Autostat", "Layout", "TMD", "0")
		Select Case CHOIXCONFIG
			Case "0"
				MODETIRAGE = "auto"
			Case "1"
				MODETIRAGE = "manu"
		End Select

		'DESTIBUTION DE PRIME
		CHOIXCONFIG = GetSetting("Autostat", "Layout", "CP", "0")

		Select Case CHOIXCONFIG
			Case "0"
				GrillePlateau_par_defaut()
			Case "1"
				GrilleEtoile()
			Case "2"
				GrilleCarrefour()
			Case "3"
				GrilleExcentrique()
			Case "4"
				GrilleLosange()
			Case "5"
				GrilleMot_quadruples()
			Case "6"
				GrilleMegaprime()
			Case "7"
				GrillePeripherie()
			Case "8"
				GrilleParcimonie()
			Case "9"
				GrilleCouronne()
			Case "10"
				GrilleSans_Prime()
			' An unknown CP value falls back to the star grid, and CHOIXCONFIG is reset so
			' TYPEDEPLATEAU matches the grid that was drawn.
			Case Else
				GrilleEtoile()
				CHOIXCONFIG = "1"
		End Select

		TYPEDEPLATEAU = Val(CHOIXCONFIG) 'IMPORTANT sauvegarde


		'COULEUR
		If GRAND_ECRAN = True Then
			CHOIXCOULEUR = GetSetting("Autostat", "Layout", "CC", "5")
		Else
			CHOIXCOULEUR = GetSetting("Autostat", "Layout", "CC", "6")
		End If

		' With Option Strict Off the stored text is converted to Boolean, and anything other than
		' True or False throws.
		CHOIX_COULEUR_PERSO_FOND = GetSetting("Autostat", "Layout", "CCPF", "False")
		CHOIX_COULEUR_PERSO_TEXTE = GetSetting("Autostat", "Layout", "CCPT", "False")

		' CPF holds an ARGB integer, and "0" means no custom colour.
		If GetSetting("Autostat", "Layout", "CPF", "0") <> "0" Then
			COULEUR_PERSO_FOND = System.Drawing.Color.FromArgb(GetSetting("Autostat", "Layout", "CPF", "0"))
		Else
			COULEUR_PERSO_FOND = System.Drawing.ColorTranslator.FromOle(1)
		End If

		If GetSetting("Autostat", "Layout", "CPT", "0") <> "0" Then
			COULEUR_PERSO_TEXTE = System.Drawing.Color.FromArgb(GetSetting("Autostat", "Layout", "CPT", "0"))
		Else
			COULEUR_PERSO_TEXTE = System.Drawing.ColorTranslator.FromOle(1)
		End If

		'IMAGE
		IMAGE_FOND = GetSetting("Autostat", "Layout", "IMG", "")

		Select Case CHOIXCOULEUR
			Case "0"
				Call col0()
			Case "1"
				Call col1()
			Case "2"
				Call col2()
			Case "3"
				Call col3()
			Case "4"
				Call col4()
			Case "5"
				Call col5()
			Case "6"
				Call col6()
		End Select

		'CHOIX DE CONFIGURATION D'AFFICHAGE : FOND IMAGE 2 AVEC IMAGE 1 GRILLE
		CHOIXTYPEAFFICHAGE = GetSetting("Autostat", "Layout", "CFG", "1")
		Select Case CHOIXTYPEAFFICHAGE
			Case "1"
				Image2.Image = Nothing
			Case "2"
				' Image.FromFile throws if this file is missing.
				Image2.Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Fond_Grille.jpg"))
		End Select


		'fonctionement chrono
		If GetSetting("Autostat", "Layout", "CA", "1") = "1" Then
			CHRONOACTIF = True
			' DA is stored with 8038 added, so the default 8638 gives 600 seconds.
			TEMPS = Val(GetSetting("Autostat", "Layout", "DA", "8638")) - 8038
			Me.chrono.Text = TEMPS & " s"
			Me.TRestantText.Text = "Chrono : " & Me.chrono.Text
		Else
			CHRONOACTIF = False
			Me.chrono.Text = "off"
			Me.TRestantText.Text = "Chrono : inactif"
		End If

		'facilit d'écriture (OUI/NON)
		If GetSetting("Autostat", "Layout", "VF", "1") = "1" Then
			VERIFICATION = True
		Else
			VERIFICATION = False
		End If
		'Masquage lettres (normales ou capitales):

		If GetSetting("Autostat", "Layout", "MA", "1") = "1" Then
			MASQUERLETTRESECONDJOUEUR = True 'masquage des capitales
		Else
			MASQUERLETTRESECONDJOUEUR = False 'apparition des capitales
		End If

		'FIXER LES JOUEURS
		JOUEUR1 = GetSetting("Autostat", "Layout", "CNA", "Hélène") 'première joueuse (questionneuse par défaut)
		JOUEUR2 = GetSetting("Autostat", "Layout", "CNB", "Thomas") 'deuxième joueur (rpondeur par défaut)
		Njoueur(1).Text = JOUEUR1
		Njoueur(2).Text = JOUEUR2


		'CONTRE L'ORDINATEUR
		If GetSetting("Autostat", "Layout", "JCO", "1") = "1" And STATUTLICENCE <> 2 Then
			JEUCONTREORDI = True
			Njoueur(2).Text = "Ordi"
			JOUEUR2 = "Ordi"
		Else
			JEUCONTREORDI = False
		End If

		'NTRODUCTION DU NIVEAU DE JEU
		NIVEAUJEU = GetSetting("Autostat", "Layout", "NJE", "3")

		'NOMBRE MINI DE VOYELLES ET CONSONNES
		MINIVOYELLE = Val(GetSetting("Autostat", "Layout", "CNVV", "2"))
		MINICONSONE = Val(GetSetting("Autostat", "Layout", "CNCC", "2"))
		'SON ACTIF OU NON
		If GetSetting("Autostat", "Layout", "JSO", "1") = "1" Then
			SONACTIF = True
		Else
			SONACTIF = False
		End If

		'DICO SIMPLIFIE OU ORIGINAL
		If GetSetting("Autostat", "Layout", "DICS", "1") = "1" Then
			CHOIXDICOSIMPLIFIE = True
		Else
			CHOIXDICOSIMPLIFIE = False
		End If

		Ana = New ClsMots()
		If CHOIXDICOSIMPLIFIE = True Then

			Ana.Dictionnaire = DicoSimp 'Le dictionnaire simplifier
		Else

			Ana.Dictionnaire = Dico 'Le dictionnaire Original
		End If

		'(fin d'instanciation de la variable Ana )

		AnaVerif = New ClsMots() ' Instanciation de la variable AnaVerif avec la classe (instance de la classe ClsMots)
		' AnaVerif always uses the full dictionary, whatever dictionary Ana is given.
		AnaVerif.Dictionnaire = Dico 'Le dictionnaire de contre vérification
	End Sub

End Class
