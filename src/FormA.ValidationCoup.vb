' Validates a played move in free ("libre") and two-player duplicate modes, keeps the turn
' history, renders that history as a score sheet, sends mail through a mailto link, and starts the
' application. MLibre and MDuplicate share one path: read the tiles still on the rack, record
' their letters in HISTORIQUE, call TraitementLettrePosés, then either roll back, advance the
' turn, or pack the rack left and call Tirage. They share form-level state: N (round counter),
' TOURSJOUEUR, PLACE, SCORE, BCOURANT, FIN_PARTIE and the HISTORIQUE array that RemplirCarnet
' later reads.
Imports System.Windows.Forms.NumericUpDown
Imports System.Net
Imports System.Net.NetworkInformation
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Builds a mailto URL from the address plus any non-empty CC, BCC, Subject and Body values,
	''' then passes it to ShellExecute. For example, a subject of "Hi" alone gives
	''' "mailto:addr?Subject=Hi".
	''' </summary>
	Public Sub SendMail(ByVal strAddress As String, Optional ByVal strCC_V As Object = Nothing, Optional ByVal strBCC_V As Object = Nothing, Optional ByVal strSubject_V As Object = Nothing, Optional ByVal strBodyText_V As Object = Nothing)
		Dim strCC As Object
		Dim strBCC As Object
		Dim strSubject As Object
		Dim strBodyText As Object
		' CStr(Nothing) yields an empty string, so an omitted optional argument becomes "" and its
		' part is skipped below.
		strCC = CStr(strCC_V)
		strBCC = CStr(strBCC_V)
		strSubject = CStr(strSubject_V)
		strBodyText = CStr(strBodyText_V)
		Dim strEmail As String
		' Len gives a count, CStr turns it into "0" or digits, and converting that string to
		' Boolean makes "0" False, so each part is added only when its value is non-empty.
		If Trim(CStr(Len(strCC))) Then
			strEmail = "&CC=" & strCC
		End If
		If Trim(CStr(Len(strBCC))) Then
			strEmail = strEmail & "&BCC=" & strBCC
		End If
		If Trim(CStr(Len(strSubject))) Then
			strEmail = strEmail & "&Subject=" & strSubject
		End If
		If Trim(CStr(Len(strBodyText))) Then
			strEmail = strEmail & "&Body=" & strBodyText
		End If
		' Every part starts with "&"; when at least one was added, the first "&" is overwritten
		' with "?" to start the query string, e.g. "&CC=x&Subject=y" becomes "?CC=x&Subject=y".
		If Len(strEmail) Then
			Mid(strEmail, 1, 1) = "?"
		End If
		strEmail = "mailto:" & strAddress & strEmail
		' The "open" verb hands the URL to whatever handler the system has registered for mailto;
		' the final argument 1 asks for a normal window.
		ShellExecute(0, "open", strEmail, 0, 0, 1)
	End Sub
	''' <summary>
	''' Validates a move in free mode. Depending on the result of TraitementLettrePosés, it undoes
	''' the move, advances the round without a draw, or packs the rack and draws new tiles before
	''' advancing N.
	''' </summary>
	Public Sub MLibre()
		
		Dim I, L As Short
		Dim LTest As Short
		Dim nbjoker As Short
		Dim nbvoyelle, nbconsonne As Short
		' lettre = Chaîne lettre placée à la position K
		' NBPJ = Nombre  de jetons présents sur le rack
		' LN=indice case où se trouve lettre courante (cf. CaseLettre en module 1)
		Dim lettre As String
		Dim NBPJ, LN As Short
		Dim CompJetonPos(7) As Short
		Dim jetonposdebut(7) As Short
		MODEJEU = "libre"
		NBPJ = 0
		' Calcul du nbre de jetons posés
		For I = 0 To 6
			CompJetonPos(I) = 0
			PLACE(I, NUMRACK) = 0
		Next I
		' Row 0 at N+1 accumulates the letters of the tiles still on the rack, which become the
		' next turn's starting letters.
		HISTORIQUE(0, N + 1, 1) = ""
		nbvoyelle = 0
		nbconsonne = 0
		nbjoker = 0
		For I = 0 To NBJETONTOTAL - 1
			' Only tiles that TESTJETONSURRACK reports at rack height count; NBPJ ends as the
			' number of tiles left on the rack.
			If TESTJETONSURRACK(I, HAUTDURACK) Then
				NBPJ = NBPJ + 1
				lettre = Rack(I).Tag
				' nbvoyelle counts vowels including the blank "?", nbconsonne counts consonants, and nbjoker
				' counts blanks alone. All three are passed to Tirage.
				If lettre = "A" Or lettre = "E" Or lettre = "I" Or lettre = "O" Or lettre = "U" Or lettre = "?" Then
					nbvoyelle = nbvoyelle + 1
					If lettre = "?" Then
						nbjoker = nbjoker + 1
					End If
				Else
					nbconsonne = nbconsonne + 1
				End If
				' Converts the tile's x position to a rack slot. For example, with a left edge of
				' 100 and a tile width of 41, a tile at 180 gives 80/40 = 2, so slot 2; CShort of
				' a Decimal rounds half to even.
				LN = CShort(CDec((Rack(I).Left - GAUCHEDURACK) / (LARGEURJETON - 1)))
				PLACE(LN, NUMRACK) = 1
				CompJetonPos(LN) = I
				HISTORIQUE(0, N + 1, 1) = HISTORIQUE(0, N + 1, 1) & Rack(I).Tag
			End If
		Next I
		Affectationcase((N - 1))
		LTest = TraitementLettrePosés(NBJETONSPOSES, (N - 1), 1)
		' Result 2 clears the history entries written for this move and returns without changing
		' N, so the same turn is played again.
		If LTest = 2 Then
			CaseEnabled((N - 1), (NBPJ))
			HISTORIQUE(0, N + 1, 1) = ""
			HISTORIQUE(2, N - 1, 1) = ""
			HISTORIQUE(3, N - 1, 1) = ""
			Exit Sub
		End If
		' Result 1 returns the tiles to the rack and carries the previous letters (rows 0 and 1 of
		' N-1) forward to N+1. It then advances N and the turn number and restarts the timer
		' without calling Tirage.
		If LTest = 1 Then
			CaseEnabled((N - 1), (NBPJ))
			RangerSurRack()
			HISTORIQUE(0, N + 1, 1) = HISTORIQUE(0, N - 1, 1) & HISTORIQUE(1, N - 1, 1)
			HISTORIQUE(1, N + 1, 1) = ""
			N = N + 1
			NumCoup.Text = Str(Val(NumCoup.Text) + 1)
			CoupN.Text = "Coup n°" & NumCoup.Text
			LancerChrono()
			ChangerTrait((N))
			Exit Sub
		End If
		Array.Clear(BCOURANT, 0, BCOURANT.Length)
        L = 0
        ' Lists the tile indexes in slot order, skipping empty slots. For example, tiles in slots
        ' 1, 3 and 4 give three entries in that order.
        For I = 0 To 6
            If PLACE(I, NUMRACK) = 1 Then
                jetonposdebut(L) = CompJetonPos(I)
                L = L + 1
            End If
        Next I
        ' Moves those tiles to slots 0 to NBPJ-1, so the rack is packed to the left before new
        ' tiles are drawn into the right-hand slots.
        For I = 0 To NBPJ - 1
			PLACE(I, NUMRACK) = 1
			CompJetonPos(I) = jetonposdebut(I)
			Rack(CompJetonPos(I)).Left = GAUCHEDURACK + I * (LARGEURJETON - 1)
		Next
		For I = NBPJ To 6
			PLACE(I, NUMRACK) = 0
			CompJetonPos(I) = 0
			jetonposdebut(I) = 0
		Next I
		' Tirage receives the count of kept tiles plus their vowel, consonant and blank counts,
		' where blanks are also counted as vowels.
		Tirage(NBPJ, nbvoyelle, nbconsonne, nbjoker)
		' At the end of the game N still advances, but the timer is not restarted and the turn
		' does not change.
		If FIN_PARTIE Then
			N = N + 1
			Exit Sub
		End If
		LancerChrono()
		N = N + 1
		NBPASSE = 0
		ChangerTrait((N))
		
	End Sub
	''' <summary>
	''' Validates one player's move in duplicate mode. Each round N holds two turns (TOURSJOUEUR 1
	''' then 2), and the draw happens only after the second turn.
	''' </summary>
	Public Sub MDuplicate()
		
		Dim NBPJ As Short
		Dim I, J, L As Short
		Dim LTest As Short
		Dim nbjoker As Short
		Dim nbvoyelle, nbconsonne As Short
		' lettre = Chaîne lettre placée à la position K
		' NBPJ = Nombre  de jetons présents sur le rack
		' LN=indice case où se trouve lettre courante (cf. CaseLettre en module 1)
		Dim lettre As String
		Dim LN As Short
		Dim CompJetonPos(7) As Short
		Dim jetonposdebut(7) As Short
		NUMRACK = 1
		' TOURSJOUEUR cycles 1, 2, 1, and wrapping from 2 back to 1 starts a new round by
		' incrementing N.
		TOURSJOUEUR = TOURSJOUEUR + 1
		If TOURSJOUEUR > 2 Then
			TOURSJOUEUR = 1
			N = N + 1
		End If
		If TOURSJOUEUR = 1 Then
			JOUEURCOURANT = JOUEUR1
		Else
			JOUEURCOURANT = JOUEUR2
		End If
		' N is never left at 1 here, so round indexes N-1 used below are at least 1.
		If N = 1 Then
			N = 2
		End If
		NBPJ = 0
		' Calcul du nbre de jetons posés
		For I = 0 To 6
			CompJetonPos(I) = 0
		Next I
		HISTORIQUE(0, N, TOURSJOUEUR) = ""
		For I = 0 To NBJETONTOTAL - 1
			If TESTJETONSURRACK(I, HAUTDURACK) Then
				NBPJ = NBPJ + 1
				LN = CShort(CDec((Rack(I).Left - GAUCHEDURACK) / (LARGEURJETON - 1)))
				PLACE(LN, NUMRACK) = 1
				CompJetonPos(LN) = I
				HISTORIQUE(0, N, TOURSJOUEUR) = HISTORIQUE(0, N, TOURSJOUEUR) & Rack(I).Tag
			End If
		Next I
		Affectationcase((N - 1))
		LTest = TraitementLettrePosés(NBJETONSPOSES, (N - 1), TOURSJOUEUR)
		' Result 2 undoes the increment above. From turn 2 it goes back to turn 1. From turn 1 it
		' goes back to turn 2 of the previous round, which lowers N, and the current player is
		' restored to match.
		If LTest = 2 Then
			CaseEnabled((N - 1), (NBPJ))
			If TOURSJOUEUR > 1 Then
				TOURSJOUEUR = TOURSJOUEUR - 1
			Else
				TOURSJOUEUR = 2
				N = N - 1
			End If
			If TOURSJOUEUR = 1 Then
				JOUEURCOURANT = JOUEUR1
			Else
				JOUEURCOURANT = JOUEUR2
			End If
			Exit Sub
		End If

		'POSÉ----------------

		If TOURSJOUEUR < 2 Then
			CaseEnabled((N - 1), (NBPJ))
			RangerSurRack()
            Label12.Text = JOUEUR2 & " joue"
			Njoueur(1).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURINACTIF)
			Njoueur(1).BackColor = System.Drawing.ColorTranslator.FromOle(FONDINACTIF)
            Label10.ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURINACTIF)
            Label10.BackColor = System.Drawing.ColorTranslator.FromOle(FONDINACTIF)
			Label1(1).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURINACTIF)
			Label1(1).BackColor = System.Drawing.ColorTranslator.FromOle(FONDINACTIF)

			Njoueur(2).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURACTIF)
			Njoueur(2).BackColor = System.Drawing.ColorTranslator.FromOle(FONDACTIF)
			Label11.ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURACTIF)
			Label11.BackColor = System.Drawing.ColorTranslator.FromOle(FONDACTIF)
			Label1(2).ForeColor = System.Drawing.ColorTranslator.FromOle(COULEURACTIF)
			Label1(2).BackColor = System.Drawing.ColorTranslator.FromOle(FONDACTIF)
			BOUTON_VALIDATION = False

			LancerChrono()
			' Against the computer, rack tiles, buttons and menus are disabled while
			' JeuOrdi_Duplicate plays player 2's turn, then re-enabled. FinPartie runs if the game
			' ended during that turn.
			If JEUCONTREORDI Then
				For I = 0 To NBJETONTOTAL - 1
					If TESTJETONSURRACK(I, HAUTDURACK) Then
						Rack(I).Enabled = False
					End If
				Next I
				Button1.Enabled = False
				Button2.Enabled = False
				Button3.Enabled = False
				Button4.Enabled = False
				Button5.Enabled = False
				partie.Enabled = False
				options.Enabled = False
				JeuOrdi_Duplicate()
				Button2.Enabled = True
				Button3.Enabled = True
				Button4.Enabled = True
				Button5.Enabled = True
				Button1.Enabled = True
				partie.Enabled = True
				options.Enabled = True
				Button1.Select()
				For I = 0 To NBJETONTOTAL - 1
					If TESTJETONSURRACK(I, HAUTDURACK) Then
						Rack(I).Enabled = True
					End If
				Next I
				If FIN_PARTIE Then FinPartie()
			End If
			Exit Sub
		End If
		' Reaching this point means TOURSJOUEUR is 2, because turn 1 always exits above.
		If TOURSJOUEUR = 2 Then
			' When neither player scored in round N-1, the tiles return to the rack and
			' NBJETONSPOSES is reset.
			If SCORE((N - 1), 2) < 1 And SCORE((N - 1), 1) < 1 Then
				CaseEnabled((N - 1), (NBPJ))
				RangerSurRack()
				NBJETONSPOSES = 0
			End If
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
			' Player 1's move is placed on the board only when it scored strictly more than player
			' 2's and more than zero. For example, 20 against 12 places it, while 15 against 15
			' does not.
			If SCORE((N - 1), 2) < SCORE((N - 1), 1) And SCORE((N - 1), 1) > 0 Then
				CaseEnabled((N - 1), (NBPJ))
				RangerSurRack()
				PoserCoupLePlusCher((1))
			End If
			' After BilanCoup, the rack is read again and its letters are written as the starting
			' letters of round N for both players, along with the vowel, consonant and blank
			' counts for the draw.
			BilanCoup()
			NBPJ = 0
			For J = 1 To 2
				HISTORIQUE(0, N, J) = ""
			Next J
			nbvoyelle = 0
			nbconsonne = 0
			nbjoker = 0
			For I = 0 To NBJETONTOTAL - 1
				If TESTJETONSURRACK(I, HAUTDURACK) Then
					NBPJ = NBPJ + 1
					lettre = Rack(I).Tag
					If lettre = "A" Or lettre = "E" Or lettre = "I" Or lettre = "O" Or lettre = "U" Or lettre = "?" Then
						nbvoyelle = nbvoyelle + 1
						If lettre = "?" Then
							nbjoker = nbjoker + 1
						End If
					Else
						nbconsonne = nbconsonne + 1
					End If
					LN = CShort(CDec((Rack(I).Left - GAUCHEDURACK) / (LARGEURJETON - 1)))
					PLACE(LN, NUMRACK) = 1
					CompJetonPos(LN) = I
					For J = 1 To 2
						HISTORIQUE(0, N, J) = HISTORIQUE(0, N, J) & Rack(I).Tag
					Next J
				End If
			Next I
		End If
		' Same packing of the rack to the left as in MLibre; it uses NBPJ from the second count,
		' because only turn 2 reaches this point.
		Array.Clear(BCOURANT, 0, BCOURANT.Length)
		L = 0
		For I = 0 To 6
			If PLACE(I, NUMRACK) = 1 Then
				jetonposdebut(L) = CompJetonPos(I)
				L = L + 1
			End If
		Next I
		For I = 0 To NBPJ - 1
			PLACE(I, NUMRACK) = 1
			CompJetonPos(I) = jetonposdebut(I)
			Rack(CompJetonPos(I)).Left = GAUCHEDURACK + I * (LARGEURJETON - 1)
		Next
		For I = NBPJ To 6
			PLACE(I, NUMRACK) = 0
			CompJetonPos(I) = 0
			jetonposdebut(I) = 0
		Next I
        Tirage(NBPJ, nbvoyelle, nbconsonne, nbjoker)
        ' The timer restarts only while the game continues.
        If Not FIN_PARTIE Then LancerChrono()
	End Sub
	
    ''' <summary>
    ''' Rebuilds Form4.Text1 as a fixed-column score sheet from HISTORIQUE, with one layout for each
    ''' of the three game modes.
    ''' </summary>
    Public Sub RemplirCarnet()
        Dim indice, J As Short
        Dim numero, lettres, mot, position, points, cumul As String
        Dim NomJoueur As String
        ' A failing statement is skipped and the fill continues. For example, when a field is
        ' longer than its column, Space gets a negative count and that one append is dropped.
        On Error Resume Next
        Form4.Text1.Text = ""

        Select Case MODEJEU
            Case "training"
                For indice = 1 To N - 1
                    ' Str puts a leading space before positive numbers, so 5 gives " 5:" and 12
                    ' gives "12:"; only the last two digits are kept.
                    numero = Microsoft.VisualBasic.Right(Str(indice), 2) & ":"
                    Form4.Text1.Text = Form4.Text1.Text & numero
                    NomJoueur = Microsoft.VisualBasic.Left(JOUEUR1, 9)
                    ' Columns are padded by subtracting each field's length from a fixed width: 4
                    ' for the number, 10 for the name, 9 for the letters, 16 for the word, 4 for
                    ' the position, and 5 for the points before the running total.
                    Form4.Text1.Text = Form4.Text1.Text & Space(4 - Len(numero)) & NomJoueur
                    ' A "-" in row 8 of the next round marks this round as a change of letters,
                    ' which is printed instead of word, position and points.
                    If HISTORIQUE(8, indice + 1, 1) <> "-" Then

                        lettres = HISTORIQUE(0, indice, 1) & HISTORIQUE(1, indice, 1)
                        Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & lettres
                        mot = RJock((indice), 1)
                        Form4.Text1.Text = Form4.Text1.Text & Space(9 - Len(lettres)) & mot
                        position = coord((indice), 1)
                        Form4.Text1.Text = Form4.Text1.Text & Space(16 - Len(mot)) & position
                        points = HISTORIQUE(6, indice, 1)
                        Form4.Text1.Text = Form4.Text1.Text & Space(4 - Len(position)) & points
                        cumul = HISTORIQUE(7, indice, 1)
                        Form4.Text1.Text = Form4.Text1.Text & Space(5 - Len(points)) & cumul
                        Form4.Text1.Text = Form4.Text1.Text & sl
                    Else
                        Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & HISTORIQUE(0, indice, 1) & HISTORIQUE(1, indice, 1) & "  [Changement de lettres]" & sl
                    End If
                Next indice
            Case "duplicate"
                For indice = 1 To N - 1
                    For J = 1 To 2
                        ' On the last round, when TOURSJOUEUR is 1, player 2 has not played yet,
                        ' so that row is omitted.
                        If indice = N - 1 And TOURSJOUEUR = 1 And J = 2 Then Exit For
                        If J = 1 Then
                            NomJoueur = JOUEUR1
                        Else
                            NomJoueur = JOUEUR2
                        End If
                        numero = Microsoft.VisualBasic.Right(Str(indice), 2) & ":"
                        Form4.Text1.Text = Form4.Text1.Text & numero
                        NomJoueur = Microsoft.VisualBasic.Left(NomJoueur, 9)
                        Form4.Text1.Text = Form4.Text1.Text & Space(4 - Len(numero)) & NomJoueur
                        If HISTORIQUE(8, indice + 1, 1) <> "-" Then
                            ' A score of "0" is shown as a passed turn instead of a word line.
                            If HISTORIQUE(6, indice, J) <> "0" Then

                                lettres = HISTORIQUE(0, indice, J) & HISTORIQUE(1, indice, J)
                                Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & lettres
                                mot = RJock((indice), J)
                                Form4.Text1.Text = Form4.Text1.Text & Space(9 - Len(lettres)) & mot
                                position = coord((indice), J)
                                Form4.Text1.Text = Form4.Text1.Text & Space(16 - Len(mot)) & position
                                points = HISTORIQUE(6, indice, J)
                                Form4.Text1.Text = Form4.Text1.Text & Space(4 - Len(position)) & points
                                cumul = HISTORIQUE(7, indice, J)
                                Form4.Text1.Text = Form4.Text1.Text & Space(5 - Len(points)) & cumul
                                Form4.Text1.Text = Form4.Text1.Text & sl
                            Else
                                Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & HISTORIQUE(0, indice, J) & HISTORIQUE(1, indice, J) & "  [Tour passé]" & sl
                            End If
                        Else
                            Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & HISTORIQUE(0, indice, J) & HISTORIQUE(1, indice, J) & "  [Changement de lettres]" & sl
                        End If
                    Next J
                Next indice
            Case "libre"
                ' Free mode lists rounds up to N-2 and alternates players by parity: odd rounds go
                ' to JOUEUR1 and even rounds to JOUEUR2. For example, Int(3/2)=1 differs from 1.5,
                ' so round 3 is JOUEUR1.
                For indice = 1 To N - 2
                    If Int(indice / 2) = indice / 2 Then
                        NomJoueur = JOUEUR2

                    Else
                        NomJoueur = JOUEUR1
                    End If
                    numero = Microsoft.VisualBasic.Right(Str(indice), 2) & ":"
                    Form4.Text1.Text = Form4.Text1.Text & numero
                    NomJoueur = Microsoft.VisualBasic.Left(NomJoueur, 9)
                    Form4.Text1.Text = Form4.Text1.Text & Space(4 - Len(numero)) & NomJoueur
                    ' In free mode the rejection marker is read two rounds ahead instead of one.
                    If HISTORIQUE(8, indice + 2, 1) <> "-" Then
                        If HISTORIQUE(6, indice, 1) <> "0" Then

                            lettres = HISTORIQUE(0, indice, 1) & HISTORIQUE(1, indice, 1)
                            Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & lettres
                            mot = RJock((indice), 1)
                            Form4.Text1.Text = Form4.Text1.Text & Space(9 - Len(lettres)) & mot
                            position = coord((indice), 1)
                            Form4.Text1.Text = Form4.Text1.Text & Space(16 - Len(mot)) & position
                            points = HISTORIQUE(6, indice, 1)
                            Form4.Text1.Text = Form4.Text1.Text & Space(4 - Len(position)) & points
                            cumul = HISTORIQUE(7, indice, 1)
                            Form4.Text1.Text = Form4.Text1.Text & Space(5 - Len(points)) & cumul
                            Form4.Text1.Text = Form4.Text1.Text & sl
                        Else
                            Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & HISTORIQUE(0, indice, 1) & HISTORIQUE(1, indice, 1) & "  [Mot non valide]" & sl
                        End If
                    Else
                        Form4.Text1.Text = Form4.Text1.Text & Space(10 - Len(NomJoueur)) & HISTORIQUE(0, indice, 1) & HISTORIQUE(1, indice, 1) & "  [Rejet ou tour passé]" & sl
                    End If
                Next indice
        End Select
    End Sub


    Private Sub Form_DragDrop(ByRef Source As Control, ByRef X As Single, ByRef Y As Single)

    End Sub

    ''' <summary>
    ''' Shows the splash screen, runs the dictionary and form initialisation, closes the splash,
    ''' then starts the message loop on the FormA default instance.
    ''' </summary>
    <STAThread()>
    Shared Sub Main()
        Dim splash As New SplashScreen2()
        Dim mainForm As New FormA()
        splash.Show()


        ' Lets the splash screen paint before the initialisation blocks the thread.
        Application.DoEvents()

        FormA.Init_dico()
        FormA.Init_FormALoad()
        splash.Close()

        Application.Run(FormA)

    End Sub
    Private Sub FormA_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Sets TLS 1.2 as the process-wide protocol for later connections made through
        ' ServicePointManager.
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
    End Sub
End Class
