' Handles the main game form's events: the menu commands to open a saved game, pause, set
' preferences and quit; dragging tiles between rack slots, the board and the player frames; the
' countdown in Timer1; and the validate, exchange, pass and tidy buttons. The handlers share
' form-level state with the rest of the class, chiefly MODEJEU, N, PLACE, BCOURANT, CURINDEX,
' XORIGINE/YORIGINE, DRAGENCOURS, BOUTON_VALIDATION and DEBUTCHRONO. A drag starts in
' rack_MouseDown, which records the dragged tile and where it started. A drop on the board, a
' player frame or the form is turned into panel coordinates and passed to deplacement, while a
' drop on a rack tile reorders the rack in place. Timer1 counts down from TEMPS measured against
' DEBUTCHRONO. While a drag or a validation is in progress, it does not end the round.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Net
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Threading
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Loads a saved game. The game is reset with initialisation(False) before OpenFile runs, and
	''' the form is then set up for whichever mode the file set in MODEJEU.
	''' </summary>
	Public Sub ouvrir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ouvrir.Click
        ' Only a CoupN.Tag of exactly "1" lets the load go ahead; any other tag, empty included,
        ' shows the message and returns.
        If CoupN.Tag <> "1" Then
            MyMsgbox("Cette fonction n'est disponible qu'avec la version complète", "désolé")
            Exit Sub
        End If
        ' SPause is called here only when the timer is running and PauseChrono is unchecked; the
        ' matching call near the end runs when PauseChrono is checked.
        If PauseChrono.Checked = False And Timer1.Enabled = True Then
			SPause()
		End If
		' An error before a file is chosen leaves the game as it is; once initialisation has
		' reset the game, a failed load is reported and a new game starts (ControlError).
		On Error GoTo ControlError
		
		' fichier stays empty until the dialog returns a name, and ControlError relies on that to
		' tell a cancelled or early failure from a failed load.
		Dim fichier As String
		Dim I As Short

        ' Saved games are looked for in Torbevel\Parties under the user's local application data
        ' folder.
        CommonDialog1Open.InitialDirectory =
            Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) &
            "\Torbevel\Parties\"
        CommonDialog1Open.Filter = "TirageCommun. (*.tco), Normale (*.nor), Entraîn. (*.ent)|*.tco;*.nor;*.ent|Partie normale (*.nor)|*.nor|Tirage Commun (*.tco)|*.tco|Partie Entraînement (*.ent)|*.ent"
		CommonDialog1Open.FilterIndex = 1
		
		If CommonDialog1Open.ShowDialog() = Windows.Forms.DialogResult.OK Then
			
			fichier = CommonDialog1Open.FileName
            ' OpenFile reports failure through CCANCEL rather than by raising an error, so both
            ' paths have to restart the game with DebutJeu.
            initialisation(False)
            OpenFile(fichier)
			If CCANCEL = True Then
                MyMsgbox("Impossible d'ouvrir la partie " & fichier, "désolé")
                DebutJeu()
                Exit Sub
            End If
            
			' A MODEJEU other than the three listed gets no configuration, but LancerChrono still
			' runs.
			Select Case MODEJEU
				Case "training"
                    ConfigurerJeu()
                    NumCoup.Text = Str(N)
					CoupN.Text = "Coup n°" & Str(N)
                    ' All seven entries of Mask1 and Mask2, indices 0 to 6, are hidden after a
                    ' training or duplicate load.
                    For I = 0 To 6
                        Mask1(I).Visible = False
                        Mask2(I).Visible = False
                    Next I
				Case "duplicate"
                    ConfigurerJeuDupli()
                    NumCoup.Text = Str(N)
					CoupN.Text = "Coup n°" & Str(N)
                    For I = 0 To 6
                        Mask1(I).Visible = False
                        Mask2(I).Visible = False
                    Next I
                ' Libre shows one less than N, unlike the other modes; with N = 5 the label reads
                ' "Coup n° 4".
                Case "libre"
                    ConfigurerJeu()
					ChangerTrait(N)
                    NumCoup.Text = Str(N - 1)
                    CoupN.Text = "Coup n°" & Str(N - 1)
			End Select
			
            Call LancerChrono()
		End If
		
		If PauseChrono.Checked = True Then
			SPause()
		End If
		
		Exit Sub
		
ControlError: 
        If fichier <> "" Then
            MyMsgbox("Impossible d'ouvrir la partie " & fichier, "désolé")
            DebutJeu()
        End If
	End Sub
	
	
	Public Sub PauseChrono_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PauseChrono.Click
		SPause()
	End Sub
	
	Public Sub preferences_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles preferences.Click
		Options1.TabControl1.SelectTab(0)
		Options1.ShowDialog()
	End Sub
	
    Public Sub quitter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles quitter.Click
        If MsgBox("Voulez-vous vraiment quitter ?", vbQuestion + vbYesNo, "Torbevel+") = vbNo Then
            Exit Sub
        End If
        ' The window state is saved under Autostat/Layout/WST only when the form is not minimized,
        ' so a later start never restores a minimized layout.
        If Not WindowState = FormWindowState.Minimized Then SaveSetting("Autostat", "Layout", "WST", WindowState)
        End
    End Sub
	
    Private Sub Rack_DragDrop(ByRef Index As Short, ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)

    End Sub


    ''' <summary>
    ''' Handles a drop onto a rack tile. The tile under the drop is Index, and K is the dragged tile
    ''' set by rack_MouseDown. A drop left of the grid either reorders the rack or returns a board
    ''' tile to the first free slot; a drop elsewhere only clears DRAGENCOURS.
    ''' </summary>
    Private Sub Rack_DragDrop1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Rack.DragDrop
        Dim I, j, i1, j1, K, i2, i3, caseRemplie, emplacement, jeton As Short
        Dim Index As Short
        Dim jetonDeCase(7) As Short
        Dim caseCible, caseOrigine As Short
        Dim i5, j5 As Short

        Index = Rack.GetIndex(DirectCast(sender, PictureBox))
        K = CURINDEX

        ' The drop point is in screen coordinates; subtracting the form's and Panel1's positions
        ' brings it into the same space as XMINGRILLE and YMINGRILLE.
        I = e.X - Left - Panel1.Left
        j = e.Y - Top - Panel1.Top

        ' Column 1 is the first board column, so i1 of 0 or less means the drop landed left of the
        ' grid, where the rack is; j1 plays no part in the decision.
        i1 = Int((I - (XMINGRILLE + 4)) / LARGEURJETON) + 1
        j1 = Int((j - (YMINGRILLE + 30)) / LARGEURJETON) + 1
        If Not (i1 > 0) Then

            ' Rack slots are LARGEURJETON - 1 pixels apart and CShort rounds to the nearest slot:
            ' if LARGEURJETON were 40, a Left of GAUCHEDURACK + 78 gives slot 2.
            caseOrigine = CShort((XORIGINE - GAUCHEDURACK) / (LARGEURJETON - 1))
            caseCible = CShort((Rack(Index).Left - GAUCHEDURACK) / (LARGEURJETON - 1))

            ' A caseOrigine below 7 means the drag began in a rack slot. Larger values are handled
            ' by the Else branch, which treats the tile as one coming back from the board.
            If caseOrigine < 7 Then
                If caseOrigine <> caseCible Then
                    ' The slot-to-tile map is built from positions before K is moved onto the
                    ' target's Left; after that move two tiles share the target slot and the map
                    ' could no longer tell them apart.
                    For jeton = 0 To 101
                        If TESTJETONSURRACK(jeton, HAUTDURACK) Then
                            j5 = CShort((Rack(jeton).Left - GAUCHEDURACK) / (LARGEURJETON - 1))
                            jetonDeCase(j5) = jeton
                        End If
                    Next

                    'init place
                    PLACE(caseOrigine, NUMRACK) = 0

                    'real dep
                    Rack(K).Left = Rack(Index).Left
                    Rack(K).Refresh()

                    ' Moving right, tiles between the two slots shift left one slot until the
                    ' first free one is filled. With origin 1, target 4 and slots 2 and 3 full,
                    ' the tile in 3 goes to 2, the tile in 2 goes to 1 and marks it, the target
                    ' tile goes to 3, and K takes 4.
                    If (caseOrigine < caseCible) Then
                        caseRemplie = 0
                        For emplacement = caseCible - 1 To caseOrigine + 1 Step -1
                            ' caseRemplie stops the shift once a free slot has been filled, so only one
                            ' contiguous run moves.
                            If caseRemplie = 1 Then Exit For
                            If (PLACE(emplacement, NUMRACK) = 1) Then
                                If (PLACE(emplacement - 1, NUMRACK) = 0) Then
                                    PLACE(emplacement - 1, NUMRACK) = 1
                                    caseRemplie = 1
                                End If
                                Rack(jetonDeCase(emplacement)).Left -= LARGEURJETON - 1

                                Rack(jetonDeCase(emplacement)).Refresh()
                                JouerSons("deplacement")
                            Else
                                Exit For
                            End If
                        Next
                        Rack(Index).Left -= LARGEURJETON - 1
                        JouerSons("deplacement")

                        PLACE(caseCible - 1, NUMRACK) = 1
                    Else
                        caseRemplie = 0
                        ' Mirror of the rightward case: tiles from caseCible + 1 onward shift
                        ' right into the gap left at the origin, and the target tile moves to
                        ' caseCible + 1.
                        For emplacement = caseCible + 1 To caseOrigine - 1
                            If caseRemplie = 1 Then Exit For
                            If (PLACE(emplacement, NUMRACK) = 1) Then
                                If (PLACE(emplacement + 1, NUMRACK) = 0) Then
                                    PLACE(emplacement + 1, NUMRACK) = 1
                                    caseRemplie = 1
                                End If
                                Rack(jetonDeCase(emplacement)).Left += LARGEURJETON - 1
                            Else
                                Exit For
                            End If
                        Next

                        Rack(Index).Left += LARGEURJETON - 1
                        JouerSons("deplacement")
                        PLACE(caseCible + 1, NUMRACK) = 1

                    End If
                    Rack(Index).Top = HAUTDURACK
                    Rack(Index).Refresh()
                End If

            Else
                ' A board tile goes to the lowest free slot of the active rack, and the board
                ' square it left, found from XORIGINE/YORIGINE, is cleared in BCOURANT when it
                ' lies within 1 to 15 on both axes.
                For emplacement = 0 To 6
                    If PLACE(emplacement, NUMRACK) = 0 Then
                        Rack(K).Left = GAUCHEDURACK + emplacement * (LARGEURJETON - 1)
                        Rack(K).Top = HAUTDURACK
                        Rack(K).Refresh()
                        JouerSons("deplacement")
                        i5 = (Rack(K).Left - GAUCHEDURACK) / (LARGEURJETON - 1)
                        PLACE(i5, NUMRACK) = 1
                        i2 = Int((XORIGINE - XMINGRILLE) / LARGEURJETON) + 1
                        i3 = Int((YORIGINE - YMINGRILLE) / HAUTEURJETON) + 1
                        If i2 > 0 And i2 < 16 And i3 > 0 And i3 < 16 Then
                            BCOURANT(i2, i3) = ""
                        End If
                        Exit For
                    End If
                Next

            End If
        End If

        ' DRAGENCOURS is cleared on every path through this handler, which lets Timer1_Tick end
        ' the round on its next tick if time has run out.
        DRAGENCOURS = False
    End Sub


    ''' <summary>
    ''' While DRAGENCOURS is true, Timer1_Tick leaves the round running even at zero.
    ''' </summary>
    Private Sub Rack_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Rack.DragEnter
        DRAGENCOURS = True
        e.Effect = DragDropEffects.All
    End Sub

    ''' <summary>
    ''' The Static cursor survives between calls, so the file is read only on the first drag that
    ''' finds it.
    ''' </summary>
    Private Sub Rack_GiveFeedback(ByVal sender As System.Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles Rack.GiveFeedback
        Static c As Cursor

        ' The custom drag cursor is used only if DRAGMOVE.CUR is in the program folder. Otherwise
        ' the default cursors stay. It is loaded once and kept for every later drag.
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath() & "\DRAGMOVE.CUR") Then
            If c Is Nothing Then c = New Cursor(My.Application.Info.DirectoryPath() & "\DRAGMOVE.CUR")
            e.UseDefaultCursors = False
            Cursor.Current = c
        End If

    End Sub


    ''' <summary>
    ''' Starts a tile drag. The tile index, the press offset within the tile and its starting
    ''' Left/Top are stored for the drop handlers.
    ''' </summary>
    Private Sub rack_MouseDown(ByVal eventSender As Object, ByVal eventArgs As MouseEventArgs) Handles Rack.MouseDown
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        Dim Index As Short = Rack.GetIndex(DirectCast(eventSender, PictureBox))
        Dim I As Short


        If PauseChrono.Checked = True Then
            SPause()
        End If

        CURINDEX = Index
        CURX = CShort(X)
        CURY = CShort(Y)
        XORIGINE = Rack(Index).Left
        YORIGINE = Rack(Index).Top

        ' In libre mode, the rack the pressed tile sits on (HDR1 or HDR2) becomes the current
        ' player's rack for this drag.
        If MODEJEU = "libre" Then
            If TESTJETONSURRACK(Index, HDR1) Then
                JOUEURCOURANT = JOUEUR1
                TOURSJOUEUR = 1
                NUMRACK = 1
            End If

            If TESTJETONSURRACK(Index, HDR2) Then
                JOUEURCOURANT = JOUEUR2
                TOURSJOUEUR = 2
                NUMRACK = 2
            End If
        End If

        ' Drop targets are enabled only when a drag starts; Rack and Image6 are enabled for
        ' indices 0 to 100.
        Image2.AllowDrop = True
        AllowDrop = True
        For I = 0 To 100
            Rack(I).AllowDrop = True
            Image6(I).AllowDrop = True
        Next I
        CadreJoueur1.AllowDrop = True
        CadreJoueur2.AllowDrop = True
        Image4.AllowDrop = True
        Image5.AllowDrop = True
        ' DoDragDrop does not return until the drop or cancel, so the drop handlers run before
        ' this method ends.
        Rack(Index).DoDragDrop(Rack(Index).Image, DragDropEffects.Move)

    End Sub


    ''' <summary>
    ''' Like the other board and frame drop handlers below, this converts the drop point to panel
    ''' coordinates and leaves placement to deplacement.
    ''' </summary>
    Private Sub Image6_DragDrop1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image6.DragDrop
        Dim I As Short
        Dim X, Y As Short

        I = Image6.GetIndex(DirectCast(sender, PictureBox))

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top

        deplacement(X, Y)

    End Sub

    ''' <summary>
    ''' Collects the letter (Tag) of every tile on the rack plus every tile standing on a board
    ''' square whose BCOURANT entry is not empty, then passes them to Form6 and calls its scrabble
    ''' routine.
    ''' </summary>
    Public Sub scrabbles_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles scrabbles.Click
        Dim jetons As String
        Dim j As Short
        Dim i, k As Short

        jetons = ""

        Form6.Show()
        Form6.Activate()

        For j = 0 To NBJETONTOTAL - 1
            If TESTJETONSURRACK(j, HAUTDURACK) Then
                jetons = jetons & Rack(j).Tag
            End If

            ' A tile's board square is derived from its position; only squares 1 to 15 on both
            ' axes are on the board, and tiles elsewhere give indices outside that range.
            i = Int((Rack(j).Left - XMINGRILLE) / LARGEURJETON) + 1
            k = Int((Rack(j).Top - YMINGRILLE) / HAUTEURJETON) + 1

            If i > 0 And i < 16 And k > 0 And k < 16 Then
                If BCOURANT(i, k) <> "" Then
                    jetons = jetons & Rack(j).Tag
                End If
            End If
        Next j
        Form6.TextBox1.Text = jetons
        ' Str puts a leading space before positive numbers, so seven letters give the title " 7 et
        ' 8 lettres".
        Form6.Text = Str(Len(jetons)) & " et " & Str(Len(jetons) + 1) & " lettres"

        Form6.scrabble()

    End Sub

    ''' <summary>
    ''' Runs once per timer tick while the chrono is enabled. Any failing step is skipped because of
    ''' On Error Resume Next.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        On Error Resume Next


        ' Button1_Click sets BOUTON_VALIDATION during duplicate and libre validation, so the
        ' countdown neither changes nor expires then.
        If BOUTON_VALIDATION = True Then Exit Sub

        ' Remaining time counts whole seconds and never goes below zero: with TEMPS 180,
        ' DEBUTCHRONO 1000.0 and Timer 1045.7, it shows "135 s".
        chrono.Text = CStr(max(0, TEMPS - Int(VB.DateAndTime.Timer - DEBUTCHRONO))) & " s"

        TRestantText.Text = "Chrono : " & chrono.Text

        If PauseChrono.Checked Then
            PauseChrono.Checked = False
        End If

        ' With 6 seconds or less left, a search still running in G is told to abort and Timer1
        ' stops, so the expiry branch below waits until the timer is enabled again.
        If Val(chrono.Text) <= 6 Then
            If G IsNot Nothing Then
                If G.IsSearching Then
                    Button1.Enabled = False
                    Timer1.Enabled = False
                    G.Abort = True
                End If
            End If
        End If

        ' Expiry is deferred while a tile is being dragged; the first tick after the drop ends the
        ' round.
        If Val(chrono.Text) <= 0 And DRAGENCOURS = False Then
            Timer1.Enabled = False
            chrono.Text = "0 s"
            TRestantText.Text = "Chrono : " & chrono.Text
            JouerSons("finChrono")
            MyMsgbox("Le temps de réflexion est écoulé", "Torbevel+")


            partie.HideDropDown()
            chrono.Text = CStr(TEMPS) & " s"
            TRestantText.Text = "Chrono : " & chrono.Text

            ' Training returns the tiles to the rack and starts a new countdown; duplicate and
            ' libre both go through passer.
            Select Case MODEJEU

                Case "training"
                    RangerSurRack()
                    Call LancerChrono()
                Case "duplicate"
                    passer()
                Case "libre"
                    passer()    'joueur libre>>>>>>>>>
            End Select
            chrono.Text = CStr(TEMPS) & " s"
            TRestantText.Text = "Chrono : " & chrono.Text


        End If

    End Sub

    Public Sub verif_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles verif.Click
        Form5.Show()
        Form5.Activate()
    End Sub

    ''' <summary>
    ''' A fresh Form3 is created here, unlike the shared instance used in FormA_Shown and
    ''' Button1_Click.
    ''' </summary>
    Public Sub versioncomplete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles versioncomplete.Click
        Dim Form3 As New Form3
        Form3.STATLICENCE = STATUTLICENCE
        Form3.ShowDialog(Me)
    End Sub

    Private Sub FormA_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated

    End Sub

    Private Sub Image1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image1.DragDrop

    End Sub


    Private Sub Image2_DragDrop1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image2.DragDrop

        Dim X, Y As Short

        X = e.X - Panel1.Left - Me.Left
        Y = e.Y - Panel1.Top - Me.Top
        deplacement(X, Y)

    End Sub

    Private Sub Image2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image2.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    'MISE EN PLACE D'UN DEPLACEMENT PAR SOURIS

    Private Sub FormA_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Dim X, Y As Short

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top

        deplacement(X, Y)
    End Sub


    Private Sub FormA_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        e.Effect = DragDropEffects.All
    End Sub


    Private Sub caseRose9_DragDrop1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Dim X, Y As Short

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top

        deplacement(X, Y)

    End Sub

    Private Sub caseRose9_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub FormA_CausesValidationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CausesValidationChanged

    End Sub

    ''' <summary>
    ''' DEBUT makes this run only on the first Shown event. With STATUTLICENCE 1, the WTH setting
    ''' picks the options tab: a WTH of 11168 gives 11168 / 5584 + 2 = 4, a multiple of 4, so tab 3
    ''' opens.
    ''' </summary>
    Private Sub FormA_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If DEBUT = 1 Then
            Exit Sub
        End If
        DEBUT = 1
        Dim nbre2 As Double

        If STATUTLICENCE = 1 Then
            nbre2 = (Val(GetSetting("Autostat", "Layout", "WTH", "0")) / 5584) + 2

            If Int(nbre2 / 4) = (nbre2 / 4) Then 'EXCLUSION DE 25%
                Options1.TabControl1.SelectTab(3)

            End If
        End If
        Options1.ShowDialog()

        ' deployer runs only if STATUTLICENCE is still 2 after the Form3 dialog closes.
        If STATUTLICENCE = 2 Then
            Form3.STATLICENCE = STATUTLICENCE
            Form3.ShowDialog(Me)
            If STATUTLICENCE = 2 Then
                deployer()
            End If
        End If
    End Sub


    Private Sub caseRose9_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub _Image6_100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Image6_100.Click

    End Sub

    Private Sub _Image6_0_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles _Image6_0.DragDrop

    End Sub

    Private Sub Image6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image6.DragDrop

    End Sub

    Private Sub _Image1_26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Image1_26.Click

    End Sub

    Private Sub _Rack_102_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Rack_102.Click

    End Sub

    Private Sub Image6_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image6.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub _Image6_0_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CadreJoueur1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CadreJoueur1.Click

    End Sub

    Private Sub Image5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Image5.Click

    End Sub

    Private Sub CadreJoueur1_DragDrop1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CadreJoueur1.DragDrop

        Dim X, Y As Short

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top
        deplacement(X, Y)

    End Sub

    Private Sub Image4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Image4.Click

    End Sub

    Private Sub Image4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image4.DragDrop

        Dim X, Y As Short

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top
        deplacement(X, Y)
    End Sub

    Private Sub Image5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image5.DragDrop

        Dim X, Y As Short

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top
        deplacement(X, Y)
    End Sub

    Private Sub Image4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image4.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub Image5_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Image5.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub CadreJoueur1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CadreJoueur1.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub CadreJoueur2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CadreJoueur2.DragDrop
        Dim X, Y As Short

        X = e.X - Me.Left - Panel1.Left
        Y = e.Y - Me.Top - Panel1.Top
        deplacement(X, Y)
    End Sub

    Private Sub CadreJoueur2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CadreJoueur2.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub Rack_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rack.MouseEnter

    End Sub

    Private Sub Image2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Image2.Click

    End Sub


    Private Sub _Rack_6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Rack_6.Click

    End Sub

    Private Sub SSCommand1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Validates the current move, after the licence checks below, by dispatching on MODEJEU.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim ps As String
        Dim incr, req, tit As String
        Dim rep As String

        If PauseChrono.Checked = True Then SPause()
        ' STATUTLICENCE 2 never reaches the game: Form3 is shown and the handler returns.
        If STATUTLICENCE = 2 Then
            Form3.STATLICENCE = STATUTLICENCE
            Form3.ShowDialog(Me)
            Exit Sub
        End If
        ' From move 4 on, under STATUTLICENCE 3 without VCOMP, the check runs until CONTROLE_PLANE
        ' is set. It is set only when the check passes, so a passed check is not repeated for the
        ' rest of the run.
        If STATUTLICENCE = 3 And VCOMP = False Then
            ps = GetSetting(Lenght("r]PSqpM5"), Lenght("Nc[Rmtj"), Lenght("Dc[Wkfj_Q"), "")
            If N >= 4 Then
                If Not CONTROLE_PLANE Then
                    ' OrElse means Unwant, with its network request, is called only when the
                    ' stored setting is not "Y".
                    If ps = "Y" OrElse Unwant() Then
                        Text = Lenght("rgV[m+  S\l`Wmk ZiZ^jèq\ h\\ pédcé_")
                        STATUTLICENCE = 2
                        Form3.STATLICENCE = STATUTLICENCE
                        remain1.Enabled = True
                        deployer()
                        incr = Lenght("Gib` alenV\sbi à oaWjfj__ Qc ifaVQgbc, p\cq a\pRh _`__aSp iX fVQckZ_.")
                        incr = incr & vbCrLf & vbCrLf & Lenght("C'[PV_q [_ YO jfZ_[Qc, à 14,90 bll\a qblfR[ckk, p\cq m\lZSr : ")
                        incr = incr & vbCrLf & vbCrLf & Lenght("-[_ QWqmfmR` bb c[ cSpp`i[ QmjgfèaS q^em YWkfk[aWmk [_ Qcpéb,")
                        incr = incr & vbCrLf & Lenght("-[_ Oé\édfZcR` br jo]^mok nRQfk`kbS n^i _ZOgi,")
                        incr = incr & vbCrLf & Lenght("-['ên_S ck ièaYS, bb i_`^c`k__ Zcp [l\Wrp ['[bbcri.")
                        req = Lenght("MibZcw-miba _`__aSp iX pR`qffh P]kmcènR [_fenR\_kk ?")
                        tit = Lenght("M__agle ]\[nièk_ []l belRUgpkléR")
                        rep = MsgBox(incr & vbCrLf & vbCrLf & req, MsgBoxStyle.YesNo, tit)
                        ' MsgBox returns 6 for Yes, so only that answer opens Form3.
                        If rep = 6 Then
                            Form3.ShowDialog()
                        End If
                        Exit Sub
                    Else
                        CONTROLE_PLANE = True
                    End If
                End If
            End If
        End If
        ' Training validates without setting BOUTON_VALIDATION, so Timer1_Tick can still expire
        ' during MEntrainement.
        Select Case MODEJEU
            Case "training"
                MEntrainement()
            Case "duplicate"
                BOUTON_VALIDATION = True
                MDuplicate()
            Case "libre"
                BOUTON_VALIDATION = True
                ' The computer's turn runs with every button and menu disabled, then re-enables
                ' them, checks FIN_PARTIE and returns early after clearing BOUTON_VALIDATION
                ' itself.
                If JEUCONTREORDI Then
                    If JOUEURCOURANT = "Ordi" Then

                        Button1.Enabled = False
                        Button2.Enabled = False
                        Button3.Enabled = False
                        Button4.Enabled = False
                        Button5.Enabled = False
                        partie.Enabled = False
                        options.Enabled = False

                        JeuOrdi_Libre()
                        BOUTON_VALIDATION = False

                        Button2.Enabled = True
                        Button3.Enabled = True
                        Button4.Enabled = True
                        Button5.Enabled = True
                        Button1.Enabled = True
                        partie.Enabled = True
                        options.Enabled = True

                        Button1.Select()

                        If FIN_PARTIE Then FinPartie()

                        Exit Sub
                    End If
                End If
                MLibre()
        End Select

        BOUTON_VALIDATION = False


    End Sub

    ''' <summary>
    ''' Returns True when a downloaded text lists this machine's reference or its bracketed key, or
    ''' when screat reports True. Any failure of the download is swallowed, leaving screat as the
    ''' only test.
    ''' </summary>
    Private Function Unwant() As Boolean
        Dim rep As Boolean = False
        Dim Value1 As Double = GetSetting("Autostat", "Layout", "FNT", "0")
        ' The key derives from the FNT setting via its cosine. Option Strict Off lets the Double
        ' result be stored as its text form.
        Dim key As String = Math.Abs(Int(Math.Cos(Value1) * 100000000)) + 6016719478.0#
        Try
            Dim ref = Environment.MachineName & "-" & Environment.UserName
            ref = ref & "-" & key
            ' Any reference containing "Pilote_Demo" is reduced to exactly that text before
            ' matching.
            If ref.Contains("Pilote_Demo") Then
                ref = "Pilote_Demo"
            End If
            Dim Wc As New WebClient
            Dim s As String = Lenght("_na^://utn.m\Tr-`i_Nbgle.`_/Z_kZ/[ZWkl/XgV[m.qon")
            Dim res As String = Wc.DownloadString(s)
            If res <> "" Then
                ' Either match form is enough; on a match pmtrdc is called and the function
                ' returns without consulting screat.
                If (res.Contains(ref)) Or res.Contains("[" & key & "]") Then
                    rep = True
                    pmtrdc(Lenght("P"))
                    Return rep
                End If
            End If
        Catch ex As Exception

        End Try
        If screat() = True Then
            rep = True
        End If
        Return rep
    End Function

    Private Sub SSCommand6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Exchanges letters. The timer is stopped while ChangerLettre runs, and DEBUTCHRONO is
    ''' adjusted afterwards according to the outcome.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim debutEchange As Single
        If PauseChrono.Checked = True Then
            SPause()
        End If
        debutEchange = VB.DateAndTime.Timer
        Timer1.Enabled = False
        JouerSons("Passer")
        ' A successful exchange ("OK") starts a fresh countdown and, in libre, hands the turn on
        ' through ChangerTrait.
        If ChangerLettre(False) = "OK" Then
            Call LancerChrono()
            If MODEJEU = "libre" Then
                ChangerTrait(N)
            End If
        Else
            ' On any other result, DEBUTCHRONO moves forward by the time spent in the exchange, so
            ' the remaining time is unchanged: a 12-second exchange from 1000 makes it 1012.
            DEBUTCHRONO = DEBUTCHRONO + (VB.DateAndTime.Timer - debutEchange)
        End If

        ' The timer resumes only when CHRONOACTIF is set, whichever branch ran above.
        If CHRONOACTIF Then Timer1.Enabled = True
    End Sub

    Private Sub SSCommand3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If PauseChrono.Checked = True Then
            SPause()
        End If

        passer()
    End Sub

    ''' <summary>
    ''' Returns the tiles to the rack via RangerSurRack after the sound, with the chrono unpaused
    ''' first if PauseChrono was checked.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If PauseChrono.Checked = True Then
            SPause()
        End If
        JouerSons("Passer")

        RangerSurRack()
    End Sub
End Class
