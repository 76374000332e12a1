' Drives the turn cycle of a grid word game through the shared HISTORIQUE table, indexed by field,
' move number and player. In it, field 2 holds direction and position, field 3 the word with '?'
' for blanks, fields 4 and 5 the blank letters, field 6 the move score and field 7 the running
' total. DebutJeu sets N and draws the opening racks for the current MODEJEU, and passer records a
' skipped turn and advances N. BilanCoup, RJock and coord turn stored moves into text, with
' BilanCoup and PoserCoupLePlusCher acting on move N-1. ConfigurerJeu and ConfigurerJeuDupli
' rebuild board array A and the score arrays from the history.
Imports System.Convert

Partial Friend Class FormA
    Inherits System.Windows.Forms.Form

    Public WithEvents ImageM_19 As PictureBox
    Public WithEvents ImageM_18 As PictureBox
    Public WithEvents ImageM_17 As PictureBox
    Public WithEvents ImageM_16 As PictureBox
    Public WithEvents ImageM_15 As PictureBox
    Public WithEvents ImageM_14 As PictureBox
    Public WithEvents ImageM_13 As PictureBox
    Public WithEvents ImageM_12 As PictureBox
    Public WithEvents ImageM_11 As PictureBox
    Public WithEvents ImageM_10 As PictureBox
    Public WithEvents ImageM_9 As PictureBox
    Public WithEvents ImageM_8 As PictureBox
    Public WithEvents ImageM_7 As PictureBox
    Public WithEvents ImageM_6 As PictureBox
    Public WithEvents ImageM_5 As PictureBox
    Public WithEvents ImageM_4 As PictureBox
    Public WithEvents ImageM_3 As PictureBox
    Public WithEvents ImageM_2 As PictureBox
    Public WithEvents ImageM_0 As PictureBox
    Public WithEvents ImageM_1 As PictureBox

    Public Sub BilanCoup()
        Dim motJoue(), motAffiche() As String
        Dim i, count As Short
        Dim lettre, bilanJ1, bilanJ2, mots, colonne, ligne, direction, dir As String
        ReDim motJoue(2)
        ReDim motAffiche(2)
        ' Index 0 of motJoue and motAffiche is never used; entries 1 and 2 follow the player number.
        For i = 1 To 2
            motJoue(i) = HISTORIQUE(3, N - 1, i)
            ' Only the first two '?' in the word are replaced, by fields 4 and 5 in lower case;
            ' for example "CH?T" with field 4 "A" gives "CHaT". A third '?' would stay as is.
            If HISTORIQUE(4, N - 1, i) <> "" Then
                count = 0
                For k As Short = 1 To Len(motJoue(i))
                    lettre = Mid(motJoue(i), k, 1)
                    If lettre = "?" Then
                        count += 1
                        If count = 1 Then lettre = LCase(HISTORIQUE(4, N - 1, i))
                        If count = 2 Then lettre = LCase(HISTORIQUE(5, N - 1, i))
                    End If
                    motAffiche(i) += lettre
                Next
            Else
                motAffiche(i) = motJoue(i)
            End If
        Next
        ' A sound plays once for each player who scored, so it plays twice when both did.
        If SCORE(N - 1, 1) > 0 Then
            JouerSons("JoueurJoue")
            bilanJ1 = JOUEUR1 & " marque " & SCORE(N - 1, 1) & " points avec " & motAffiche(1)
        Else
            bilanJ1 = JOUEUR1 & " passe son tour"
        End If
        If SCORE(N - 1, 2) > 0 Then
            JouerSons("JoueurJoue")
            bilanJ2 = JOUEUR2 & " marque " & SCORE(N - 1, 2) & " points avec " & motAffiche(2)
        Else
            bilanJ2 = JOUEUR2 & " passe son tour"
        End If
        mots = ""
        If (SCORE(N - 1, 2) > 0 Or SCORE(N - 1, 1) > 0) Then
            ' On a tie player 2's word is reported; player 1 is chosen only with a strictly higher
            ' score.
            If SCORE(N - 1, 1) > SCORE(N - 1, 2) Then i = 1 Else i = 2
            ' Field 2 is laid out as direction, then two digits, then two digits. For example
            ' "H0712" gives column "07" and row Chr(12 + 64) = "L".
            colonne = Mid(HISTORIQUE(2, N - 1, i), 2, 2)
            ligne = Chr(Val(Mid(HISTORIQUE(2, N - 1, i), 4, 2) + 64))
            direction = Mid(HISTORIQUE(2, N - 1, i), 1, 1)
            If direction = "H" Then dir = "horizontalement" Else dir = "verticalement"
            ' The location is always the row letter followed by both column digits, such as "L07",
            ' whatever the direction, unlike the format coord builds.
            mots = sl & sl & "Mot retenu: " & motAffiche(i) & " " & dir & " en " & ligne & colonne
        End If
        MyMsgbox3(bilanJ1 & sl & sl & bilanJ2 & mots, "Torbevel+")
    End Sub

    ''' <summary>
    ''' Gives the same blank substitution as BilanCoup for any move and player, building the result
    ''' by appending to the function name. When field 4 is empty the word is returned unchanged.
    ''' </summary>
    Public Function RJock(ByRef coup As Short, ByRef j As Short) As String
        Dim lettre, mot As String
        Dim count As Short
        mot = HISTORIQUE(3, coup, j)
        If HISTORIQUE(4, coup, j) <> "" Then
            count = 0
            For k As Short = 1 To Len(mot)
                lettre = Mid(mot, k, 1)
                If lettre = "?" Then
                    count += 1
                    If count = 1 Then lettre = LCase(HISTORIQUE(4, coup, j))
                    If count = 2 Then lettre = LCase(HISTORIQUE(5, coup, j))
                End If
                RJock += lettre
            Next
        Else
            RJock = mot
        End If
    End Function

    Public Function coord(ByRef coup As Short, ByRef j As Short) As String
        Dim col, lig, direction As String
        ' Any failing step, such as Chr on an out-of-range row, is skipped and the routine carries
        ' on with what it has.
        On Error Resume Next
        col = Mid(HISTORIQUE(2, coup, j), 2, 2)
        lig = Chr(Val(Mid(HISTORIQUE(2, coup, j), 4, 2) + 64))
        direction = Mid(HISTORIQUE(2, coup, j), 1, 1)
        ' Drops a leading zero from columns below 10: "07" becomes "7", while "12" stays "12".
        If Val(col) > 9 Then col = Mid(col, 1, 2) Else col = Mid(col, 2, 1)
        ' A horizontal word is written row letter first ("L7"); a vertical one column first
        ' ("7L").
        If direction = "H" Then coord = Mid(lig, 1, 1) & col Else coord = col & Mid(lig, 1, 1)
    End Function

    Public Sub ConfigurerJeu()
        ' Marks grid cells already filled by an earlier replayed move, so each cell keeps the
        ' letter of the first move that covered it.
        Dim dimA(16, 16) As Short
        Dim cpt, num As Short
        Dim count, colonne, ligne As Short
        Dim lettre, direction As String
        cpt = 0
        num = 1
        ' Replays moves 1 to N-1 in order, reading only player 1's slot, and restores that move's
        ' score and running total.
        While num <> N
            count = 0
            colonne = Val(Mid(HISTORIQUE(2, num, 1), 2, 2))
            ligne = Val(Mid(HISTORIQUE(2, num, 1), 4, 2))
            SCORE(num, 1) = Val(HISTORIQUE(6, num, 1))
            SCORECUMULE(num, 1) = Val(HISTORIQUE(7, num, 1))
            direction = Mid(HISTORIQUE(2, num, 1), 1, 1)
            For p As Short = 1 To Len(HISTORIQUE(3, num, 1))
                ' An occupied cell is skipped but the position still advances. A '?' on an
                ' occupied cell is not counted, so fields 4 and 5 map to the blanks on newly
                ' covered cells only.
                If dimA(colonne, ligne) = 0 Then
                    lettre = Mid(HISTORIQUE(3, num, 1), p, 1)
                    If lettre = "?" Then
                        count += 1
                        If count = 1 Then lettre = HISTORIQUE(4, num, 1)
                        If count = 2 Then lettre = HISTORIQUE(5, num, 1)
                    End If
                    dimA(colonne, ligne) = 1
                    ' The third index of A is the move number, so each letter is filed under the
                    ' move that laid it.
                    A(colonne, ligne, num) = lettre
                    cpt += 1
                End If
                If direction = "H" Then
                    colonne += 1
                Else
                    ligne += 1
                End If
            Next
            num += 1
        End While
        ' Training shows only the last running total; free play goes on to fill both labels; any
        ' other mode stops here.
        Select Case MODEJEU
            Case "training"
                Label1(1).Text = SCORECUMULE(num - 1, 1)
                Exit Sub
            Case "libre"
            Case Else
                Exit Sub
        End Select
        ' After the loop num equals N. Moves alternate between players, so with N = 6 label 1 gets
        ' the total at move 3 and label 2 the total at move 4. With N = 5 label 1 gets move 3 and
        ' label 2 gets move 2.
        If Int(num / 2) = num / 2 Then
            If num > 2 Then
                Label1(1).Text = SCORECUMULE(num - 3, 1)
                Label1(2).Text = SCORECUMULE(num - 2, 1)
            End If
        Else
            If num > 2 Then
                Label1(1).Text = SCORECUMULE(num - 2, 1)
                Label1(2).Text = SCORECUMULE(num - 3, 1)
            End If
        End If
    End Sub

    Public Sub ConfigurerJeuDupli() 'initialise tous les coups precedents dans l'ordre des numero de coup
        Dim dimA(16, 16) As Short
        Dim nombre As Short
        nombre = 1
        Dim num As Short
        num = 1
        Dim total As Short, scorej1, scoreRef As Short
        Dim joueurRef As Short
        While num <> N
            scorej1 = Val(HISTORIQUE(6, num, 1))
            scoreRef = Val(HISTORIQUE(6, num, 2))
            ' The word of whichever player scored more is laid on the board; on a tie it is player
            ' 2's.
            If scorej1 > scoreRef Then
                joueurRef = 1
            Else
                joueurRef = 2
            End If
            Dim count, colonne, ligne As Short
            Dim lettre, direction As String
            count = 0
            colonne = Val(Mid(HISTORIQUE(2, num, joueurRef), 2, 2))
            ligne = Val(Mid(HISTORIQUE(2, num, joueurRef), 4, 2))
            total = 0
            For j As Short = 1 To 2
                SCORE(num, j) = Val(HISTORIQUE(6, num, j))
                SCORECUMULE(num, j) = Val(HISTORIQUE(7, num, j))
                total += SCORE(num, j)
            Next
            ' When neither player scored there is no word to lay, but both scores have already
            ' been restored.
            If total = 0 Then GoTo suivant
            direction = Mid(HISTORIQUE(2, num, joueurRef), 1, 1)
            For j As Short = 1 To Len(HISTORIQUE(3, num, joueurRef))
                If dimA(colonne, ligne) = 0 Then
                    lettre = Mid(HISTORIQUE(3, num, joueurRef), j, 1)
                    If lettre = "?" Then
                        count += 1
                        If count = 1 Then lettre = HISTORIQUE(4, num, joueurRef)
                        If count = 2 Then lettre = HISTORIQUE(5, num, joueurRef)
                    End If
                    dimA(colonne, ligne) = 1
                    A(colonne, ligne, num) = lettre
                End If
                If direction = "H" Then
                    colonne += 1
                Else
                    ligne += 1
                End If
            Next
' num advances only when nombre turns even. Starting from nombre = 1, move 1 is handled once and
' each later move twice; on the second visit its cells are already marked in dimA, so nothing new
' is placed.
suivant:    nombre += 1
            If nombre / 2 = Int(nombre / 2) Then num += 1
        End While
        ' Both labels show the running totals of the last replayed move, N-1.
        For j As Short = 1 To 2
            Label1(j).Text = SCORECUMULE(num - 1, j)
        Next
    End Sub

    Public Sub DebutJeu()
        ' Runs only for a new game, while N is still 0 or below.
        If N > 0 Then Exit Sub
        Dim texte As String, nbr(7) As Short, count As Short
        texte = vbLf & vbCr
        TOURSJOUEUR = 0 : count = 0 : NBJETONSPOSES = 7
        Timer1.Enabled = False
        JouerSons("nouvelle")
        Label12.Text = JOUEUR1 & " joue"
        Select Case MODEJEU
            ' Each Tirage call relies on the globals set just before it. Rack 1 is drawn for
            ' player 1 with N = 0, rack 2 for player 2 with N = 1, and play then starts at N = 2
            ' with player 1 to move.
            Case "libre"
                N = 0
                HAUTDURACK = HDR1
                NUMRACK = 1
                TOURSJOUEUR = 1
                JOUEURCOURANT = JOUEUR1
                Tirage(0, 0, 0, 0)
                N = 1
                HAUTDURACK = HDR2
                NUMRACK = 2
                TOURSJOUEUR = 2
                JOUEURCOURANT = JOUEUR2
                Tirage(0, 0, 0, 0)
                NumCoup.Text = "1"
                CoupN.Text = "Coup n° 1"
                ' The starting-player message is skipped when STATUTLICENCE is 2.
                If STATUTLICENCE <> 2 Then MyMsgbox("Après tirage au sort" + texte + JOUEUR1 + " commence la partie", "Torbevel+")
                LancerChrono()
                N = 2
                TOURSJOUEUR = 1
                JOUEURCOURANT = JOUEUR1
                NUMRACK = 1
                HAUTDURACK = HDR1
                ' The extra parentheses pass a copy of N, so the call cannot change N even through
                ' a ByRef parameter.
                ChangerTrait((N))
            Case "training"
                N = 1
                JOUEURCOURANT = JOUEUR1
                TOURSJOUEUR = 1
                NUMRACK = 1
                HAUTDURACK = HDR1
                Tirage(0, 0, 0, 0)
                NumCoup.Text = "1"
                CoupN.Text = "Coup n° 1"
            ' Duplicate uses a single rack, rack 1, shared for the move, and TOURSJOUEUR ends at
            ' 2.
            Case "duplicate"
                N = 1
                TOURSJOUEUR = 0
                TOURSJOUEUR = 2
                NUMRACK = 1
                HAUTDURACK = HDR1
                JOUEURCOURANT = JOUEUR1
                Tirage(0, 0, 0, 0)
                NumCoup.Text = "1"
                CoupN.Text = "Coup n° 1"
        End Select
        LancerChrono()
    End Sub

    ''' <summary>
    ''' Nothing happens when CHRONOACTIF is off. Otherwise the display is reset to TEMPS seconds,
    ''' and the start instant is stored as seconds since midnight in DEBUTCHRONO.
    ''' </summary>
    Public Sub LancerChrono()
        If CHRONOACTIF = True Then
            chrono.Text = TEMPS & " s"
            TRestantText.Text = "Chrono : " & chrono.Text
            Timer1.Interval = 1000
            Timer1.Enabled = True
            DEBUTCHRONO = DateAndTime.Timer
        End If
    End Sub

    ''' <summary>
    ''' Training mode ignores a pass, and duplicate hands it to PasserDupli. In free play the rack
    ''' is recorded, the pass is counted and the turn moves to the other player.
    ''' </summary>
    Public Sub passer()
        Select Case MODEJEU
            Case "training"
                Exit Sub
            Case "duplicate"
                JouerSons("Passer")
                PasserDupli()
            Case "libre"
                JouerSons("Passer")
                Dim Rrack As String
                RangerSurRack()
                Rrack = ""
                ' Collects the Tag of every tile currently on the active rack, giving the rack
                ' letters kept in history.
                For i As Short = 0 To NBJETONTOTAL - 1
                    If TESTJETONSURRACK(i, HAUTDURACK) Then
                        Rrack = Rrack & Rack(i).Tag
                    End If
                Next
                NBPASSE = NBPASSE + 1
                ' Eight passes in total, counted across both players, trigger the end-of-game
                ' routine. The history below is still written afterwards.
                If NBPASSE >= 8 Then
                    FinPartieTropDePasses()
                End If
                N = N + 1
                ' After the increment, the passed move sits at N-2. It gets score "0" and the
                ' running total from N-4, the same player's previous move. The guard keeps N-4 at
                ' 1 or above.
                If N > 4 Then
                    SCORECUMULE(N - 2, 1) = SCORECUMULE(N - 4, 1)
                    HISTORIQUE(7, N - 2, 1) = SCORECUMULE(N - 4, 1)
                End If
                HISTORIQUE(0, N, 1) = "" : HISTORIQUE(1, N, 1) = Rrack : HISTORIQUE(6, N - 2, 1) = "0"
                HISTORIQUE(8, N, 1) = "-" : HISTORIQUE(9, N, 1) = "" : HISTORIQUE(10, N, 1) = ""
                ' Str puts a leading space before a positive number, which supplies the gap after
                ' "n°".
                NumCoup.Text = Str(Val(NumCoup.Text) + 1)
                CoupN.Text = "Coup n°" & NumCoup.Text
                ' When the game has ended, the chrono restart and change of turn are skipped.
                If FIN_PARTIE = True Then Exit Sub
                LancerChrono()
                ChangerTrait((N))
        End Select
    End Sub

    ''' <summary>
    ''' Lays the word recorded for move N-1 by this player, moving matching tiles from the active
    ''' rack onto the grid. The player argument is a string used as the history index.
    ''' </summary>
    Public Sub PoserCoupLePlusCher(ByRef joueur As String)
        Dim i, j, k, R, compte, col, lig, R2 As Short
        compte = 0
        NBJETONSPOSES = 0
        col = Val(Mid(HISTORIQUE(2, N - 1, joueur), 2, 2))
        lig = Val(Mid(HISTORIQUE(2, N - 1, joueur), 4, 2))
        Dim jeton As String
        Dim direction As String
        direction = Mid(HISTORIQUE(2, N - 1, joueur), 1, 1)
        For j = 1 To Len(HISTORIQUE(3, N - 1, joueur))
            jeton = Mid(HISTORIQUE(3, N - 1, joueur), j, 1)
            i = 0
            ' Scans tile indices 0 to 101 for tiles on the active rack whose Tag matches the
            ' letter. Once one is placed, B at that cell is no longer empty, so at most one tile
            ' fills each cell.
            Do While i <= 101
                If TESTJETONSURRACK(i, HAUTDURACK) Then
                    If Rack(i).Tag = jeton Then
                        ' A cell already holding a letter uses no tile, but the position still
                        ' advances for the next letter.
                        If B(col, lig) = "" Then
                            NBJETONSPOSES = NBJETONSPOSES + 1
                            ' Converts the tile's horizontal offset into its rack slot, rounded to
                            ' the nearest whole number. For example, a Left of GAUCHEDURACK +
                            ' 2*(LARGEURJETON-1) gives slot 2, which is then freed.
                            R = ToInt16((Rack(i).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
                            PLACE(R, NUMRACK) = 0
                            Rack(i).Left = XMINGRILLE + (col - 1) * LARGEURJETON
                            Rack(i).Top = YMINGRILLE + (lig - 1) * HAUTEURJETON
                            V(col, lig) = ValeurLettre(jeton)
                            ' A blank takes its letter from field 4 or 5 and shows that letter's
                            ' blank image. Its Tag stays "?" and its cell value is 0.
                            If jeton = "?" Then
                                compte += 1
                                If compte = 1 Then jeton = HISTORIQUE(4, N - 1, joueur)
                                If compte = 2 Then jeton = HISTORIQUE(5, N - 1, joueur)
                                Rack(i).Image = imageJk(Asc(jeton) - 64).Image
                                Rack(i).Tag = "?"
                                V(col, lig) = 0
                            End If
                            Rack(i).Refresh()
                            Rack(i).Enabled = False
                            B(col, lig) = jeton
                            A(col, lig, N - 1) = jeton
                        End If
                    End If
                End If
                i = i + 1
            Loop
            ' Direction "H" steps along columns and anything else steps down rows.
            If direction = "H" Then
                col = col + 1
            Else
                lig = lig + 1
            End If
        Next
    End Sub

End Class
