' Handles tile dragging, turn changes, letter values, the colour theme and a few menu handlers for
' a two-player board of 15×15 cells with seven-slot racks. deplacement turns a drop point into a
' grid cell or a rack slot and updates the shared tables B, BCOURANT and PLACE for the rack chosen
' by NUMRACK. ChangerTrait sets NUMRACK and HAUTDURACK from the move number, so it must run before
' the next drag for tiles to go to the new player's rack. ChangerTrait also decides which rack
' tiles may be dragged, and on the computer's turn it runs JeuOrdi_Libre while the controls are
' locked. col0 fills the active and inactive colour globals that ChangerTrait reuses each turn to
' highlight whose turn it is.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class FormA
	Inherits System.Windows.Forms.Form
	'******* VARIABLES GLOBALES ********
    '******* FIN VARIABLES GLOBALES ********
    '********* Déclaration nouvelle grille *************

#Region "Windows Form Designer generated code "
#End Region

	''' <summary>
	''' Gives a letter a value of 1, 2 or 10. A blank tile, or any string outside the three lists,
	''' gets 0. Lettre is passed ByRef but is never changed.
	''' </summary>
	Function ValeurLettre(ByRef Lettre As String) As Short
		Select Case Lettre
			
			Case "A", "E", "I", "O", "U", "S"
                ValeurLettre = 1 'jeton de valeur 1, code valeur 1 ( 1 car valeur de jeton 1 )
			Case "B", "C", "P", "D", "G", "M", "L", "N", "R", "T", "F", "H", "V"
                ValeurLettre = 2 'jeton de code valeur 2
			Case "J", "Q", "K", "W", "X", "Y", "Z"
                ValeurLettre = 10 'jeton de code valeur 10
			Case Else
                ValeurLettre = 0 'jeton vierge
		End Select
	End Function
	''' <summary>
	''' Returns True except on the call that raises TIRAGE_ALEATOIRE_OK to 1, where a random draw
	''' decides. The counter stops at 3, so later calls leave it alone and return True.
	''' </summary>
	Function PermutterJoueur() As Boolean
		
		Dim Tindex As Single
		PermutterJoueur = True
		
		If TIRAGE_ALEATOIRE_OK < 3 Then
			TIRAGE_ALEATOIRE_OK = TIRAGE_ALEATOIRE_OK + 1
			If TIRAGE_ALEATOIRE_OK = 1 Then
				Randomize()
				' Rnd returns a value in [0,1), so Tindex lies in [0,100) and False comes out
				' about half the time. Randomize seeds the generator from the timer, so the draw
				' differs between runs.
				Tindex = 100 * Rnd()
				If Tindex < 50 Then
					PermutterJoueur = False
				Else
					PermutterJoueur = True
				End If
			End If
		End If
		
	End Function
	
	''' <summary>
	''' On a tie a2 is returned, which is the same value. Both arguments are ByRef but are left
	''' unchanged, as in max below.
	''' </summary>
	Function min(ByRef a1 As Short, ByRef a2 As Short) As Short
		
		If a1 < a2 Then
            min = a1
        Else
            min = a2
        End If
		
	End Function
	Function max(ByRef a1 As Short, ByRef a2 As Short) As Short
		
		If a1 > a2 Then
            max = a1
        Else
            max = a2
        End If
		
	End Function
	''' <summary>
	''' Handles a tile dropped at (XDEPOT, YDEPOT). A drop on a free cell of the 15×15 grid places it
	''' there. A drop left of the grid returns it to the first free slot of the current rack. Any
	''' other drop, or a drop on an occupied cell, leaves the tile where it is, but DRAGENCOURS is
	''' still reset.
	''' </summary>
	Sub deplacement(ByRef XDEPOT As Short, ByRef YDEPOT As Short)
		Dim INDEXJETON As Short
		Dim NUJETON As Short
		Dim COLONNEDEP As Short
		Dim LIGNEDEP As Short
		Dim NUMPLACEDEP As Short
		Dim NUMPLACEARR As Short
		' The drop cell computed below is 1-based. With XMINGRILLE 10, LARGEURJETON 30 and XDEPOT
		' 75, Int((75-12)/30)+1 = Int(2.1)+1 = 3. Int rounds negative values down, so a drop just
		' left of the grid gives a column of 0 or less and takes the rack branch.
		Dim LIGNEARR As Short
        '************************************
        Dim COLONNEARR As Short
        '***************************************
		
		INDEXJETON = CURINDEX
		
        '************************************
        COLONNEARR = Int((XDEPOT - (XMINGRILLE + 2)) / LARGEURJETON) + 1 'NUMERO COLONNE
		'***************************************
		LIGNEARR = Int((YDEPOT - (YMINGRILLE + 28)) / HAUTEURJETON) + 1 'NUMERO LIGNE (EN PRENANT MINGRILLEY)
        ' The origin cell uses XORIGINE and YORIGINE without the 2 and 28 offsets that are applied
        ' to the drop point. When the result falls outside 1..15, the grid-clearing steps below
        ' skip it.
        COLONNEDEP = Int((XORIGINE - XMINGRILLE) / LARGEURJETON) + 1 'NUMERO COLONNE DU JETON DEPLACE avant MOVE (AVEC JETON QUI SERT D'ORIGINE)
		' NUMPLACEDEP, computed next, is the rack slot the tile left. Assigning the quotient to a
		' Short rounds it to the nearest integer, so 2.1 becomes 2. Values of 7 or more are never
		' used as slot indexes, hence the < 7 guards.
		LIGNEDEP = Int((YORIGINE - YMINGRILLE) / HAUTEURJETON) + 1 'NUMERO LIGNE DU JETON DEPLACE avant MOVE
        'NUMPLACE pour deplacement du rack
        NUMPLACEDEP = (XORIGINE - GAUCHEDURACK) / (LARGEURJETON - 1)
		If COLONNEARR > 0 And COLONNEARR < 16 And LIGNEARR > 0 And LIGNEARR < 16 Then
			' A cell counts as free only when it is empty both in B and in BCOURANT, which holds
			' the letters placed during the move being composed.
			If B(COLONNEARR, LIGNEARR) = "" And BCOURANT(COLONNEARR, LIGNEARR) = "" Then
				'Controle s'il n'y a pas deja une lettre
				'Avant le deplacement
				Rack(INDEXJETON).Visible = False
				' The control is hidden during the two position changes so it is not drawn at an
				' intermediate spot. The tile snaps to the cell's top-left corner, without the
				' drop offsets.
				Rack(INDEXJETON).Left = XMINGRILLE + (COLONNEARR - 1) * LARGEURJETON
                Rack(INDEXJETON).Top = YMINGRILLE + (LIGNEARR - 1) * HAUTEURJETON
				Rack(INDEXJETON).Visible = True
                JouerSons("deplacement")
                ' The tile's Tag carries its letter into BCOURANT. Then its old rack slot is
                ' freed, and if the tile came from another grid cell that cell is cleared, so the
                ' letter does not appear twice.
                BCOURANT(COLONNEARR, LIGNEARR) = Rack(INDEXJETON).Tag
                If NUMPLACEDEP < 7 Then PLACE(NUMPLACEDEP, NUMRACK) = 0
                If COLONNEDEP > 0 And COLONNEDEP < 16 And LIGNEDEP > 0 And LIGNEDEP < 16 _
                Then BCOURANT(COLONNEDEP, LIGNEDEP) = "" 'on supprime la lettre du courant (le cas ou on deplace une lettre courante pendant que l'on compose
                '------------------------------------------------------------------------------
            End If
        ElseIf COLONNEARR <= 0 Then
            ' Scans slots 0 to 6 of the current rack, NUMRACK, and takes the first slot whose
            ' PLACE is 0. If all seven slots are 1, nothing is moved or marked.
            For NUJETON = 0 To 6
                If PLACE(NUJETON, NUMRACK) = 0 Then
                    Rack(INDEXJETON).Left = GAUCHEDURACK + NUJETON * (LARGEURJETON - 1)
                    Rack(INDEXJETON).Top = HAUTDURACK
                    JouerSons("deplacement")
                    If COLONNEDEP > 0 And COLONNEDEP < 16 And LIGNEDEP > 0 And LIGNEDEP < 16 Then BCOURANT(COLONNEDEP, LIGNEDEP) = ""
                    ' NUMPLACEARR, recomputed from Left, equals NUJETON. The new slot is marked as
                    ' taken before the old one is freed.
                    NUMPLACEARR = (Rack(INDEXJETON).Left - GAUCHEDURACK) / (LARGEURJETON - 1)
                    PLACE(NUMPLACEARR, NUMRACK) = 1
                    If NUMPLACEDEP < 7 Then PLACE(NUMPLACEDEP, NUMRACK) = 0
                    Exit For
                End If
            Next NUJETON
        End If
        Rack(INDEXJETON).Refresh()
        DRAGENCOURS = False
    End Sub
    ''' <summary>
    ''' Picks the player from the move counter: an even n1 gives player 1 and an odd n1 gives player
    ''' 2. For n1 = 4, Int(2) = 2, so player 1 plays; for n1 = 5, Int(2.5) = 2 ≠ 2.5, so player 2
    ''' plays. NUMRACK and HAUTDURACK set here are what later drops and rack checks use.
    ''' </summary>
    Sub ChangerTrait(ByRef n1 As Short)
        Dim K As Short
        Dim S As String
        S = vbCrLf
        'Permet de gerer le changement de trait du joueur
        If Int(n1 / 2) = n1 / 2 Then
            TOURSJOUEUR = 1
            NUMRACK = 1
            HAUTDURACK = HDR1
            Label12.Text = JOUEUR1 & " joue"
            Njoueur(1).ForeColor = ColorTranslator.FromOle(COULEURACTIF)
            Njoueur(1).BackColor = ColorTranslator.FromOle(FONDACTIF)
            Label10.ForeColor = ColorTranslator.FromOle(COULEURACTIF)
            Label10.BackColor = ColorTranslator.FromOle(FONDACTIF)
            Label1(1).ForeColor = ColorTranslator.FromOle(COULEURACTIF)
            Label1(1).BackColor = ColorTranslator.FromOle(FONDACTIF)
            Njoueur(2).ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
            Njoueur(2).BackColor = ColorTranslator.FromOle(FONDINACTIF)
            Label11.ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
            Label11.BackColor = ColorTranslator.FromOle(FONDINACTIF)
            Label1(2).ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
            Label1(2).BackColor = ColorTranslator.FromOle(FONDINACTIF)
            JOUEURCOURANT = JOUEUR1
            ' In "libre" mode with hiding on, the current player's masks come off and the
            ' opponent's occupied slots are covered. This way only one rack is readable at a time.
            If MODEJEU = "libre" And MASQUERLETTRESECONDJOUEUR = True Then
                For K = 0 To 6
                    Mask1(K).Visible = False
                    If PLACE(K, 2) = 1 Then Mask2(K).Visible = True
                Next K
            End If
        Else
            TOURSJOUEUR = 2
            NUMRACK = 2
            HAUTDURACK = HDR2
            Label12.Text = JOUEUR2 & " joue"
            Njoueur(1).ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
            Njoueur(1).BackColor = ColorTranslator.FromOle(FONDINACTIF)
            Label10.ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
            Label10.BackColor = ColorTranslator.FromOle(FONDINACTIF)
            Label1(1).ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
            Label1(1).BackColor = ColorTranslator.FromOle(FONDINACTIF)
            Njoueur(2).ForeColor = ColorTranslator.FromOle(COULEURACTIF)
            Njoueur(2).BackColor = ColorTranslator.FromOle(FONDACTIF)
            Label11.ForeColor = ColorTranslator.FromOle(COULEURACTIF)
            Label11.BackColor = ColorTranslator.FromOle(FONDACTIF)
            Label1(2).ForeColor = ColorTranslator.FromOle(COULEURACTIF)
            Label1(2).BackColor = ColorTranslator.FromOle(FONDACTIF)
            JOUEURCOURANT = JOUEUR2
            If MODEJEU = "libre" And MASQUERLETTRESECONDJOUEUR = True Then
                For K = 0 To 6
                    Mask2(K).Visible = False
                    If PLACE(K, 1) = 1 Then Mask1(K).Visible = True
                Next K
            End If
        End If
        ' Only tiles lying on one of the two racks are touched, so tiles on the grid keep their
        ' Enabled state. A tile on the inactive rack is locked; one on the active rack is locked
        ' only when it is the computer's turn.
        For K = 0 To NBJETONTOTAL - 1
            'Limitation de deplacement de chaque lettre SELON SON RACK
            If TESTJETONSURRACK(K, HDR1) Or TESTJETONSURRACK(K, HDR2) Then
                If TESTJETONSURRACK(K, HAUTDURACK) Then
                    ' S'il il se trouve sur le rack actuellement joué
                    If JEUCONTREORDI = True And JOUEURCOURANT = "Ordi" Then
                        Rack(K).Enabled = False
                    Else
                        Rack(K).Enabled = True
                    End If
                Else
                    Rack(K).Enabled = False
                End If
            End If
        Next K
        ' Against the computer, the buttons and the partie and options menus stay disabled for the
        ' whole JeuOrdi_Libre call, so the user cannot act during the computer's move. FinPartie
        ' runs afterwards if FIN_PARTIE is set. BOUTON_VALIDATION is reset only when no cancel is
        ' in progress.
        If JEUCONTREORDI = True Then
            If BOUTONANNULER = False Then
                'COUP OK
                BOUTON_VALIDATION = False
                If JOUEURCOURANT = "Ordi" Then
                    Button1.Enabled = False
                    Button2.Enabled = False
                    Button3.Enabled = False
                    Button4.Enabled = False
                    Button5.Enabled = False
                    partie.Enabled = False
                    options.Enabled = False
                    JeuOrdi_Libre()
                    '------------------------------------------------------
                    Button2.Enabled = True
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button5.Enabled = True
                    Button1.Enabled = True
                    partie.Enabled = True
                    options.Enabled = True
                    Button1.Select()
                Else
                    Button2.Enabled = True
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button5.Enabled = True
                    Button1.Enabled = True
                    partie.Enabled = True
                    options.Enabled = True
                    Button1.Select()
                End If
                If FIN_PARTIE = True Then FinPartie()
            Else
                ' After the computer's move has been cancelled, only Button1 and Button5 stay
                ' enabled, which lets the user replay that move as the message explains.
                ' MSGCOUPANNULE makes the message appear only once.
                If JOUEURCOURANT = "Ordi" Then
                    Button2.Enabled = False
                    Button3.Enabled = False
                    Button4.Enabled = False
                    Button5.Enabled = True 'qd le coup precedent est annule, on peut le rejouer (si un coup annule suivi de BTRETOUR on peut joueur le coup annule)
                    Button1.Enabled = True
                    partie.Enabled = False
                    options.Enabled = False
                    Button1.Select()
                    If MSGCOUPANNULE = False Then
                        MyMsgbox("Vous avez annulé le coup joué par Ordi," & S & " pour rejouer ce coup appuyer sur 'JOUER'," & S & " pour annuler le coup précédent appuyez sur 'RETOUR'", "Torbevel+")
                        MSGCOUPANNULE = True
                    End If
                Else
                    Button2.Enabled = True
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button5.Enabled = True
                    Button1.Enabled = True
                    partie.Enabled = True
                    options.Enabled = True
                    Button1.Select()
                End If
                If FIN_PARTIE = True Then FinPartie()
            End If
        End If
    End Sub
    Public Sub aide_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aide.Click
        ' Opens the help file named here, with this form as owner.
        Help.ShowHelp(Me, "aide-torbevel.chm")
    End Sub
    Public Sub apropos_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles apropos.Click
        ' Activate brings Form1 to the front even if it was already open.
        Form1.Show()
        Form1.Activate()
    End Sub
	Public Sub Autre_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Autre.Click
    End Sub
	
	Private Sub CadreJoueur1_DragDrop(ByRef Source As Control, ByRef X As Single, ByRef Y As Single)

	End Sub
    ''' <summary>
    ''' Restores the default colour theme. Colours are OLE integers converted with
    ''' ColorTranslator.FromOle. A custom background choice overrides the text and panel colours and
    ''' shows Label_Torbevel instead of the Torbevel pictures; otherwise only Torbevel3 is shown.
    ''' </summary>
    Sub col0()
        SetImageFond()
        CoupN.ForeColor = ColorTranslator.FromOle(&H800000)
        TRestantText.ForeColor = ColorTranslator.FromOle(&H800000)
        Label9.ForeColor = ColorTranslator.FromOle(&H800000)
        Label12.ForeColor = ColorTranslator.FromOle(&H800000)
        Dim k As Short
        ' Label8 is indexed 0 to 29 here and again in the custom-colour branch below.
        For k = 0 To 29
            Label8(k).ForeColor = ColorTranslator.FromOle(128)
        Next
        If CHOIX_COULEUR_PERSO_FOND = True Then
            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE
            CoupN.ForeColor = COULEUR_PERSO_TEXTE
            TRestantText.ForeColor = COULEUR_PERSO_TEXTE
            Label9.ForeColor = COULEUR_PERSO_TEXTE
            Label12.ForeColor = COULEUR_PERSO_TEXTE
            For k = 0 To 29
                Label8(k).ForeColor = COULEUR_PERSO_TEXTE
            Next
            Panel1.BackColor = COULEUR_PERSO_FOND
            Label_Torbevel.Visible = True
            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        Else
            Panel1.BackColor = ColorTranslator.FromOle(10867433)
            Label_Torbevel.Visible = False
            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = True
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        End If
        CoupN.BackColor = Color.Transparent
        TRestantText.BackColor = Color.Transparent
        Label9.BackColor = Color.Transparent
        Label12.BackColor = Color.Transparent
        Label2.BackColor = Color.Transparent
        PictureSite.BackColor = Color.Transparent
        Label14.ForeColor = ColorTranslator.FromOle(&H800000)
        NumCoup.ForeColor = ColorTranslator.FromOle(&H800000)
        chrono.ForeColor = ColorTranslator.FromOle(&H800000)
        CadreJoueur1.BackColor = Color.LightGray
        CadreJoueur2.BackColor = Color.LightGray

        ' ChangerTrait reads these four globals on every turn. The labels below are then painted
        ' with player 1 as active, and the next ChangerTrait call repaints them for the actual
        ' turn.
        COULEURACTIF = 32768
        FONDACTIF = 16777215
        COULEURINACTIF = 128
        FONDINACTIF = 14737632
        Njoueur(1).ForeColor = ColorTranslator.FromOle(COULEURACTIF)
        Njoueur(1).BackColor = ColorTranslator.FromOle(FONDACTIF)
        Label10.ForeColor = ColorTranslator.FromOle(COULEURACTIF)
        Label10.BackColor = ColorTranslator.FromOle(FONDACTIF)
        Label1(1).ForeColor = ColorTranslator.FromOle(COULEURACTIF)
        Label1(1).BackColor = ColorTranslator.FromOle(FONDACTIF)
        Njoueur(2).ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
        Njoueur(2).BackColor = ColorTranslator.FromOle(FONDINACTIF)
        Label11.ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
        Label11.BackColor = ColorTranslator.FromOle(FONDINACTIF)
        Label1(2).ForeColor = ColorTranslator.FromOle(COULEURINACTIF)
        Label1(2).BackColor = ColorTranslator.FromOle(FONDINACTIF)
        Button1.ForeColor = ColorTranslator.FromOle(&H800000)
    End Sub
End Class
