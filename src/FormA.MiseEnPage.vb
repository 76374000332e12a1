' Lays out the main game form and runs a few of its top-level actions. One of the two resolution
' routines sizes the tile boxes and places the sixteen vertical and sixteen horizontal grid lines
' and the 30 grid headings. It also fills the geometry fields shared across the class: X1MIN,
' Y1MIN, LARGEURJETON, HAUTEURJETON, UNITE_H, UNITE_V, the XMINGRILLE to YMAXGRILLE bounds,
' GAUCHEDURACK and LIMITERACK. col2 applies the colour scheme, Init_dico creates the two
' dictionary objects, and Jouer_Click dispatches on MODEJEU. Nouvelle_partie stops any running
' search, parks the rack boxes and restarts the game, while closing the form asks for confirmation
' and stores the window state with SaveSetting.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility


Partial Friend Class FormA
    Inherits System.Windows.Forms.Form
#Enable Warning BC42105, BC42106 ' Les fonctions ne renvoient pas toutes un chemin de code
    '--------------------------
    Public Sub InitResol_1440_par_900()
        '-----------------------
        Dim w, h As Single
        ' Sizes the tile boxes to a fixed 51 pixels. It then multiplies the panel controls' Left
        ' and Width by w, and their Top by h plus a fixed offset. Every scaling is relative to the
        ' current value, so a second call scales again: a Left of 100 becomes about 141 after one
        ' call and about 198 after two.
        Dim i As Integer

        ' w scales horizontal positions and widths, and also the heights of Image4 and Image5; h
        ' scales only vertical positions and button heights.
        w = 1.40625
        h = 1.149339

        'REDUCTION DES JETONS AUX BONNES DIMENSIONS
        For i = 0 To 26
            ' ImageGLOBAL is walked over indexes 0 to 26; StretchImage makes each tile picture
            ' fill the 51 by 51 box whatever its source size.
            ImageGLOBAL(i).Size = New System.Drawing.Size(51, 51)
            ImageGLOBAL(i).SizeMode = PictureBoxSizeMode.StretchImage

            ImageGLOBAL(i).BackColor = Color.White
        Next i


        ' Image6 and Rack are both walked over indexes 0 to 100, so each array must hold at least
        ' 101 boxes or the loop throws.
        For i = 0 To 100
            Image6(i).Size = New System.Drawing.Size(51, 51)
            Image6(i).SizeMode = PictureBoxSizeMode.StretchImage

            Image6(i).BackColor = Color.White
        Next i

        For i = 0 To 100
            Rack(i).SizeMode = PictureBoxSizeMode.StretchImage
            Rack(i).Size = New System.Drawing.Size(51, 51)
            Rack(i).BackColor = Color.White
        Next i

        ' Mask1 and Mask2 get the same 51-pixel size, seven boxes each, the same count as the
        ' tiles across the rack computed further down.
        For i = 0 To 6
            Mask1(i).Size = New System.Drawing.Size(51, 51)
            Mask1(i).SizeMode = PictureBoxSizeMode.StretchImage
            Mask2(i).Size = New System.Drawing.Size(51, 51)
            Mask2(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i


        'PANEL 1  BOUTON NOUVELLE PARTIE
        PictureBox1.Left = PictureBox1.Left * w
        Torbevel1.Left = Torbevel1.Left * w
        Torbevel2.Left = Torbevel2.Left * w
        Torbevel3.Left = Torbevel3.Left * w
        Torbevel4.Left = Torbevel4.Left * w
        Torbevel5.Left = Torbevel5.Left * w

        'FRAME DDE SCORE DES JOUEURS
        CadreJoueur1.Left = CadreJoueur1.Left * w
        CadreJoueur2.Left = CadreJoueur2.Left * w
        TRestantText.Left = TRestantText.Left * w
        CoupN.Left = CoupN.Left * w
        _Njoueur_1.Left = _Njoueur_1.Left * w
        Label10.Left = Label10.Left * w
        _Label1_1.Left = _Label1_1.Left * w
        _Njoueur_2.Left = _Njoueur_2.Left * w
        Label11.Left = Label11.Left * w
        _Label1_2.Left = _Label1_2.Left * w
        Image4.Left = Image4.Left * w
        Image5.Left = Image5.Left * w

        'PANEL 2 INFOS
        Button1.Left = Button1.Left * w
        Button2.Left = Button2.Left * w
        Button3.Left = Button3.Left * w
        Button4.Left = Button4.Left * w
        Button5.Left = Button5.Left * w
        Label2.Left = Label2.Left * w
        PictureSite.Left = PictureSite.Left * w
        Label9.Left = Label9.Left * w
        Label12.Left = Label12.Left * w
        Label_Torbevel.Left = Label_Torbevel.Left * w


        'FRAME DDE SCORE DES JOUEURS
        CadreJoueur1.Width = CadreJoueur1.Width * w
        CadreJoueur2.Width = CadreJoueur2.Width * w
        CoupN.Width = CoupN.Width * w
        TRestantText.Width = TRestantText.Width * w
        _Njoueur_1.Width = _Njoueur_1.Width * w
        Label10.Width = Label10.Width * w
        _Label1_1.Width = _Label1_1.Width * w
        _Njoueur_2.Width = _Njoueur_2.Width * w
        Label11.Width = Label11.Width * w
        _Label1_2.Width = _Label1_2.Width * w
        Image4.Width = Image4.Width * w
        Image5.Width = Image5.Width * w

        'PANEL 2 INFOS
        Button1.Width = Button1.Width * w
        Button2.Width = Button2.Width * w
        Button3.Width = Button3.Width * w
        Button4.Width = Button4.Width * w
        Button5.Width = Button5.Width * w
        Label2.Width = Label2.Width * w
        PictureSite.Width = PictureSite.Width * w
        Label9.Width = Label9.Width * w
        Label12.Width = Label12.Width * w
        Label_Torbevel.Width = Label_Torbevel.Width * w

        'grille
        Image2.Left = Image2.Left * w
        ' Normal size mode in a fixed 765 by 765 box shows the grid image unscaled; 765 equals 15
        ' cells of 51 pixels.
        Image2.SizeMode = PictureBoxSizeMode.Normal
        Image2.Size = New System.Drawing.Size(765, 765)

        ' X1MIN and Y1MIN are the top-left corner of the board image and anchor every grid line
        ' and heading placed below, so Image2 must be moved before they are read.
        X1MIN = Image2.Left
        Y1MIN = Image2.Top

        ' Cell size comes from _Rack_0 as it stands at this point; with a 51-pixel tile,
        ' LARGEURJETON is 51 and UNITE_H is 51 / 43, about 1.19.
        LARGEURJETON = _Rack_0.Width
        HAUTEURJETON = _Rack_0.Height

        UNITE_H = LARGEURJETON / 43
        UNITE_V = HAUTEURJETON / 43

        LineV1.Height = HAUTEURJETON * 15 + 2
        LineV2.Height = HAUTEURJETON * 15
        LineV3.Height = HAUTEURJETON * 15
        LineV4.Height = HAUTEURJETON * 15
        LineV5.Height = HAUTEURJETON * 15
        LineV6.Height = HAUTEURJETON * 15
        LineV7.Height = HAUTEURJETON * 15
        LineV8.Height = HAUTEURJETON * 15
        LineV9.Height = HAUTEURJETON * 15
        LineV10.Height = HAUTEURJETON * 15
        LineV11.Height = HAUTEURJETON * 15
        LineV12.Height = HAUTEURJETON * 15
        LineV13.Height = HAUTEURJETON * 15
        LineV14.Height = HAUTEURJETON * 15
        LineV15.Height = HAUTEURJETON * 15
        LineV16.Height = HAUTEURJETON * 15 + 2

        ' Line k sits k cells right of X1MIN plus 1 pixel. For 51-pixel cells LineV2 is at X1MIN +
        ' 52 and LineV16 at X1MIN + 766; the two outer lines are moved again further down.
        LineV1.Left = X1MIN + 0 * LARGEURJETON + 1
        LineV2.Left = X1MIN + 1 * LARGEURJETON + 1
        LineV3.Left = X1MIN + 2 * LARGEURJETON + 1
        LineV4.Left = X1MIN + 3 * LARGEURJETON + 1
        LineV5.Left = X1MIN + 4 * LARGEURJETON + 1
        LineV6.Left = X1MIN + 5 * LARGEURJETON + 1
        LineV7.Left = X1MIN + 6 * LARGEURJETON + 1
        LineV8.Left = X1MIN + 7 * LARGEURJETON + 1
        LineV9.Left = X1MIN + 8 * LARGEURJETON + 1
        LineV10.Left = X1MIN + 9 * LARGEURJETON + 1
        LineV11.Left = X1MIN + 10 * LARGEURJETON + 1
        LineV12.Left = X1MIN + 11 * LARGEURJETON + 1
        LineV13.Left = X1MIN + 12 * LARGEURJETON + 1
        LineV14.Left = X1MIN + 13 * LARGEURJETON + 1
        LineV15.Left = X1MIN + 14 * LARGEURJETON + 1
        LineV16.Left = X1MIN + 15 * LARGEURJETON + 1

        LineV1.Top = Y1MIN
        LineV2.Top = Y1MIN
        LineV3.Top = Y1MIN
        LineV4.Top = Y1MIN
        LineV5.Top = Y1MIN
        LineV6.Top = Y1MIN
        LineV7.Top = Y1MIN
        LineV8.Top = Y1MIN
        LineV9.Top = Y1MIN
        LineV10.Top = Y1MIN
        LineV11.Top = Y1MIN
        LineV12.Top = Y1MIN
        LineV13.Top = Y1MIN
        LineV14.Top = Y1MIN
        LineV15.Top = Y1MIN
        LineV16.Top = Y1MIN


        ' The horizontal lines mirror the vertical ones: fifteen cells long, one per row boundary,
        ' with the top and bottom lines shifted 2 pixels right.
        LineO1.Width = LARGEURJETON * 15
        LineO2.Width = LARGEURJETON * 15
        LineO3.Width = LARGEURJETON * 15
        LineO4.Width = LARGEURJETON * 15
        LineO5.Width = LARGEURJETON * 15
        LineO6.Width = LARGEURJETON * 15
        LineO7.Width = LARGEURJETON * 15
        LineO8.Width = LARGEURJETON * 15
        LineO9.Width = LARGEURJETON * 15
        LineO10.Width = LARGEURJETON * 15
        LineO11.Width = LARGEURJETON * 15
        LineO12.Width = LARGEURJETON * 15
        LineO13.Width = LARGEURJETON * 15
        LineO14.Width = LARGEURJETON * 15
        LineO15.Width = LARGEURJETON * 15
        LineO16.Width = LARGEURJETON * 15

        LineO1.Left = X1MIN + 2
        LineO2.Left = X1MIN
        LineO3.Left = X1MIN
        LineO4.Left = X1MIN
        LineO5.Left = X1MIN
        LineO6.Left = X1MIN
        LineO7.Left = X1MIN
        LineO8.Left = X1MIN
        LineO9.Left = X1MIN
        LineO10.Left = X1MIN
        LineO11.Left = X1MIN
        LineO12.Left = X1MIN
        LineO13.Left = X1MIN
        LineO14.Left = X1MIN
        LineO15.Left = X1MIN
        LineO16.Left = X1MIN + 2

        LineO1.Top = Y1MIN + 0 * HAUTEURJETON
        LineO2.Top = Y1MIN + 1 * HAUTEURJETON
        LineO3.Top = Y1MIN + 2 * HAUTEURJETON
        LineO4.Top = Y1MIN + 3 * HAUTEURJETON
        LineO5.Top = Y1MIN + 4 * HAUTEURJETON
        LineO6.Top = Y1MIN + 5 * HAUTEURJETON
        LineO7.Top = Y1MIN + 6 * HAUTEURJETON
        LineO8.Top = Y1MIN + 7 * HAUTEURJETON
        LineO9.Top = Y1MIN + 8 * HAUTEURJETON
        LineO10.Top = Y1MIN + 9 * HAUTEURJETON
        LineO11.Top = Y1MIN + 10 * HAUTEURJETON
        LineO12.Top = Y1MIN + 11 * HAUTEURJETON
        LineO13.Top = Y1MIN + 12 * HAUTEURJETON
        LineO14.Top = Y1MIN + 13 * HAUTEURJETON
        LineO15.Top = Y1MIN + 14 * HAUTEURJETON
        LineO16.Top = Y1MIN + 15 * HAUTEURJETON

        'LIGNE EXT GAUCHE
        LineV1.Left = X1MIN

        'LIGNE EXT DROITE
        LineV16.Left = X1MIN + 15 * LARGEURJETON + 1 - 1

        ' The inner playing area is taken from the final line positions, so the two outer-line
        ' overrides above must run first; with 51-pixel cells XMAXGRILLE - XMINGRILLE is 765 - 2 =
        ' 763.
        XMINGRILLE = LineV1.Left + 2
        YMINGRILLE = LineO1.Top + 1
        XMAXGRILLE = LineV16.Left
        YMAXGRILLE = LineO16.Top


        For k As Integer = 0 To 14
            ' Label8(0) to Label8(14) are column headings, each placed 1/8 cell right of its
            ' column's left edge (6.375 pixels for a 51-pixel cell) and rounded by CInt.
            Label8(k).Left = CInt(XMINGRILLE + LARGEURJETON / 8 + k * LARGEURJETON)

            ' Label8(15) to Label8(29) are row headings. They sit just over half a cell left of
            ' the grid and about 0.37 cell below each row top (51 / 2.7, about 18.9 pixels), so
            ' Label8 needs 30 entries.
            Label8(k + 15).Left = CInt(LineO1.Left - LARGEURJETON / 1.9)
            Label8(k + 15).Top = CInt(YMINGRILLE + HAUTEURJETON / 2.7 + k * HAUTEURJETON)
        Next

        sl = vbNewLine

        ' The seven-tile rack is centred inside Image4. With Image4 400 wide and 51-pixel tiles,
        ' the left edge is Image4.Left + (400 - 357) / 2 = Image4.Left + 21.5, and LIMITERACK lies
        ' 357 further right.
        GAUCHEDURACK = Image4.Left + (Image4.Width - LARGEURJETON * 7) / 2
        LIMITERACK = GAUCHEDURACK + (LARGEURJETON * 7)

        ' Tops are scaled by h and then shifted by a fixed offset that differs per group (12, 25,
        ' 30, 35, 38 or 10 pixels), so a control moved between groups needs its offset changed
        ' too.
        PictureBox1.Top = PictureBox1.Top * h + 12
        Torbevel1.Top = Torbevel1.Top * h + 12
        Torbevel2.Top = Torbevel2.Top * h + 12
        Torbevel3.Top = Torbevel3.Top * h + 12  'TORBEVEL SAC
        Torbevel4.Top = Torbevel4.Top * h + 12
        Torbevel5.Top = Torbevel5.Top * h + 12

        Image4.Height = Image4.Height * w
        Image5.Height = Image5.Height * w

        'PANEL 2 INFOS
        Button1.Top = Button1.Top * h + 25
        Button2.Top = Button2.Top * h + 30
        Button3.Top = Button3.Top * h + 30
        Button4.Top = Button4.Top * h + 35
        Button5.Top = Button5.Top * h + 35
        Button1.Height = Button1.Height * h
        Button2.Height = Button2.Height * h
        Button3.Height = Button3.Height * h
        Button4.Height = Button4.Height * h
        Button5.Height = Button5.Height * h
        Label2.Top = Label2.Top * h + 38
        PictureSite.Top = PictureSite.Top * h + 38
        Label9.Top = Label9.Top * h + 38
        Label12.Top = Label12.Top * h + 38
        Label_Torbevel.Top = Label_Torbevel.Top * h + 10

        ' Panel1 is sized to the board's right and bottom edges plus a margin: with Image2.Left at
        ' 10 and 51-pixel tiles, Width = 10 + 775.2 + 2, stored as 787.
        Panel1.Width = Image2.Left + 15.2 * _Rack_0.Width + 2
        Panel1.Height = Image2.Top + 15.2 * _Rack_0.Height + 6

    End Sub
    '---------------------------
    Public Sub InitResol_1024_par_768()
        '-----------------------
        Dim i As Integer

        'REDUCTION DES JETONS AUX BONNES DIMENSIONS
        For i = 0 To 26
            ' The smaller layout sets sizes directly instead of scaling existing positions, so
            ' apart from the Label2 group below it does not drift when rerun. Board tiles are 52
            ' by 52, while rack and Image6 boxes are 42 by 43.
            ImageGLOBAL(i).Size = New System.Drawing.Size(52, 52)
            ImageGLOBAL(i).SizeMode = PictureBoxSizeMode.StretchImage
            ImageGLOBAL(i).BackColor = Color.White
        Next i

        For i = 0 To 100
            Rack(i).SizeMode = PictureBoxSizeMode.StretchImage
            Rack(i).Size = New System.Drawing.Size(42, 43)
            Rack(i).BackColor = Color.White
        Next i

        For i = 0 To 100
            ' CenterImage, unlike StretchImage in the larger layout, shows the tile picture at its
            ' own size in the middle of the box and crops it if it is larger.
            Image6(i).SizeMode = PictureBoxSizeMode.CenterImage
            Image6(i).Size = New System.Drawing.Size(42, 43)
            Image6(i).BackColor = Color.White
        Next i

        'grille
        X1MIN = Image2.Left
        Y1MIN = Image2.Top

        ' The factor widens the cell slightly: a 42-pixel rack tile gives 42 * 1.02381, about
        ' 43.0, so cells come out roughly square against the 43-pixel height, with UNITE_H and
        ' UNITE_V both about 1.
        LARGEURJETON = _Rack_0.Width * 1.02381
        HAUTEURJETON = _Rack_0.Height

        UNITE_H = LARGEURJETON / 43
        UNITE_V = HAUTEURJETON / 43

        ' Line placement follows the larger layout. Line lengths, the 2-pixel end offsets, the
        ' board image size and the Mask boxes keep their designer values.
        LineV1.Left = X1MIN + 0 * LARGEURJETON + 1
        LineV2.Left = X1MIN + 1 * LARGEURJETON + 1
        LineV3.Left = X1MIN + 2 * LARGEURJETON + 1
        LineV4.Left = X1MIN + 3 * LARGEURJETON + 1
        LineV5.Left = X1MIN + 4 * LARGEURJETON + 1
        LineV6.Left = X1MIN + 5 * LARGEURJETON + 1
        LineV7.Left = X1MIN + 6 * LARGEURJETON + 1
        LineV8.Left = X1MIN + 7 * LARGEURJETON + 1
        LineV9.Left = X1MIN + 8 * LARGEURJETON + 1
        LineV10.Left = X1MIN + 9 * LARGEURJETON + 1
        LineV11.Left = X1MIN + 10 * LARGEURJETON + 1
        LineV12.Left = X1MIN + 11 * LARGEURJETON + 1
        LineV13.Left = X1MIN + 12 * LARGEURJETON + 1
        LineV14.Left = X1MIN + 13 * LARGEURJETON + 1
        LineV15.Left = X1MIN + 14 * LARGEURJETON + 1
        LineV16.Left = X1MIN + 15 * LARGEURJETON + 1

        LineV1.Top = Y1MIN
        LineV2.Top = Y1MIN
        LineV3.Top = Y1MIN
        LineV4.Top = Y1MIN
        LineV5.Top = Y1MIN
        LineV6.Top = Y1MIN
        LineV7.Top = Y1MIN
        LineV8.Top = Y1MIN
        LineV9.Top = Y1MIN
        LineV10.Top = Y1MIN
        LineV11.Top = Y1MIN
        LineV12.Top = Y1MIN
        LineV13.Top = Y1MIN
        LineV14.Top = Y1MIN
        LineV15.Top = Y1MIN
        LineV16.Top = Y1MIN

        LineO1.Left = X1MIN
        LineO2.Left = X1MIN
        LineO3.Left = X1MIN
        LineO4.Left = X1MIN
        LineO5.Left = X1MIN
        LineO6.Left = X1MIN
        LineO7.Left = X1MIN
        LineO8.Left = X1MIN
        LineO9.Left = X1MIN
        LineO10.Left = X1MIN
        LineO11.Left = X1MIN
        LineO12.Left = X1MIN
        LineO13.Left = X1MIN
        LineO14.Left = X1MIN
        LineO15.Left = X1MIN
        LineO16.Left = X1MIN

        LineO1.Top = Y1MIN + 0 * HAUTEURJETON
        LineO2.Top = Y1MIN + 1 * HAUTEURJETON
        LineO3.Top = Y1MIN + 2 * HAUTEURJETON
        LineO4.Top = Y1MIN + 3 * HAUTEURJETON
        LineO5.Top = Y1MIN + 4 * HAUTEURJETON
        LineO6.Top = Y1MIN + 5 * HAUTEURJETON
        LineO7.Top = Y1MIN + 6 * HAUTEURJETON
        LineO8.Top = Y1MIN + 7 * HAUTEURJETON
        LineO9.Top = Y1MIN + 8 * HAUTEURJETON
        LineO10.Top = Y1MIN + 9 * HAUTEURJETON
        LineO11.Top = Y1MIN + 10 * HAUTEURJETON
        LineO12.Top = Y1MIN + 11 * HAUTEURJETON
        LineO13.Top = Y1MIN + 12 * HAUTEURJETON
        LineO14.Top = Y1MIN + 13 * HAUTEURJETON
        LineO15.Top = Y1MIN + 14 * HAUTEURJETON
        LineO16.Top = Y1MIN + 15 * HAUTEURJETON

        'LIGNE EXT GAUCHE
        LineV1.Left = X1MIN

        'LIGNE EXT DROITE
        LineV16.Left = X1MIN + 15 * LARGEURJETON + 1 - 1

        XMINGRILLE = LineV1.Left + 2
        YMINGRILLE = LineO1.Top + 1
        XMAXGRILLE = LineV16.Left
        YMAXGRILLE = LineO16.Top


        ' Only the row headings' Top is recomputed here; their Left keeps its designer value.
        For k As Integer = 0 To 14
            Label8(k).Left = CInt(XMINGRILLE + LARGEURJETON / 8 + k * LARGEURJETON)
            Label8(k + 15).Top = CInt(YMINGRILLE + HAUTEURJETON / 2.7 + k * HAUTEURJETON)
        Next

        sl = vbNewLine

        ' The rack start gets 3 extra pixels compared with the larger layout; LIMITERACK still
        ' ends seven cell widths later, about 301 pixels for 43-pixel cells.
        GAUCHEDURACK = Image4.Left + (Image4.Width - LARGEURJETON * 7) / 2 + 3
        LIMITERACK = GAUCHEDURACK + (LARGEURJETON * 7)

        'PANEL 2 INFOS
        Label2.Top = Label2.Top + 10
        PictureSite.Top = PictureSite.Top + 10
        Label9.Top = Label9.Top + 10
        Label12.Top = Label12.Top + 10

        ' Panel1 grows with the board: for a 42-pixel tile the width is Image2.Left + 15.7 * 42 +
        ' 5 = Image2.Left + 664.4.
        Panel1.Width = Image2.Left + 15.7 * _Rack_0.Width + 5
        Panel1.Height = Image2.Top + 15.3 * _Rack_0.Height + 6


    End Sub
    '----------------------------
    Public Sub Init_dico()
        ' Each call builds new dictionary objects, replacing whatever Dico and DicoSimp held
        ' before.
        '-----------------------
        Dico = New ClsDictionnaire
        Dico.InitDictionnaire("ODS")

        DicoSimp = New ClsDictionnaire
        DicoSimp.InitDictionnaire("SIM")

    End Sub
    '------------------------------------------------------------
    Private Sub FormA_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The event's Cancel is copied, possibly set, and written back, so a cancellation already
        ' set before this handler is kept even when the user answers Yes.
        Dim Cancel As Boolean = eventArgs.Cancel
        '--------------------------------------------------------------------------

        If MsgBox("Voulez-vous vraiment quitter ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Torbevel+") = MsgBoxResult.No Then
            Cancel = True
        Else
        End If

        ' The window state is saved whether or not the close is cancelled, but skipped while
        ' minimized, so the stored value is only Normal or Maximized.
        If Me.WindowState <> FormWindowState.Minimized Then SaveSetting("Autostat", "Layout", "WST", Me.WindowState)
        eventArgs.Cancel = Cancel
    End Sub
    '---------------------------------------------------------------------
    Private Sub FormA_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '---------------------------------------------------------------------------------
    End Sub
    '---------------------
    Private Sub Jouer_Click()
        '---------------------
        Select Case MODEJEU
            ' MODEJEU is matched against three exact strings; any other value falls through and
            ' the click does nothing.
            Case "training"
                MEntrainement()
            Case "duplicate"
                MDuplicate()
            Case "libre"
                MLibre()
        End Select

    End Sub
    '---------------------
    Public Sub col2()
        '--------------------
        Dim l As Short

        ' Default colours are applied first and then overwritten when a custom background is
        ' chosen, so the If block must stay after them. FromOle reads values in BGR order, so
        ' &HFFFF is yellow and &HFFFFFF is white.
        SetImageFond()

        CoupN.ForeColor = ColorTranslator.FromOle(&HFFFFFF)
        TRestantText.ForeColor = ColorTranslator.FromOle(&HFFFFFF)
        Label9.ForeColor = ColorTranslator.FromOle(&HFFFF)
        Label12.ForeColor = ColorTranslator.FromOle(&HFFFF)


        ' Label8 holds the 30 grid headings, indexes 0 to 29, placed by the resolution routines.
        For l = 0 To 29
            Label8(l).ForeColor = ColorTranslator.FromOle(&HFFFFFF)
        Next l

        ' With a custom background, the custom text colour replaces the defaults and Label_Torbevel
        ' stands in for all five Torbevel images. Otherwise only Torbevel1 is shown.
        If CHOIX_COULEUR_PERSO_FOND Then
            'COULEUR PERSO
            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE
            CoupN.ForeColor = COULEUR_PERSO_TEXTE
            TRestantText.ForeColor = COULEUR_PERSO_TEXTE
            Label9.ForeColor = COULEUR_PERSO_TEXTE
            Label12.ForeColor = COULEUR_PERSO_TEXTE
            For l = 0 To 29
                Label8(l).ForeColor = COULEUR_PERSO_TEXTE
            Next l

            Panel1.BackColor = COULEUR_PERSO_FOND

            Label_Torbevel.Visible = True

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False

        Else
            Panel1.BackColor = ColorTranslator.FromOle(&HA79A2C)

            Torbevel1.Visible = True
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
            Label_Torbevel.Visible = False

        End If

        ' These labels are made transparent in both branches, so they show their parent's
        ' background whether it is the custom or the default colour.
        CoupN.BackColor = System.Drawing.Color.Transparent
        TRestantText.BackColor = System.Drawing.Color.Transparent

        Label2.BackColor = System.Drawing.Color.Transparent
        Label9.BackColor = System.Drawing.Color.Transparent
        Label12.BackColor = System.Drawing.Color.Transparent
        PictureSite.BackColor = System.Drawing.Color.Transparent
        Label14.ForeColor = ColorTranslator.FromOle(&HFFFF)
        NumCoup.ForeColor = ColorTranslator.FromOle(&HFFFF)
        chrono.ForeColor = ColorTranslator.FromOle(&HFFFF)
        CadreJoueur1.BackColor = ColorTranslator.FromOle(&HFFFFC0)
        CadreJoueur2.BackColor = ColorTranslator.FromOle(&HFFFFC0)

        ' Active player text is OLE &HFF0000 (blue) on white, and inactive text is &H80 (dark red)
        ' on light grey. col2 always marks player 1 active and player 2 inactive.
        COULEURACTIF = &HFF0000
        FONDACTIF = &HFFFFFF
        COULEURINACTIF = &H80
        FONDINACTIF = &HE0E0E0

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


        Button1.ForeColor = ColorTranslator.FromOle(&HFF0000)


    End Sub
    '------------------------------------
    Private Sub Image2_DragDrop(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)
    End Sub
    '-----------------------------
    Public Sub LettresRestantes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LettresRestantes.Click
        ' Show followed by Activate brings Form2 to the front even when it is already open.
        Form2.Show()  'sac
        Form2.Activate()
    End Sub
    '--------------------------
    Public Sub Nouvelle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Nouvelle.Click
        'A LA DEMANDE DU JOUEUR
        If MsgBox("Souhaitez-vous abandonner la partie en cours", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Nouvelle partie") = MsgBoxResult.No Then
            ' Answering No leaves the current game untouched; only Yes reaches Nouvelle_partie.
            Exit Sub
        End If

        Nouvelle_partie()
    End Sub
    '-----------------------------
    Public Sub Nouvelle_partie()
        Dim i As Short
        '------------------------
        ABORT_IA = False

        ' ABORT_IA is cleared first, so it ends True only when a running search was interrupted.
        ' The search is only flagged to stop, not waited for, before the board is reset.
        If G IsNot Nothing Then
            If G.IsSearching Then
                G.Abort = True
                ABORT_IA = True
            End If
        End If

        ' Timer1 is disabled before the tiles are cleared and is not restarted in this routine.
        Timer1.Enabled = False

        N = 0

        ' Each of the first NBJETONTOTAL rack boxes is hidden, re-enabled and parked at Left 3000,
        ' Top 120; NBJETONTOTAL must not exceed the length of Rack.
        For i = 0 To NBJETONTOTAL - 1
            Rack(i).Visible = False
            Rack(i).Enabled = True
            Rack(i).Left = 3000
            Rack(i).Top = 120
        Next i


        ' initialisation(True) runs before DebutJeu, after the counter N and the rack boxes have
        ' been reset.
        initialisation(True)
        DebutJeu()

    End Sub

End Class
