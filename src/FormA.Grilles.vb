Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the new game that OK in the options dialog asked for (LANCERDEBUTJEU), once.
    ''' </summary>
    Public Sub LancerPartieDemandee()
        ' The flag is cleared before the board is rebuilt, so a later call does nothing until the
        ' options dialog sets LANCERDEBUTJEU again.
        If LANCERDEBUTJEU = True Then
            LANCERDEBUTJEU = False
            initialisation(True)
            DebutJeu()
        End If
    End Sub

    ''' <summary>
    ''' This runs on every activation. It first starts any requested game, then handles AR only when
    ''' AR is non-empty and fewer than 20 sends have happened. NBENVOI is never reset here, so once
    ''' 20 sends have been made, later activations skip the block entirely.
    ''' </summary>
    Private Sub FormA_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        LancerPartieDemandee()
        If AR <> "" Then

            If NBENVOI < 20 Then
                Dim P2, P1, PARAM As String
                Dim B As Boolean
                PARAM = ""
                ' The counter goes up before the checks and the send, so every handled AR uses one
                ' of the 20 sends, whichever branch it takes.
                NBENVOI = NBENVOI + 1
                ' B is True only when STATUTLICENCE is exactly 3. It selects the branch below and
                ' is also passed on to EnvoyerPHP.
                B = STATUTLICENCE = 3 ' Base 
                ' Reads the same stored setting that pmtrdc writes. If nothing is stored yet,
                ' PARAM takes GetSetting's default instead of the value set just above.
                PARAM = GetSetting(lenght("r]PSqpM5"), lenght("Nc[Rmtj"), lenght("Dc[Wkfj_Q"))
                ' With B False, AR is checked only when the stored value is not "Y"; otherwise
                ' PARAM keeps the stored value and goes straight to the send.
                If B = False Then
                    If PARAM <> "Y" Then

                        ' The lower-case copy is used for the one check built by lenght, and the
                        ' upper-case copy for the fixed code strings, so the text checks ignore
                        ' case.
                        P1 = Trim(LCase(AR))
                        P2 = Trim(UCase(AR))
                        ' The Not wraps a chain of "differs from" tests, so this is True when AR
                        ' contains any listed text or equals any listed number, or when it equals
                        ' the last value derived from AC. Val returns 0 for text that does not
                        ' start with a number.
                        If Not (P1.Contains(lenght("j__W_i `^")) = False AndAlso _
                                 P2.Contains("LICENCE-CODE-1") = False AndAlso _
                                 P2.Contains("LICENCE-CODE-2") = False AndAlso _
                                 Val(AR) <> 560581872 AndAlso _
                                 Val(AR) <> Int(Val(AC) / 2.8 - Val(AC) / 8.9) + 365581278 AndAlso _
                                 Val(AR) <> Int(Val(AC) * 0.0525) + 560581872 AndAlso _
                                 P2.Contains("LICENCE-CODE-3") = False AndAlso _
                                 Val(AR) <> 758501803) _
                                 OrElse Val(AR) = Int(Val(AC) / 3.9 - Val(AC) / 5.9) + 560581872 Then

                            ' The value sent becomes "Yinit", while the value stored through
                            ' pmtrdc is the one built by lenght, so what is sent and what is
                            ' stored differ.
                            PARAM = "Yinit"
                            pmtrdc(lenght("P"))

                        End If
                    End If
                Else
                    ' With B True, only an 11-character trimmed AR whose last character matches
                    ' the lenght value can change anything, and only when the stored value is "Y".
                    If Len(Trim(AR)) = 11 Then
                        If Mid(Trim(AR), 11, 1) = lenght("B") Then
                            If PARAM = "Y" Then
                                ' The sent value becomes "eff" and the stored value is
                                ' overwritten, so on the next activation the "Y" test above no
                                ' longer matches.
                                PARAM = "eff"
                                pmtrdc("")
                            End If
                        End If

                    End If
                End If

                ' PARAM here is one of three things: the stored value unchanged, "Yinit" or "eff",
                ' depending on which branch matched.
                EnvoyerPHP(AC, AR, B, PARAM)
                ' Clearing AR keeps later activations from handling or sending the same entry
                ' again.
                AR = ""
            End If

        End If

    End Sub
    ''' <summary>
    ''' Writes under the same three keys that FormA_Activated reads, so whatever is stored here is
    ''' what the next read returns.
    ''' </summary>
    Public Sub pmtrdc(ByVal vv As String)
        SaveSetting(lenght("r]PSqpM5"), lenght("Nc[Rmtj"), lenght("Dc[Wkfj_Q"), vv)
    End Sub
    ''' <summary>
    ''' Each Grille routine follows one pattern: hide Image6(0..100), which must therefore hold at
    ''' least 101 controls; reset l and M to "1" over the 15 by 15 board; place the special cells;
    ''' then clear CASE_MULT_COURANTE. Unlike most layouts, this one never places "Centrale".
    ''' </summary>
    Public Sub GrilleClassique()
        Dim L1, C1 As Short
        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1
        ' Indices start at 1, so row 0 and column 0 of l and M, if they exist, are left untouched.
        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"
        Placementcase("M4", 1, 1)
        ' Every coordinate passed to Placementcase in these routines stays between 1 and 8, so the
        ' full board depends on what Placementcase does with them.
        Placementcase("L2", 4, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M2", 2, 2)
        Placementcase("L4", 6, 2)
        Placementcase("M2", 3, 3)
        Placementcase("L2", 7, 3)
        Placementcase("L2", 1, 4)
        Placementcase("M2", 4, 4)
        Placementcase("L2", 8, 4)
        Placementcase("M2", 5, 5)
        Placementcase("L4", 2, 6)
        Placementcase("L4", 6, 6)
        Placementcase("L2", 3, 7)
        Placementcase("L2", 7, 7)
        Placementcase("M4", 1, 8)
        Placementcase("M4", 1, 8)
        Placementcase("L2", 4, 8)
        ' Cleared last in every layout, after all the cells have been placed.
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' Apart from the reset, only the centre cell is placed, so this is the layout with no other
    ''' special cells.
    ''' </summary>
    Public Sub GrilleSans_Prime()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"
        Placementcase("Centrale", 8, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' The reset steps are the same as in GrilleClassique. Only the list of Placementcase calls
    ''' differs, so changing the reset means editing every Grille routine.
    ''' </summary>
    Public Sub GrilleExcentrique()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 2, 1)
        Placementcase("L2", 4, 1)
        Placementcase("M4", 8, 1)

        Placementcase("M4", 1, 2)
        Placementcase("L2", 5, 2)
        Placementcase("M4", 7, 2)
        Placementcase("M2", 3, 3)
        Placementcase("L4", 6, 3)
        Placementcase("L2", 1, 4)
        Placementcase("M2", 4, 4)
        Placementcase("L2", 2, 5)
        Placementcase("L4", 3, 6)
        Placementcase("M2", 8, 6)
        Placementcase("M4", 2, 7)
        Placementcase("M4", 1, 8)
        Placementcase("M2", 6, 8)

        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' Special cells are placed after "Centrale", and this layout uses more "M4" entries than most
    ''' of the others.
    ''' </summary>
    Public Sub GrilleMot_quadruples()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 1, 1)
        Placementcase("M4", 5, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M2", 2, 2)
        Placementcase("L2", 4, 2)
        Placementcase("M2", 7, 2)
        Placementcase("M2", 3, 3)
        Placementcase("L4", 6, 3)
        Placementcase("L2", 2, 4)
        Placementcase("L4", 4, 4)
        Placementcase("M4", 1, 5)
        Placementcase("M4", 5, 5)
        Placementcase("L4", 3, 6)
        Placementcase("L2", 7, 6)
        Placementcase("M2", 2, 7)
        Placementcase("L2", 6, 7)
        Placementcase("M4", 1, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' It places exactly the same cells, in the same order, as GrillePeripherie, except that
    ''' "Centrale" is not placed. Editing one of them does not change the other.
    ''' </summary>
    Public Sub GrilleExcentrique_fausse()

        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("M4", 1, 1)
        Placementcase("M2", 5, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M2", 4, 2)
        Placementcase("L4", 7, 2)
        Placementcase("M2", 3, 3)
        Placementcase("M2", 3, 3)
        Placementcase("L4", 6, 3)
        Placementcase("M2", 2, 4)
        Placementcase("L4", 5, 4)
        Placementcase("L2", 8, 4)
        Placementcase("M2", 1, 5)
        Placementcase("L4", 4, 5)
        Placementcase("L2", 7, 5)
        Placementcase("L4", 3, 6)
        Placementcase("L2", 6, 6)
        Placementcase("L4", 2, 7)
        Placementcase("L2", 5, 7)
        Placementcase("L2", 7, 7)
        Placementcase("M4", 1, 8)
        Placementcase("L2", 4, 8)
        CASE_MULT_COURANTE = 0


    End Sub
    ''' <summary>
    ''' This list matches GrilleExcentrique_fausse entry for entry, with the centre cell added
    ''' before it.
    ''' </summary>
    Public Sub GrillePeripherie()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 1, 1)
        Placementcase("M2", 5, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M2", 4, 2)
        Placementcase("L4", 7, 2)
        Placementcase("M2", 3, 3)
        Placementcase("M2", 3, 3)
        Placementcase("L4", 6, 3)
        Placementcase("M2", 2, 4)
        Placementcase("L4", 5, 4)
        Placementcase("L2", 8, 4)
        Placementcase("M2", 1, 5)
        Placementcase("L4", 4, 5)
        Placementcase("L2", 7, 5)
        Placementcase("L4", 3, 6)
        Placementcase("L2", 6, 6)
        Placementcase("L4", 2, 7)
        Placementcase("L2", 5, 7)
        Placementcase("L2", 7, 7)
        Placementcase("M4", 1, 8)
        Placementcase("L2", 4, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' This layout places the fewest special cells of those that also place the centre, apart from
    ''' GrilleSans_Prime.
    ''' </summary>
    Public Sub GrilleParcimonie()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M2", 3, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M4", 1, 8)
        Placementcase("M4", 2, 2)
        Placementcase("M2", 1, 3)
        Placementcase("L2", 6, 4)
        Placementcase("L4", 5, 5)
        Placementcase("L2", 4, 6)
        Placementcase("L2", 7, 7)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' Four "M2" cells are placed at the adjacent coordinates (4,4), (5,4), (4,5) and (5,5), and
    ''' most other entries are "M4".
    ''' </summary>
    Public Sub GrilleMegaprime()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 1, 1)
        Placementcase("L2", 4, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M4", 2, 2)
        Placementcase("M4", 7, 2)
        Placementcase("M4", 3, 3)
        Placementcase("M4", 6, 3)
        Placementcase("M2", 4, 4)
        Placementcase("M2", 5, 4)
        Placementcase("L2", 1, 5)
        Placementcase("M2", 4, 5)
        Placementcase("M2", 5, 5)
        Placementcase("M4", 6, 6)
        Placementcase("M4", 3, 6)
        Placementcase("M4", 2, 7)
        Placementcase("M4", 7, 7)
        Placementcase("M4", 1, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' The same reset is used, followed by "Centrale" and then the special cells in order of their
    ''' second coordinate, from 1 to 8.
    ''' </summary>
    Public Sub GrilleLosange()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("L2", 1, 1)
        Placementcase("M4", 4, 1)
        Placementcase("L2", 8, 1)
        Placementcase("M2", 3, 2)
        Placementcase("L2", 7, 2)
        Placementcase("M2", 2, 3)
        Placementcase("L2", 6, 3)
        Placementcase("M4", 1, 4)
        Placementcase("L4", 8, 4)
        Placementcase("M2", 7, 5)
        Placementcase("L2", 3, 6)
        Placementcase("M2", 6, 6)
        Placementcase("L2", 2, 7)
        Placementcase("M2", 5, 7)
        Placementcase("L2", 1, 8)
        Placementcase("L4", 4, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' The "L4" entries at (3,3), (4,4) and (5,5) lie on one diagonal of the 1 to 8 range.
    ''' </summary>
    Public Sub GrilleEtoile()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 2, 1)
        Placementcase("L2", 8, 1)
        Placementcase("M4", 1, 2)
        Placementcase("L2", 7, 2)
        Placementcase("L4", 3, 3)
        Placementcase("M2", 6, 3)
        Placementcase("L4", 4, 4)
        Placementcase("M2", 8, 4)
        Placementcase("L4", 5, 5)
        Placementcase("M2", 3, 6)
        Placementcase("L2", 7, 6)
        Placementcase("L2", 2, 7)
        Placementcase("L2", 6, 7)
        Placementcase("L2", 1, 8)
        Placementcase("M2", 4, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' As in the other layouts, the centre is placed first, so any later call that uses (8,8) would
    ''' come after it.
    ''' </summary>
    Public Sub GrilleCouronne()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M2", 1, 1)
        Placementcase("M4", 5, 1)
        Placementcase("M2", 2, 2)
        Placementcase("M2", 8, 2)
        Placementcase("M2", 4, 3)
        Placementcase("L4", 7, 3)
        Placementcase("M2", 3, 4)
        Placementcase("L2", 6, 4)
        Placementcase("M4", 1, 5)
        Placementcase("L2", 5, 5)
        Placementcase("L2", 4, 6)
        Placementcase("L4", 3, 7)
        Placementcase("L2", 7, 7)
        Placementcase("M2", 2, 8)
        CASE_MULT_COURANTE = 0

    End Sub
    ''' <summary>
    ''' Kept in the same form as the other layouts, so whichever routine is called decides the
    ''' board. Each one fully resets l and M first, so calling a second layout leaves none of the
    ''' first one's state in those two arrays.
    ''' </summary>
    Public Sub GrillePlateau_par_defaut()
        Dim L1, C1 As Short

        For L1 = 0 To 100
            Image6(L1).Visible = False
        Next L1

        For L1 = 1 To 15
            For C1 = 1 To 15
                Me.l(L1, C1) = "1"
                Me.M(L1, C1) = "1"
            Next C1
        Next L1
        Me.M(8, 8) = "1" 'Pour débuter le jeu à la case centrale
        'case centrale marquée comme "validée"

        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 1, 1)
        Placementcase("L2", 5, 1)
        Placementcase("M4", 8, 1)
        Placementcase("M2", 3, 2)
        Placementcase("L4", 7, 2)
        Placementcase("M2", 2, 3)
        Placementcase("L2", 6, 3)
        Placementcase("M2", 5, 4)
        Placementcase("L2", 1, 5)
        Placementcase("M2", 4, 5)
        Placementcase("L4", 8, 5)
        Placementcase("L2", 3, 6)
        Placementcase("L2", 6, 6)
        Placementcase("L4", 2, 7)
        Placementcase("M4", 1, 8)
        Placementcase("L4", 5, 8)
        CASE_MULT_COURANTE = 0

    End Sub
End Class
