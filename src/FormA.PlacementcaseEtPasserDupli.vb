' Lays out the board's bonus squares and handles a pass in a two-player duplicate game, both
' working on grid, rack and history arrays shared across the form. Placementcase takes one bonus
' cell, mirrors it to four symmetric positions on a 15x15 grid, and fills one picture box per
' position, so a board is built by calling it once per distinct cell. PasserDupli moves the turn
' to the other player and records a zero-score turn for the player who passed. When player 1
' passes, control goes to player 2 (or the computer). When player 2 passes, the round is settled,
' the remaining rack is packed to the left and the next draw is requested.
Option Strict Off
Option Explicit On
Partial Friend Class FormA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call uses four consecutive Image6 slots after CASE_MULT_COURANTE and leaves the counter
    ''' on the last one, so Image6 needs four free slots per call. Cells are 1-based (column X, row
    ''' Y); l receives letter multipliers and M word multipliers.
    ''' </summary>
    Sub Placementcase(ByRef typeCase As String, ByRef X As Short, ByRef Y As Short)


        ' The counter is raised before use, so after a call it points at the last image filled
        ' rather than the next free one.
        CASE_MULT_COURANTE = CASE_MULT_COURANTE + 1

        ' The cell is turned into pixels from the grid origin, e.g. X=3 gives Left = XMINGRILLE +
        ' 2*LARGEURJETON.
        Image6(CASE_MULT_COURANTE).Left = XMINGRILLE + (X - 1) * LARGEURJETON
        Image6(CASE_MULT_COURANTE).Top = YMINGRILLE + (Y - 1) * HAUTEURJETON

        ' "Centrale" is only handled for this first image; the Selects have no such case, so the
        ' three mirror images are moved but get no picture, and neither l nor M is written.
        If typeCase = "Centrale" Then
            Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "caseCentrale.gif"))
            Image6(CASE_MULT_COURANTE).Visible = True
        End If

        ' A typeCase outside these six values leaves l and M unchanged and the image without a new
        ' picture.
        Select Case typeCase
            Case "L2"
                l(X, Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L3"
                l(X, Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L4"
                l(X, Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M2"
                M(X, Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M3"
                M(X, Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M4"
                M(X, Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
        End Select


        ' Horizontal mirror: column 16-X, so the pixel offset is (15-X) widths; X=4 maps to column
        ' 12. For X=8 the mirror is the same cell, so two images overlap and the value is written
        ' twice.
        CASE_MULT_COURANTE = CASE_MULT_COURANTE + 1

        Image6(CASE_MULT_COURANTE).Left = XMINGRILLE + (16 - X - 1) * LARGEURJETON
        Image6(CASE_MULT_COURANTE).Top = YMINGRILLE + (Y - 1) * HAUTEURJETON

        Select Case typeCase
            Case "L2"
                l(16 - X, Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L3"
                l(16 - X, Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L4"
                l(16 - X, Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M2"
                M(16 - X, Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M3"
                M(16 - X, Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M4"
                M(16 - X, Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
        End Select

        ' Vertical mirror on row 16-Y, with the column kept.
        CASE_MULT_COURANTE = CASE_MULT_COURANTE + 1

        Image6(CASE_MULT_COURANTE).Left = XMINGRILLE + (X - 1) * LARGEURJETON
        Image6(CASE_MULT_COURANTE).Top = YMINGRILLE + (16 - Y - 1) * HAUTEURJETON

        Select Case typeCase
            Case "L2"
                l(X, 16 - Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L3"
                l(X, 16 - Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L4"
                l(X, 16 - Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M2"
                M(X, 16 - Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M3"
                M(X, 16 - Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "M4"
                M(X, 16 - Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
        End Select

        ' Mirror on both axes; the cell (4,1) gives the four copies (4,1), (12,1), (4,15) and
        ' (12,15).
        CASE_MULT_COURANTE = CASE_MULT_COURANTE + 1

        Image6(CASE_MULT_COURANTE).Left = XMINGRILLE + (16 - X - 1) * LARGEURJETON
        Image6(CASE_MULT_COURANTE).Top = YMINGRILLE + (16 - Y - 1) * HAUTEURJETON

        Select Case typeCase
            Case "L2"
                l(16 - X, 16 - Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
            Case "L3"
                l(16 - X, 16 - Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True

            Case "L4"
                l(16 - X, 16 - Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Lettre_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True

            Case "M2"
                M(16 - X, 16 - Y) = 2
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x2.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True

            Case "M3"
                M(16 - X, 16 - Y) = 3
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x3.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True

            Case "M4"
                M(16 - X, 16 - Y) = 4
                Image6(CASE_MULT_COURANTE).Image = Image.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Mot_x4.bmp"))
                Image6(CASE_MULT_COURANTE).Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' NUMRACK is forced to 1 here, so every PLACE access in this method uses rack 1. Tabcopie maps
    ''' a rack column to a Rack tile index, and TABDEP collects those indices in order for packing.
    ''' </summary>
    Private Sub PasserDupli()
        Dim Tabcopie(7) As Short, TABDEP(7) As Short

        NUMRACK = 1
        ' TOURSJOUEUR cycles 1, 2, 1 and so on; each wrap from 2 to 1 starts a new round N.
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

        ' This keeps N at 2 or more, so the N-2 indices read below for cumulative score and
        ' history stay in range.
        If N = 1 Then N = 2

        Dim B, C, NBJETONS As Short, BB As Short

        ' Only columns 0 to 6 are cleared, the seven rack positions used below.
        For B = 0 To 6
            Tabcopie(B) = 0
        Next B
        ' History slot 0 for this round and player is rebuilt from the tags of the tiles now on
        ' the rack.
        HISTORIQUE(0, N, TOURSJOUEUR) = ""

        Dim lettre As String, COLONNE As Short, i, J As Short
        Dim nbvoyelle, nbconsonne, nbjoker As Short

        For C = 0 To NBJETONTOTAL - 1
            If TESTJETONSURRACK(C, HAUTDURACK) Then
                NBJETONS = NBJETONS + 1
                ' The column is the tile's offset divided by the rack step LARGEURJETON-1, and
                ' Convert.ToInt16 rounds to the nearest value. With LARGEURJETON 40, an offset of
                ' 78 gives 78/39 = 2, and 80 still gives 2.
                COLONNE = System.Convert.ToInt16((Rack(C).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
                PLACE(COLONNE, NUMRACK) = 1
                Tabcopie(COLONNE) = C
                HISTORIQUE(0, N, TOURSJOUEUR) = HISTORIQUE(0, N, TOURSJOUEUR) & Rack(C).Tag
            End If
        Next C

        Call Affectationcase(N - 1)


        J = N - 1
        ' A pass scores zero for the previous round, and the cumulative score is carried over
        ' unchanged from the round before.
        SCORE(N - 1, TOURSJOUEUR) = 0
        SCORECUMULE(N - 1, TOURSJOUEUR) = SCORECUMULE(N - 2, TOURSJOUEUR)

        '---- Stockage de l'historique du tour annulé

        HISTORIQUE(2, N - 1, TOURSJOUEUR) = ""
        ' The previous round's slots 2 and 3 are emptied, slot 6 is "0" to match the zero score,
        ' and slot 7 is copied from the round before, like the cumulative score.
        HISTORIQUE(3, N - 1, TOURSJOUEUR) = ""
        HISTORIQUE(6, N - 1, TOURSJOUEUR) = "0"
        HISTORIQUE(7, N - 1, TOURSJOUEUR) = HISTORIQUE(7, N - 2, TOURSJOUEUR)

        ' In this branch, board tiles go to CaseEnabled and the turn is stepped back one player,
        ' undoing the increment at the top: from 1 it wraps to 2 and N goes down.
        If BB = 2 Then
            Call CaseEnabled(J, NBJETONS)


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
        Else
            ' Player 1 passed: the board is cleared back to the rack and control passes to player
            ' 2.
            If TOURSJOUEUR < 2 Then
                Call CaseEnabled(J, NBJETONS)

                Call RangerSurRack()

                Label12.Text = JOUEUR2 & " joue"

                ' The colors are swapped so that player 1's name, score and label look inactive
                ' and player 2's look active.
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

                Call LancerChrono()
                ' Against the computer, the rack tiles, buttons and menus stay disabled for the
                ' whole of JeuOrdi_Duplicate, so the user cannot act during its move.
                If JEUCONTREORDI Then
                    For C = 0 To NBJETONTOTAL - 1
                        If TESTJETONSURRACK(C, HAUTDURACK) Then Rack(C).Enabled = False
                    Next C

                    Button1.Enabled = False

                    Button2.Enabled = False
                    Button3.Enabled = False
                    Button4.Enabled = False
                    Button5.Enabled = False

                    partie.Enabled = False

                    options.Enabled = False

                    Call JeuOrdi_Duplicate()

                    Button2.Enabled = True
                    Button3.Enabled = True
                    Button4.Enabled = True
                    Button5.Enabled = True

                    Button1.Enabled = True

                    partie.Enabled = True

                    options.Enabled = True

                    Button1.Select()

                    ' TESTJETONSURRACK is checked again after the computer's move, so only tiles
                    ' on the rack at that point are enabled again.
                    For C = 0 To NBJETONTOTAL - 1
                        If TESTJETONSURRACK(C, HAUTDURACK) Then Rack(C).Enabled = True
                    Next C
                    If FIN_PARTIE Then FinPartie()
                End If
            Else
                If TOURSJOUEUR = 2 Then
                    ' Board tiles are returned and NBJETONSPOSES reset only when both players
                    ' scored under 1 in the round being closed.
                    If SCORE(N - 1, 2) < 1 And SCORE(N - 1, 1) < 1 Then
                        Call CaseEnabled(J, NBJETONS)

                        Call RangerSurRack()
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
                    ' When player 1 scored more than player 2 and above zero, the board tiles are
                    ' returned and PoserCoupLePlusCher is called for player 1. On a positive tie,
                    ' neither this nor the reset above runs.
                    If SCORE(N - 1, 2) < SCORE(N - 1, 1) And SCORE(N - 1, 1) > 0 Then
                        Call CaseEnabled(J, NBJETONS)

                        Call RangerSurRack()

                        Call PoserCoupLePlusCher(1)

                    End If
                    ' The timer is stopped before BilanCoup, so the clock does not run while the
                    ' round is totalled.
                    Timer1.Enabled = False
                    Call BilanCoup()

                    ' The rack is counted again after the settlement above, because tiles may have
                    ' moved between board and rack; the first count is discarded.
                    NBJETONS = 0
                    For i = 1 To 2
                        HISTORIQUE(0, N, i) = ""
                    Next i
                    nbvoyelle = 0
                    nbconsonne = 0
                    nbjoker = 0

                    For C = 0 To NBJETONTOTAL - 1

                        If TESTJETONSURRACK(C, HAUTDURACK) Then

                            NBJETONS = NBJETONS + 1

                            lettre = CStr(Rack(C).Tag)

                            ' "?" counts as a vowel and also as a joker, so nbjoker is part of
                            ' nbvoyelle; Y and every other letter count as consonants.
                            If lettre = "A" Or lettre = "E" Or lettre = "I" Or lettre = "O" Or lettre = "U" Or lettre = "?" Then
                                nbvoyelle = nbvoyelle + 1
                                If lettre = "?" Then
                                    nbjoker = nbjoker + 1
                                End If
                            Else
                                nbconsonne = nbconsonne + 1
                            End If

                            COLONNE = System.Convert.ToInt16((Rack(C).Left - GAUCHEDURACK) / (LARGEURJETON - 1))

                            PLACE(COLONNE, NUMRACK) = 1

                            Tabcopie(COLONNE) = C

                            ' In duplicate play both players share one rack, so slot 0 of the new
                            ' round gets the same letters for each.
                            For i = 1 To 2
                                HISTORIQUE(0, N, i) = HISTORIQUE(0, N, i) & Rack(C).Tag
                            Next i

                        End If
                    Next C
                End If


                Array.Clear(BCOURANT, 0, BCOURANT.Length)

                Dim ii As Short = 0
                ' The rack is packed: occupied columns are read left to right into TABDEP, then
                ' written back to columns 0 upward. Tiles in columns 1, 4 and 6 end up in columns
                ' 0, 1 and 2, each with Left = GAUCHEDURACK + column*(LARGEURJETON-1), the inverse
                ' of the column formula.
                For B = 0 To 6
                    If PLACE(B, NUMRACK) = 1 Then
                        TABDEP(ii) = Tabcopie(B)
                        ii = ii + 1
                    End If
                Next B

                For B = 0 To NBJETONS - 1
                    PLACE(B, NUMRACK) = 1
                    Tabcopie(B) = TABDEP(B)
                    Rack(Tabcopie(B)).Left = GAUCHEDURACK + B * (LARGEURJETON - 1)
                Next B

                ' Columns from NBJETONS to 6 are marked free so the next draw can fill them; with
                ' a full rack of 7 this loop does nothing.
                For B = NBJETONS To 6
                    PLACE(B, NUMRACK) = 0
                    Tabcopie(B) = 0
                    TABDEP(B) = 0
                Next B

                ' Tirage gets the number of tiles kept and their vowel, consonant and joker
                ' counts, as computed above.
                Call Tirage(NBJETONS, nbvoyelle, nbconsonne, nbjoker) '---- 1er tirage suite à l'annulation

                ' The clock restarts for the new round only if the game has not ended.
                If Not FIN_PARTIE Then Call LancerChrono()
            End If
        End If
    End Sub


End Class
