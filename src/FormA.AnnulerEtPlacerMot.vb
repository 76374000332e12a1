' Undoes the last move and places a chosen word on the board for a word game form, working
' entirely on shared game state: the move counter N, the history array HISTORIQUE indexed by
' (field, move, player), cumulative scores SCORECUMULE, the board arrays B, BCOURANT and A, rack
' slot occupancy PLACE, and the tile controls Rack. Button5_Click reverses the latest move by
' sending its tiles back to the rack or to the bag, clearing grid cells and history entries,
' lowering N and the displayed move number, then resetting scores and turn display by game mode.
' PlacerMot parses a coordinate, moves matching rack tiles (blanks included) onto free cells,
' records them in BCOURANT and JOK, then hands over to MLibre or MDuplicate with JEUORDIAUTO
' raised. The remaining handlers play sounds, open option tabs or list grid contents in message
' boxes.
Option Strict Off
Option Explicit On
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form
	
	'Fonction pour annuler les coups
	Private Sub Button5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button5.Click
		' Letjoue and LetsurRack hold, from index 1, the letters of a misplaced-letter move as
		' played and as they were on the rack. LetirerRack flags with 1 each pair already matched
		' to a rack tile, so a repeated letter is swapped once per occurrence.
		Dim Letjoue(14) As String
		Dim LetsurRack(14) As String
		Dim LetirerRack(7) As Short
		
		Dim i, indextab, indexImage, nbLettresMalPlacees As Short
		Dim slt, VslotH, VslotV As Short
		Dim j, c, c1, compteur, Compteurjoueur As Short
		
		Dim Ltmp1 As String
		If PauseChrono.Checked Then SPause()
		JouerSons("Passer")
		' Nothing is undone when N is below 2, or below 3 in libre mode. This keeps indextab - 1
		' and N - 1, used further down as move indexes, at 1 or more.
		If N < 2 Then Exit Sub
		If N < 3 And MODEJEU = "libre" Then Exit Sub
		LancerChrono()
		RangerSurRack()
		
		' In libre mode the undone move belongs to the player who played before, chosen by the
		' parity of N. For example, N = 5 gives Int(2.5) = 2, which differs from 2.5, so player
		' 1's rack number and rack top are restored. indextab then points at the previous board
		' snapshot, and NBPASSE is lowered but never below zero.
		If MODEJEU = "libre" Then
			indextab = N - 1
			If NBPASSE > 0 Then
				NBPASSE = NBPASSE - 1
			End If
			If Int(N / 2) <> N / 2 Then
				TOURSJOUEUR = 1
				NUMRACK = 1
				HAUTDURACK = HDR1
			Else
				TOURSJOUEUR = 2
				NUMRACK = 2
				HAUTDURACK = HDR2
			End If
		Else
			indextab = N
		End If
		
		' A "-" in field 8 marks a move with misplaced letters. Field 9 holds the letters played
		' and field 10 the matching rack letters, and both are read one character at a time.
		If HISTORIQUE(8, N, 1) = "-" Then 'lettres mal placées
			nbLettresMalPlacees = Len(HISTORIQUE(9, N, 1))
			For i = 1 To nbLettresMalPlacees
				Letjoue(i) = Mid(HISTORIQUE(9, N, 1), i, 1)
				LetsurRack(i) = Mid(HISTORIQUE(10, N, 1), i, 1)
			Next i
			
			
			'remettre les lettres préalablement placées sur la grille
			'sur le rack, a la place des lettres mal placées
			' boucle sur toutes les lettres du rack
			RangerSurRack()
			' Each tile on the current rack is checked against the first unmatched pair whose rack
			' letter equals its tag. On a match it becomes the played letter again, with image and
			' tag taken from ImageGLOBAL at Asc - 64 ("A" gives 1, while "?" gives -1, clamped to
			' 0). The bag then gets the rack letter back and loses the played one.
			For i = 0 To NBJETONTOTAL - 1
				If TESTJETONSURRACK(i, HAUTDURACK) Then
					Ltmp1 = Rack(i).Tag
					For indextab = 1 To nbLettresMalPlacees
						If Ltmp1 = LetsurRack(indextab) And LetirerRack(indextab) = 0 Then
							LetirerRack(indextab) = 1
							indexImage = Asc(Letjoue(indextab)) - 64
							If indexImage < 0 Then indexImage = 0
							Rack(i).Image = ImageGLOBAL(indexImage).Image
							Rack(i).Tag = ImageGLOBAL(indexImage).Tag
							Form2.AjouterLettreSac(LetsurRack(indextab)) 'on ajoute le jeton au sac
							Form2.RetirerLettreSac(Letjoue(indextab))
							Exit For
						End If
					Next indextab
				End If
			Next           
			
			HISTORIQUE(8, N, 1) = "" 'annulation du mot faux
		Else
			
			'supprimer les lettres en mode normal
			'les nouvelles lettres jouées
			'remettre sur le rack les lettres jouées, qu'elles soient à jouer ou jokers
			'on parcourt le tableau des lettres jouées
			Dim debutboucle As Short
			Dim finboucle As Short
			' The tiles of the last move are the final Len(field 1) entries before RANGLETTRE. For
			' example, RANGLETTRE = 20 with a four-letter entry gives indexes 16 to 19. Each one
			' is hidden, parked off-screen at Left 3000 and returned to the bag, and RANGLETTRE
			' ends at the first removed index.
			debutboucle = RANGLETTRE - Len(HISTORIQUE(1, N, 1))
			finboucle = RANGLETTRE - 1
			For i = debutboucle To finboucle
				If TESTJETONSURRACK(i, HAUTDURACK) Then
					' The rack slot is recovered from the tile's left edge as (Left -
					' GAUCHEDURACK) / (LARGEURJETON - 1), the inverse of the rack layout used when
					' tiles are put back below. Setting PLACE to 0 frees that slot.
					slt = Convert.ToInt16((Rack(i).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
					PLACE(slt, NUMRACK) = 0
				Else
					
					
					' SLOT Grille
					VslotH = Int(((Rack(i).Left - XMINGRILLE) / LARGEURJETON)) + 1
					VslotV = Int(((Rack(i).Top - YMINGRILLE) / HAUTEURJETON)) + 1
					
					If VslotH > 0 And VslotH < 16 And VslotV > 0 And VslotV < 16 Then BCOURANT(VslotH, VslotV) = ""
					
				End If
				Rack(i).Visible = False
				Rack(i).Left = 3000
				Rack(i).Top = 120
				Form2.AjouterLettreSac(CStr(Rack(i).Tag)) 'on ajoute le jeton au sac
				RANGLETTRE = RANGLETTRE - 1
			Next i
			
			' Effacement des lettres sur la grille
			For i = 1 To 15
				For j = 1 To 15
					If A(i, j, indextab - 1) <> "" Then
						For c = 0 To 101
							If i = Int(((Rack(c).Left - XMINGRILLE) / LARGEURJETON)) + 1 Then
								If j = Int(((Rack(c).Top - YMINGRILLE) / HAUTEURJETON)) + 1 Then
									Rack(c).Enabled = True
									
									' Only slots 0 to 6 are tried. When all seven are taken, the
									' tile stays where it is and its cell in B and A is left
									' filled, because both are cleared only inside this loop.
									For c1 = 0 To 6 Step 1
										If PLACE(c1, NUMRACK) = 0 Then
											' A blank tile gets image index 0 back, so it no
											' longer shows the letter it stood for.
											If Rack(c).Tag = "?" Then 
												Rack(c).Image = ImageGLOBAL((0)).Image
											End If
											Rack(c).Left = GAUCHEDURACK + (c1 * (LARGEURJETON - 1))
											Rack(c).Top = HAUTDURACK
											Rack(c).Refresh()
											
											B(i, j) = "" 'Mise a vide de la grille
											A(i, j, indextab - 1) = "" 'mise a vide du tableau des coups
											slt = Convert.ToInt16((Rack(c).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
											PLACE(slt, NUMRACK) = 1
											Exit For
										End If
									Next 
									' Only the first tile found on a cell is moved; the search
									' stops there.
									Exit For
								End If
							End If
						Next c
					End If
				Next j
			Next i
		End If
		
		'décrémentation du compteur de coups
		N = N - 1
		
		If MODEJEU <> "duplicate" Then
			' le compteur de coup en mode jeu libre s'incrémente ou se décrémente quoiqu'il arrive
			NumCoup.Text = Str(Val(NumCoup.Text) - 1)
			CoupN.Text = "Coup n°" & NumCoup.Text
		Else
			' s'il n'y a plus que 2 coups, on revient au joueur 1, sans incrémenter le compteur de coup
			If TOURSJOUEUR = 2 Then
				NumCoup.Text = Str(Val(NumCoup.Text) - 1)
				CoupN.Text = "Coup n°" & NumCoup.Text
			End If
		End If
		
		'Page de départ en partie libre
		If MODEJEU = "libre" Then
			' BOUTONANNULER is True only for the duration of the ChangerTrait(N) call and is reset
			' right after it.
			BOUTONANNULER = True
			ChangerTrait(N)
			BOUTONANNULER = False
		End If

        Select Case MODEJEU
            Case "libre"
                Dim TRAITHISTO As Short

                ' N has already been lowered, so an even N selects player 1's score label. For
                ' example, N = 4 gives label 1, which then shows the cumulative score of move 3
                ' minus the points stored in field 6 of move 3.
                If Int(N / 2) = N / 2 Then
                    TRAITHISTO = 1
                Else
                    TRAITHISTO = 2
                End If

                'effacer les scores
                Label1(TRAITHISTO).Text = Str(Val(CStr(SCORECUMULE(N - 1, 1))) - Val(HISTORIQUE(6, N - 1, 1)))

                'quitter un des deux bloucs pour effacer l'historique 'SANS EFFACER LES AUTRES JOUEURS
                For compteur = 2 To 7
                    HISTORIQUE(compteur, N - 1, 1) = ""
                Next compteur
                ' After the decrement, the undone move sits at index N + 1. All of its fields are
                ' cleared, along with fields 2 to 7 of move N - 1, and both cumulative scores are
                ' reset to 0.
                For compteur = 0 To 10
                    HISTORIQUE(compteur, (N + 1), 1) = ""
                Next compteur
                SCORECUMULE(N - 1, 1) = 0
                SCORECUMULE(N + 1, 1) = 0
            Case "training"
                ' Training has a single player. Label 1 is reset to the score of move N - 1,
                ' fields 2 to 7 of move N are cleared, and every field of move N + 1 is cleared.
                Label1(1).Text = SCORECUMULE(N - 1, 1)
                'quitter un des deux bloucs pour effacer l'historique 'NORMALEMENT INUTILISE ?????
                For compteur = 2 To 7
                    HISTORIQUE(compteur, N, 1) = ""
                Next compteur
                For compteur = 0 To 10
                    HISTORIQUE(compteur, N + 1, 1) = ""
                Next compteur
			Case "duplicate"
				' Both players are reset. Each pass repaints player 1 as active and player 2 as
				' inactive, puts that player's score from move N - 1 back, and clears their
				' entries for moves N and N + 1. TOURSJOUEUR is raised to at least 2.
				For Compteurjoueur = 1 To 2
					
					If TOURSJOUEUR < 2 Then TOURSJOUEUR = 2
					Label12.Text = JOUEUR1 & " joue"
					Njoueur(1).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURACTIF)
					Njoueur(1).BackColor = System.Drawing.ColorTranslator.FromOle(FONDACTIF)
					Label10.ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURACTIF)
					Label10.BackColor = System.Drawing.ColorTranslator.FromOle(FONDACTIF)
					Label1(1).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURACTIF)
					Label1(1).BackColor = System.Drawing.ColorTranslator.FromOle(FONDACTIF)
					
					Njoueur(2).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURINACTIF)
					Njoueur(2).BackColor = System.Drawing.ColorTranslator.FromOle(FONDINACTIF)
					Label11.ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURINACTIF)
					Label11.BackColor = System.Drawing.ColorTranslator.FromOle(FONDINACTIF)
					Label1(2).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURINACTIF)
					Label1(2).BackColor = System.Drawing.ColorTranslator.FromOle(FONDINACTIF)
					
					CadreJoueur2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
					
					
					Label1(Compteurjoueur).Text = SCORECUMULE(N - 1, Compteurjoueur)
					
					'ANNULATION DES 2
					For compteur = 2 To 7
						HISTORIQUE(compteur, N, Compteurjoueur) = ""
					Next compteur
					For compteur = 0 To 10
						HISTORIQUE(compteur, N + 1, Compteurjoueur) = ""
					Next compteur
					
				Next Compteurjoueur
		End Select
		
	End Sub
	''' <summary>
	''' Reads the primary screen size into tmpw and tmph, then shows the form's height and then its
	''' width in two message boxes.
	''' </summary>
	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim tmpw, tmph As Long
		tmpw = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
		tmph = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        MsgBox(Me.Height)
        MsgBox(Me.Width)
	End Sub
	
	''' <summary>
	''' Shows one message per non-empty cell of B, giving its first index, its second index and its
	''' content.
	''' </summary>
	Private Sub Button6_Click_1(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim i, j As Short
		
		For i = 1 To 15
			For j = 1 To 15
				If B(i, j) <> "" Then
					MsgBox(Str(i) & "  " & Str(j) & "  " & B(i, j))
				End If
			Next j
		Next i
	End Sub

    'jouer les sons
    Private Sub JouerSons(ByRef evenement As String)
        ' Returns at once when sound is off. Each event name maps to a WAV file in the sons folder
        ' under the application directory, and an unknown name plays nothing. On Error Resume Next
        ' skips a missing or unplayable file instead of raising an error.
        If Not SONACTIF Then Exit Sub
        'verifier si au début, à la GL à chaque entrée avec un sub pour avoir un nom par défaut
        On Error Resume Next
        Select Case evenement
            Case "nouvelle"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "Nouvelle.wav")
            Case "OrdiJoue"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "OrdiJoue.wav")
            Case "JoueurJoue"
                JoueWav(My.Application.Info.DirectoryPath & "\sons\" & "JoueurJoue.wav", 1)
            Case "Passer"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "Passer.wav")
            Case "finChrono"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "finChrono.wav")
            Case "motFaux"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "motFaux.wav")
            Case "lettresMalsPlacees"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "lettresMalsPlacees.wav")
            Case "deplacement"
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\sons\" & "deplacement.wav")
            Case "finPartie"
                JoueWav(My.Application.Info.DirectoryPath & "\sons\" & "finPartie.wav", 1)
        End Select
    End Sub

    ''' <summary>
    ''' Returns False only when the coordinate is longer than three characters, its number is
    ''' outside 1 to 15, or the word would run past the grid. Otherwise it returns True, even if no
    ''' tile could be placed. n_place maps rack entries 1 to nb_lettrerack to indexes in Rack, and
    ''' let_rack holds their letters.
    ''' </summary>
    Function PlacerMot(ByRef ms As ClsMotScrabble, ByRef nb_lettrerack As Integer, ByVal let_rack() As String, ByVal n_place() As Short) As Boolean
        ' bien à placer les lettres du mot sur le tableau
        ' indiquer le rack source pour mettre à jour
        ' en fait contrôler sur le rack (à voir indiqué dans le tableau)
        Dim i, IMOT, idx As Short
        Dim lig, sensMot As Short
        Dim coord As String
        Dim tmpmot As String
        Dim slt As Short
        ' alettre flags rack entries already used, so each tile is placed at most once.
        Dim alettre(7) As Integer
        ' nbJoK counts blanks placed, and each blank stores the letter it stands for in JOK(1),
        ' JOK(2) and so on.
        Dim nbJoK As Integer = 0


        tmpmot = ms.Mot ' forcement le même que dans la boucle for each
        coord = ms.Pos
        PlacerMot = False

        coord = Trim(UCase(coord))

        If Len(coord) > 3 Then
            'coord trop longue
            Exit Function
        End If

        ' A letter from A to O first means the letter gives the row and the number the starting
        ' column, so the word runs across. For example, "H8" gives lig = 7 and i = 7, and the
        ' first tile goes to B(8, 8). A number first lays the word down a column instead.
        If Asc(Strings.Left(coord, 1)) >= 65 And Asc(Strings.Left(coord, 1)) <= 79 Then
            'si le premier caractère est une lettre alors la colonne est indiquée en premier
            sensMot = 1
            lig = Asc(Strings.Left(coord, 1)) - 65
            coord = Strings.Right(coord, Len(coord) - 1)
            If Val(coord) < 1 Or Val(coord) > 15 Then
                'gestion erreur coord hors plage
                Exit Function
            End If
            'l'index de la ligne sur la grille demarre a zero donc 14 = 15 - 1 ...
            i = Val(coord) - 1
        Else
            ' With the number first, the last character gives lig. For example, "8H" gives lig = 7
            ' and i = 7, and the word runs from B(8, 8) through B(8, 9) and onward.
            sensMot = 2
            lig = Asc(Strings.Right(coord, 1)) - 65
            coord = Strings.Left(coord, Len(coord) - 1)
            If Val(coord) < 1 Or Val(coord) > 15 Then
                'gestion erreur coord hors plage
                Exit Function
            End If
            'l'index de la ligne sur la grille demarre a zero donc 14 = 15 - 1 ...
            i = Val(coord) - 1
        End If

        If sensMot = 1 Then
            ' A start index plus word length above 15 is rejected. For example, i = 10 with six
            ' letters would reach cell 16.
            If i + Len(tmpmot) > 15 Then
                'le mot depasse de la grille : non traite
                Exit Function
            End If

            ' IsLCase treats lower-case letters in the word as real tiles, matched to the first
            ' unused rack entry with the same letter. Upper-case letters take the first unused "?"
            ' tile. A letter whose target cell in B is already filled uses no tile, so letters
            ' already on the board are skipped.
            For IMOT = 1 To Len(tmpmot)

                For idx = 1 To nb_lettrerack
                    If IsLCase(Mid(tmpmot, IMOT, 1)) Then

                        If LCase(let_rack(idx)) = LCase(Mid(tmpmot, IMOT, 1)) And alettre(idx) <> 1 Then
                            ' il existe une case libre pour poser la lettre sur la grille
                            If B((i + IMOT), lig + 1) = "" Then
                                'memoriser le numero de la case du rack
                                slt = Convert.ToInt16((Rack(n_place(idx)).Left - GAUCHEDURACK) / (LARGEURJETON - 1))

                                ' The tile's pixel position is the grid origin plus (cell - 1)
                                ' times the tile size, the inverse of the cell computation in
                                ' Button5_Click. Its former rack slot is then freed in PLACE.
                                Rack(n_place(idx)).Left = XMINGRILLE + (((i + IMOT) - 1) * LARGEURJETON)
                                Rack(n_place(idx)).Top = YMINGRILLE + ((lig + 1 - 1) * HAUTEURJETON)
                                Rack(n_place(idx)).Refresh()
                                alettre(idx) = 1
                                BCOURANT(i + IMOT, lig + 1) = Rack(n_place(idx)).Tag
                                PLACE(slt, NUMRACK) = 0
                                Exit For
                            End If
                        End If
                    Else
                        If let_rack(idx) = "?" And alettre(idx) <> 1 Then
                            If B((i + IMOT), lig + 1) = "" Then

                                slt = Convert.ToInt16((Rack(n_place(idx)).Left - GAUCHEDURACK) / (LARGEURJETON - 1))

                                Rack(n_place(idx)).Left = XMINGRILLE + (((i + IMOT) - 1) * LARGEURJETON)
                                Rack(n_place(idx)).Top = YMINGRILLE + ((lig + 1 - 1) * HAUTEURJETON)
                                alettre(idx) = 1

                                ' The blank's image is taken from imageJk at the letter's Asc -
                                ' 64. BCOURANT stores "?" rather than the letter, which goes to
                                ' JOK instead.
                                Rack(n_place(idx)).Image = imageJk(Asc(Mid(tmpmot, IMOT, 1)) - 64).Image
                                Rack(n_place(idx)).Refresh()
                                BCOURANT(i + IMOT, lig + 1) = "?"
                                PLACE(slt, NUMRACK) = 0
                                nbJoK = nbJoK + 1
                                JOK(nbJoK) = Mid(tmpmot, IMOT, 1)
                                Exit For
                            End If
                        End If
                    End If
                Next idx
            Next IMOT
        Else
            ' Vertical placement checks the length against lig, the start index for this
            ' direction.
            If lig + Len(tmpmot) > 15 Then
                'le mot depasse de la grille : non traite
                Exit Function
            End If

            For IMOT = 1 To Len(tmpmot)
                For idx = 1 To nb_lettrerack
                    If IsLCase(Mid(tmpmot, IMOT, 1)) Then
                        If LCase(let_rack(idx)) = LCase(Mid(tmpmot, IMOT, 1)) And alettre(idx) <> 1 Then
                            If B(i + 1, lig + IMOT) = "" Then

                                slt = Convert.ToInt16((Rack(n_place(idx)).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
                                Rack(n_place(idx)).Left = XMINGRILLE + (((i + 1) - 1) * LARGEURJETON)
                                Rack(n_place(idx)).Top = YMINGRILLE + ((lig + IMOT - 1) * HAUTEURJETON)
                                Rack(n_place(idx)).Refresh()
                                alettre(idx) = 1
                                BCOURANT(i + 1, lig + IMOT) = Rack(n_place(idx)).Tag
                                PLACE(slt, NUMRACK) = 0
                                Exit For
                            End If
                        End If
                    Else
                        If let_rack(idx) = "?" And alettre(idx) <> 1 Then
                            If B(i + 1, lig + IMOT) = "" Then
                                slt = Convert.ToInt16((Rack(n_place(idx)).Left - GAUCHEDURACK) / (LARGEURJETON - 1))

                                Rack(n_place(idx)).Left = XMINGRILLE + (((i + 1) - 1) * LARGEURJETON)
                                Rack(n_place(idx)).Top = YMINGRILLE + ((lig + IMOT - 1) * HAUTEURJETON)
                                alettre(idx) = 1

                                Rack(n_place(idx)).Image = imageJk(Asc(Mid(tmpmot, IMOT, 1)) - 64).Image
                                Rack(n_place(idx)).Refresh()
                                BCOURANT(i + 1, lig + IMOT) = "?"
                                PLACE(slt, NUMRACK) = 0
                                nbJoK = nbJoK + 1
                                JOK(nbJoK) = Mid(tmpmot, IMOT, 1)
                                Exit For
                            End If
                        End If
                    End If
                Next idx
            Next IMOT
        End If

        ' JEUORDIAUTO is True only while MLibre or MDuplicate runs. Other modes, training among
        ' them, go straight on to return True.
        Select Case MODEJEU
            Case "libre"
                JEUORDIAUTO = True
                MLibre()
                JEUORDIAUTO = False
            Case "duplicate"
                JEUORDIAUTO = True
                MDuplicate()
                JEUORDIAUTO = False
        End Select
        PlacerMot = True

    End Function
    Private Sub Button7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub
    ''' <summary>
    ''' True whenever the string equals its lower-case form, so "?", digits and the empty string
    ''' also count as lower case.
    ''' </summary>
    Public Function IsLCase(ByVal S As String) As Boolean
        Return S = LCase(S)
    End Function
    Public Function IsUCase(ByVal S As String) As Boolean
        Return S = UCase(S)
    End Function

    Private Sub Button6_Click_2(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Shows the value of G.IsSearching in a message box, but only when G is set and that call
        ' returns True.
        If Not G Is Nothing Then
            If G.IsSearching Then
                MsgBox(G.IsSearching())
            End If
        End If
    End Sub

    Private Sub _Label8_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Label8_0.Click

    End Sub

    Private Sub _Label8_17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Label8_17.Click

    End Sub

    Private Sub _Rack_0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Rack_0.Click

    End Sub

    Private Sub _Rack_0_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Rack_0.DoubleClick

    End Sub

    Private Sub _Rack_99_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Rack_99.Click

    End Sub
    Private Sub FormA_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub Rack_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Rack.MouseUp

    End Sub

    Private Sub _Label1_2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Label1_2.Click

    End Sub

    ''' <summary>
    ''' Passes a fixed web address to LancerURL.
    ''' </summary>
    Private Sub PictureSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LancerURL("https://www.jeux-lettres.example")
    End Sub

    ''' <summary>
    ''' Lists BCOURANT for every cell where B is non-empty, labelled with both indexes.
    ''' </summary>
    Private Sub Button6_Click_3(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim i, j As Integer
        For i = 1 To 15
            For j = 1 To 15
                If B(i, j) <> "" Then
                    MsgBox("Bcourant(" & Str(i) & "," & Str(j) & ") " & BCOURANT(i, j))
                End If
            Next
        Next
    End Sub

    Private Sub MainMenu1_ItemClicked(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub

    ''' <summary>
    ''' Swaps the case of each character. A character without case equals its upper-case form and
    ''' comes out unchanged through LCase, so "aB?" becomes "Ab?". sret starts as Nothing, so an
    ''' empty input returns Nothing.
    ''' </summary>
    Public Function InverserCase(ByVal Chaine As String) As String
        Dim Lettre As Char
        Dim i As Integer
        Dim sret As String
        Dim DefLng As Integer

        DefLng = Chaine.Length
        For i = 1 To DefLng
            Lettre = Mid(Chaine, i, 1)
            If Lettre = UCase(Lettre) Then
                sret = sret & LCase(Lettre)
            Else
                sret = sret & UCase(Lettre)
            End If
        Next i

        InverserCase = sret
    End Function

    Private Sub Button6_Click_4(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
    End Sub

    Private Sub inte_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles inte.Click

    End Sub

    Private Sub FormA_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub

    Private Sub options_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles options.Click

    End Sub

    ''' <summary>
    ''' These three handlers open the same options dialog modally on a different tab: 1 for the
    ''' grid, 2 for the game, 3 for appearance and sounds.
    ''' </summary>
    Private Sub GrilleToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GrilleToolStripMenuItem.Click
        Options1.TabControl1.SelectTab(1)
        Options1.ShowDialog()
    End Sub

    Private Sub JeuToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles JeuToolStripMenuItem.Click
        Options1.TabControl1.SelectTab(2)
        Options1.ShowDialog()
    End Sub

    Private Sub AspectSonsToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AspectSonsToolStripMenuItem.Click
        Options1.TabControl1.SelectTab(3)
        Options1.ShowDialog()
    End Sub

End Class
