' Builds the board grid, applies one of five colour themes, lays out the side panel for three game
' modes, shows modal message dialogs and disables the main menus. GrilleCarrefour resets the 15 by
' 15 arrays l and M to 1 and then marks special squares through Placementcase. Each theme routine
' (col1, col3, col4, col5, col6) calls SetImageFond first and writes its default colours.
' CHOIX_COULEUR_PERSO_FOND then lets COULEUR_PERSO_TEXTE and COULEUR_PERSO_FOND override some of
' them. Each theme then stores four non-local colour values (COULEURACTIF, FONDACTIF,
' COULEURINACTIF, FONDINACTIF) and applies them so player 1 looks active and player 2 inactive.
' ConfigDuplicate, ConfigTraining and ConfigLibre scale design offsets by UNITE_V and derive HDR1
' (and HDR2 in ConfigLibre) from image heights and HAUTEURJETON, so those values must be set
' before they run.
Partial Friend Class FormA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the board state and lays out the special squares; every cell starts at 1 in both l
    ''' and M before any Placementcase call, so a square not listed below keeps the plain value 1.
    ''' </summary>
    Sub GrilleCarrefour()
        Dim A, B As Short
        ' Hides 101 controls, Image6(0) through Image6(100); the control array must hold at least
        ' that many entries or the loop fails at the first missing index.
        For A = 0 To 100
            Image6(A).Visible = False
        Next A
        ' Only indices 1 to 15 are reset in both dimensions, so row 0 and column 0 of l and M are
        ' left as they were.
        For A = 1 To 15
            For B = 1 To 15
                l(A, B) = 1
                M(A, B) = 1
            Next B
        Next A
        M(8, 8) = 1 'resolution du bug d'affichage. Le premier augmentant de 1
        'la valeur de la colonne 8, annulait l'augmentation de le multiplicateur
        Placementcase("Centrale", 8, 8)
        Placementcase("M4", 1, 1)
        Placementcase("L2", 5, 1)
        Placementcase("L4", 8, 1)
        Placementcase("M2", 3, 2)
        Placementcase("L4", 7, 2)
        Placementcase("M2", 2, 3)
        Placementcase("L2", 6, 3)
        Placementcase("L2", 4, 4)
        Placementcase("M2", 8, 4)
        Placementcase("L2", 1, 5)
        Placementcase("M2", 5, 5)
        Placementcase("L2", 3, 6)
        Placementcase("L4", 2, 7)
        Placementcase("L4", 7, 7)
        Placementcase("L4", 1, 8)
        Placementcase("M2", 4, 8)
        ' Set to 0 only after the last placement, so code reading it once the grid is built sees 0
        ' rather than a value left by a Placementcase call.
        CASE_MULT_COURANTE = 0
    End Sub
    ''' <summary>
    ''' Theme routine: the default colours are written before the If so that the custom branch can
    ''' overwrite them; moving them after the branch would discard the user's custom text colour.
    ''' </summary>
    Sub col4()
        Dim I As Short
        SetImageFond()

        CoupN.ForeColor = Color.DarkViolet
        TRestantText.ForeColor = Color.DarkViolet
        Label9.ForeColor = Color.DarkViolet    'FONDS DE JOUEURS
        Label12.ForeColor = Color.DarkViolet   'LABEL QUI JOUE Pas titre
        ' The score labels are Label8(0) to Label8(29), thirty entries; the same range is used by
        ' every theme routine.
        For I = 0 To 29
            Label8(I).ForeColor = ColorTranslator.FromOle(16777215) 'COULEUR DES SCORES JOUEURS
        Next
        ' With custom colours the logo label Label_Torbevel is shown and all five Torbevel images
        ' are hidden; otherwise only Torbevel1 is shown and the label is hidden.
        If CHOIX_COULEUR_PERSO_FOND = True Then 'COULEURS DE FONDS PERSONALISEES



            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE
            CoupN.ForeColor = COULEUR_PERSO_TEXTE
            TRestantText.ForeColor = COULEUR_PERSO_TEXTE
            Label9.ForeColor = COULEUR_PERSO_TEXTE
            Label12.ForeColor = COULEUR_PERSO_TEXTE

            For I = 0 To 29
                Label8(I).ForeColor = COULEUR_PERSO_TEXTE
            Next


            Panel1.BackColor = COULEUR_PERSO_FOND

            Label_Torbevel.Visible = True

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        Else
            Panel1.BackColor = Color.RosyBrown
            Torbevel1.Visible = True
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False

            Label_Torbevel.Visible = False
        End If
        ' These back colours are applied after the If, so they hold whether or not custom colours
        ' are chosen.
        CoupN.BackColor = Color.LightGray
        TRestantText.BackColor = Color.LightGray
        Label2.BackColor = Color.LightGray
        Label9.BackColor = Color.LightGray
        Label12.BackColor = Color.LightGray
        PictureSite.BackColor = Color.LightGray
        Line34.BackColor = ColorTranslator.FromOle(12315357)

        Label14.ForeColor = ColorTranslator.FromOle(12648447)
        NumCoup.ForeColor = ColorTranslator.FromOle(12648447)
        chrono.ForeColor = ColorTranslator.FromOle(12648447)

        CadreJoueur1.BackColor = Color.LightGray
        CadreJoueur2.BackColor = Color.LightGray

        ' These four values are OLE colour integers turned into Color objects by
        ' ColorTranslator.FromOle each time they are applied; they are not local, so they keep
        ' this theme's values after the routine returns.
        COULEURACTIF = 32768
        FONDACTIF = 16777215

        COULEURINACTIF = 128
        FONDINACTIF = -2147483633


        ' Player 1's name, Label10 and Label1(1) take the active pair and player 2's controls take
        ' the inactive pair, so applying a theme puts player 1 in the highlighted state.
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
        Button1.ForeColor = ColorTranslator.FromOle(8388608)
    End Sub
    ''' <summary>
    ''' ShowDialog(Me) makes the dialog modal and owned by this form and returns only once it is
    ''' closed, so the caller waits here; Dispose then frees it, because a form shown with
    ''' ShowDialog is not disposed when closed.
    ''' </summary>
    Public Sub MyMsgbox3(ByVal texte As String, Optional ByRef titre As String = "Torbevel+")

        Dim M_Box As New FrmMsgbox3

        M_Box.Lb.Text = texte
        M_Box.Text = titre
        M_Box.ShowDialog(Me)
        M_Box.BringToFront()
        M_Box.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern as MyMsgbox3 with FrmMsgbox2; the caption defaults to "Torbevel+" when titre is
    ''' omitted.
    ''' </summary>
    Public Sub MyMsgbox2(ByVal texte As String, Optional ByRef titre As String = "Torbevel+")

        Dim M_Box As New FrmMsgbox2

        M_Box.Lb.Text = texte
        M_Box.Text = titre
        M_Box.ShowDialog(Me)
        M_Box.BringToFront()
        M_Box.Dispose()
    End Sub
    ''' <summary>
    ''' Same pattern again with FrmMsgbox; the text goes into the dialog's Lb label and the caption
    ''' into its title bar.
    ''' </summary>
    Public Sub MyMsgbox(ByVal texte As String, Optional ByRef titre As String = "Torbevel+")

        Dim M_Box As New FrmMsgbox

        M_Box.Lb.Text = texte
        M_Box.Text = titre
        M_Box.ShowDialog(Me)
        M_Box.BringToFront()
        M_Box.Dispose()
    End Sub
    ''' <summary>
    ''' Theme routine with fixed black text; in its default branch Label_Torbevel stays visible in
    ''' black over a panel of RGB 228, 220, 192, and all five Torbevel images are hidden in both
    ''' branches.
    ''' </summary>
    Sub col5()
        Dim I As Short
        SetImageFond()

        CoupN.ForeColor = Color.Black
        TRestantText.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label12.ForeColor = Color.Black

        For I = 0 To 29
            Label8(I).ForeColor = Color.Black
        Next
        ' In this theme only Label_Torbevel and the score labels take the custom text colour; CoupN,
        ' TRestantText, Label9 and Label12 stay black.
        If CHOIX_COULEUR_PERSO_FOND = True Then

            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE

            For I = 0 To 29
                Label8(I).ForeColor = COULEUR_PERSO_TEXTE
            Next

            Panel1.BackColor = COULEUR_PERSO_FOND

            Label_Torbevel.Visible = True

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        Else
            Panel1.BackColor = Color.FromArgb(228, 220, 192)
            Label_Torbevel.ForeColor = Color.Black

            Label_Torbevel.Visible = True

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        End If
        ' Applied after the branch, so the info labels and PictureSite get white backgrounds even
        ' when a custom panel colour is chosen.
        CoupN.BackColor = Color.White
        TRestantText.BackColor = Color.White
        Label2.BackColor = Color.White
        Label9.BackColor = Color.White
        Label12.BackColor = Color.White
        PictureSite.BackColor = Color.White


        Label14.ForeColor = ColorTranslator.FromOle(49152)
        NumCoup.ForeColor = ColorTranslator.FromOle(128)
        chrono.ForeColor = ColorTranslator.FromOle(128)

        CadreJoueur1.BackColor = Color.LightGray
        CadreJoueur2.BackColor = Color.LightGray

        ' Same active and inactive values as col4, so switching between these two themes leaves
        ' the player highlight colours unchanged.
        COULEURACTIF = 32768
        FONDACTIF = 16777215

        COULEURINACTIF = 128
        FONDINACTIF = -2147483633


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
        Button1.ForeColor = ColorTranslator.FromOle(128)
    End Sub
    ''' <summary>
    ''' Theme routine in which CoupN and TRestantText get DarkGreen twice, at the start and again at
    ''' the end; Label9 and Label12 get their back colour first and their text colour only in the
    ''' closing lines.
    ''' </summary>
    Sub col6()
        Dim III As Short
        SetImageFond()


        CoupN.ForeColor = Color.DarkGreen
        TRestantText.ForeColor = Color.DarkGreen
        Label9.BackColor = Color.White
        Label12.BackColor = Color.White

        ' Overwritten in the custom branch; in the default branch the score labels keep this
        ' value.
        For III = 0 To 29
            Label8(III).ForeColor = ColorTranslator.FromOle(16777215)    ' COULEUR JOUEUR 
        Next

        ' Both branches hide all five Torbevel images and show Label_Torbevel; they differ only in
        ' its text colour and the panel colour.
        If CHOIX_COULEUR_PERSO_FOND = True Then 'COULEURS DE FONDS PERSONALISEES

            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE

            For III = 0 To 29
                Label8(III).ForeColor = COULEUR_PERSO_TEXTE
            Next

            Panel1.BackColor = COULEUR_PERSO_FOND

            Label_Torbevel.Visible = True
            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        Else
            Panel1.BackColor = Color.DarkSeaGreen
            Label_Torbevel.Visible = True
            Label_Torbevel.ForeColor = Color.White

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        End If

        Label14.ForeColor = ColorTranslator.FromOle(49152)
        CoupN.BackColor = Color.White
        TRestantText.BackColor = Color.White
        NumCoup.ForeColor = ColorTranslator.FromOle(128)
        chrono.ForeColor = ColorTranslator.FromOle(128)

        CadreJoueur1.BackColor = Color.OldLace
        CadreJoueur2.BackColor = Color.OldLace

        ' Unlike the other themes, FONDACTIF is -1 and COULEURINACTIF is 8388608 here, so the
        ' player highlight differs from col1, col3, col4 and col5.
        COULEURACTIF = 32768
        FONDACTIF = -1

        COULEURINACTIF = 8388608
        FONDINACTIF = 16448245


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
        Button1.ForeColor = ColorTranslator.FromOle(128)
        ' These run after the custom branch, so in this theme the custom text colour never reaches
        ' CoupN, TRestantText, Label9 or Label12.
        CoupN.ForeColor = Color.DarkGreen
        TRestantText.ForeColor = Color.DarkGreen
        Label9.ForeColor = Color.DarkGreen
        Label12.ForeColor = Color.DarkGreen
        PictureSite.BackColor = Color.WhiteSmoke
        Label2.BackColor = Color.White

    End Sub
    ''' <summary>
    ''' Theme routine like col1 but with Label9 and Label12 in 8388608 by default; without custom
    ''' colours only Torbevel4 is shown.
    ''' </summary>
    Sub col3()
        Dim j As Short
        SetImageFond()




        CoupN.ForeColor = ColorTranslator.FromOle(5130361)
        TRestantText.ForeColor = ColorTranslator.FromOle(5130361)
        Label9.ForeColor = ColorTranslator.FromOle(8388608)
        Label12.ForeColor = ColorTranslator.FromOle(8388608)

        For j = 0 To 29
            Label8(j).ForeColor = ColorTranslator.FromOle(128)
        Next

        ' In the custom branch the info labels and score labels all take COULEUR_PERSO_TEXTE,
        ' replacing the defaults set just above.
        If CHOIX_COULEUR_PERSO_FOND = True Then 'COULEURS DE FONDS PERSONALISEES

            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE

            CoupN.ForeColor = COULEUR_PERSO_TEXTE
            TRestantText.ForeColor = COULEUR_PERSO_TEXTE
            Label9.ForeColor = COULEUR_PERSO_TEXTE
            Label12.ForeColor = COULEUR_PERSO_TEXTE

            For j = 0 To 29
                Label8(j).ForeColor = COULEUR_PERSO_TEXTE
            Next

            Panel1.BackColor = COULEUR_PERSO_FOND

            Label_Torbevel.Visible = True
            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        Else
            Panel1.BackColor = ColorTranslator.FromOle(12640511)

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = True
            Torbevel5.Visible = False

            Label_Torbevel.Visible = False
        End If

        ' Transparent backgrounds let these labels show what lies behind them, so their look
        ' follows Panel1's colour and whichever Torbevel image is visible.
        CoupN.BackColor = Color.Transparent
        TRestantText.BackColor = Color.Transparent
        Label2.BackColor = Color.Transparent
        Label9.BackColor = Color.Transparent
        Label12.BackColor = Color.Transparent
        PictureSite.BackColor = Color.Transparent
        Line34.BackColor = ColorTranslator.FromOle(16777215)

        Label14.ForeColor = ColorTranslator.FromOle(128)
        NumCoup.ForeColor = ColorTranslator.FromOle(128)
        chrono.ForeColor = ColorTranslator.FromOle(128)

        CadreJoueur1.BackColor = Color.PeachPuff
        CadreJoueur2.BackColor = Color.PeachPuff

        COULEURACTIF = 32768
        FONDACTIF = 16777215

        COULEURINACTIF = 8388608
        FONDINACTIF = -2147483633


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
        Button1.ForeColor = ColorTranslator.FromOle(8388608)

    End Sub



    ''' <summary>
    ''' Theme routine matching col3 except for Label9 and Label12 in 32768, a different default
    ''' panel colour, Torbevel3 as the visible image and Button1 drawn in the same value as
    ''' COULEURACTIF.
    ''' </summary>
    Sub col1()
        Dim c As Short


        SetImageFond()


        CoupN.ForeColor = ColorTranslator.FromOle(5130361)
        TRestantText.ForeColor = ColorTranslator.FromOle(5130361)
        Label9.ForeColor = ColorTranslator.FromOle(32768)
        Label12.ForeColor = ColorTranslator.FromOle(32768)

        For c = 0 To 29
            Label8(c).ForeColor = ColorTranslator.FromOle(128)
        Next
        If CHOIX_COULEUR_PERSO_FOND = True Then 'COULEURS DE FONDS PERSONALISEES

            Label_Torbevel.ForeColor = COULEUR_PERSO_TEXTE

            CoupN.ForeColor = COULEUR_PERSO_TEXTE
            TRestantText.ForeColor = COULEUR_PERSO_TEXTE
            Label9.ForeColor = COULEUR_PERSO_TEXTE
            Label12.ForeColor = COULEUR_PERSO_TEXTE

            For c = 0 To 29
                Label8(c).ForeColor = COULEUR_PERSO_TEXTE
            Next

            Panel1.BackColor = COULEUR_PERSO_FOND

            Label_Torbevel.Visible = True
            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = False
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        Else
            ' Default branch: only Torbevel3 is made visible and the custom logo label is hidden.
            Panel1.BackColor = ColorTranslator.FromOle(12315357)

            Label_Torbevel.Visible = False

            Torbevel1.Visible = False
            Torbevel2.Visible = False
            Torbevel3.Visible = True
            Torbevel4.Visible = False
            Torbevel5.Visible = False
        End If
        CoupN.BackColor = Color.Transparent
        TRestantText.BackColor = Color.Transparent
        Label2.BackColor = Color.Transparent
        Label9.BackColor = Color.Transparent
        Label12.BackColor = Color.Transparent
        PictureSite.BackColor = Color.Transparent


        Line34.BackColor = ColorTranslator.FromOle(16777215)
        Label14.ForeColor = ColorTranslator.FromOle(128)
        NumCoup.ForeColor = ColorTranslator.FromOle(128)
        chrono.ForeColor = ColorTranslator.FromOle(128)


        ' Both player frames share one fixed colour that ignores the custom background choice.
        CadreJoueur1.BackColor = ColorTranslator.FromOle(14737632)
        CadreJoueur2.BackColor = ColorTranslator.FromOle(14737632)

        COULEURACTIF = 32768
        FONDACTIF = 16777215

        COULEURINACTIF = 128
        FONDINACTIF = -2147483633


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
        Button1.ForeColor = ColorTranslator.FromOle(32768)
    End Sub
    ''' <summary>
    ''' Duplicate layout: a single frame, CadreJoueur1, is stretched to hold both players' name
    ''' rows, while the second frame and Image5 are hidden. Positions are design offsets times
    ''' UNITE_V; with UNITE_V = 1.5, CoupN.Top is 112 × 1.5 = 168.
    ''' </summary>
    Sub ConfigDuplicate()
        CadreJoueur2.Visible = False
        Njoueur(2).Visible = True
        Label11.Visible = True
        Label1(2).Visible = True
        Image5.Visible = False

        CoupN.Top = 112.0 * UNITE_V
        ' NumCoup, TRestantText and chrono are aligned on CoupN after it is moved, so this order
        ' must be kept.
        NumCoup.Top = CoupN.Top
        TRestantText.Top = CoupN.Top
        chrono.Top = CoupN.Top
        CadreJoueur1.Top = 183.33333333333334 * UNITE_V
        CadreJoueur1.Height = 241.33333333333334 * UNITE_V
        Njoueur(1).Top = 208.66666666666666 * UNITE_V
        Label10.Top = Njoueur(1).Top
        Label1(1).Top = Njoueur(1).Top
        Njoueur(2).Top = 268.33333333333337 * UNITE_V
        Label11.Top = Njoueur(2).Top
        Label1(2).Top = Njoueur(2).Top
        Image4.Top = 334.3333333333333 * UNITE_V
        ' Centres a token of height HAUTEURJETON inside Image4: with Top 400, Height 60 and
        ' HAUTEURJETON 40, HDR1 = 400 + (60 - 40) / 2 = 410. Image4.Top must be set first.
        HDR1 = Image4.Top + (Image4.Height - HAUTEURJETON) / 2
        ' Button1 sits 30 scaled units below the bottom of CadreJoueur1, so it depends on that
        ' frame's Top and Height set above.
        Button1.Top = CadreJoueur1.Top + CadreJoueur1.Height + 30 * UNITE_V
        Label9.Text = "Tirage Commun"
    End Sub


    ''' <summary>
    ''' Training layout: every player-2 control is hidden and the player-1 rows are placed relative
    ''' to CadreJoueur1.Top. With UNITE_V = 1, that Top becomes 213 after rounding, so
    ''' Njoueur(1).Top = 213 + 22.67, rounded to 236.
    ''' </summary>
    Sub ConfigTraining()
        CadreJoueur2.Visible = False
        Njoueur(2).Visible = False
        Label11.Visible = False
        Label1(2).Visible = False
        Image5.Visible = False

        CoupN.Top = 140.0 * UNITE_V
        NumCoup.Top = CoupN.Top
        TRestantText.Top = CoupN.Top
        chrono.Top = CoupN.Top
        CadreJoueur1.Top = 212.66666666666666 * UNITE_V
        CadreJoueur1.Height = 199.66666666666666 * UNITE_V
        Njoueur(1).Top = CadreJoueur1.Top + 22.666666666666668 * UNITE_V
        Label10.Top = CadreJoueur1.Top + 22.666666666666668 * UNITE_V
        Label1(1).Top = CadreJoueur1.Top + 22.666666666666668 * UNITE_V
        ' Image4 is placed before HDR1 is derived from it; unlike ConfigLibre, the Mask1 controls
        ' are not moved here.
        Image4.Top = CadreJoueur1.Top + 96.66666666666667 * UNITE_V
        HDR1 = Image4.Top + ((Image4.Height - HAUTEURJETON) / 2)
        Button1.Top = CadreJoueur1.Top + CadreJoueur1.Height + 37 * UNITE_V
        Label9.Text = "Entraînement"
    End Sub


    ''' <summary>
    ''' Normal two-player layout: each frame has its name row 17 units and its image 69 units below
    ''' its top. With UNITE_V = 1, CadreJoueur1 spans 140 to 285 and CadreJoueur2 starts at 303,
    ''' leaving an 18-unit gap.
    ''' </summary>
    Sub ConfigLibre()
        CoupN.Top = 93 * UNITE_V
        NumCoup.Top = CoupN.Top
        TRestantText.Top = CoupN.Top
        chrono.Top = CoupN.Top
        CadreJoueur1.Top = 140 * UNITE_V
        CadreJoueur1.Height = 145 * UNITE_V
        Njoueur(1).Top = CadreJoueur1.Top + 17 * UNITE_V
        Label10.Top = CadreJoueur1.Top + 17 * UNITE_V
        Label1(1).Top = CadreJoueur1.Top + 17 * UNITE_V
        Image4.Top = CadreJoueur1.Top + 69 * UNITE_V
        HDR1 = Image4.Top + ((Image4.Height - HAUTEURJETON) / 2)
        Dim I As Short
        ' The seven masks Mask1(0) to Mask1(6) are placed on HDR1 so they line up with the
        ' player-1 token row.
        For I = 0 To 6
            Mask1(I).Top = HDR1
        Next
        CadreJoueur2.Top = 303 * UNITE_V
        ' Copied after CadreJoueur1.Height is set, so both frames end up the same height.
        CadreJoueur2.Height = CadreJoueur1.Height
        Njoueur(2).Top = CadreJoueur2.Top + 17 * UNITE_V
        Label11.Top = CadreJoueur2.Top + 17 * UNITE_V
        Label1(2).Top = CadreJoueur2.Top + 17 * UNITE_V
        Image5.Top = CadreJoueur2.Top + 69 * UNITE_V
        HDR2 = Image5.Top + ((Image5.Height - HAUTEURJETON) / 2)
        ' Mask2(0) to Mask2(6) follow HDR2, which comes from Image5 only after its Top has been
        ' set.
        For I = 0 To 6
            Mask2(I).Top = HDR2
        Next
        ' These visibility settings bring back the second frame, its labels and Image5, which
        ' ConfigDuplicate or ConfigTraining hide; CadreJoueur1's visibility is not changed here.
        CadreJoueur2.Visible = True
        ' GRAND_ECRAN picks the gap below the second frame: 22 scaled units when true, 17
        ' otherwise.
        If GRAND_ECRAN = True Then
            Button1.Top = CadreJoueur2.Top + CadreJoueur2.Height + 22 * UNITE_V
        Else
            Button1.Top = CadreJoueur2.Top + CadreJoueur2.Height + 17 * UNITE_V
        End If

        Njoueur(2).Visible = True
        Label11.Visible = True
        Label1(2).Visible = True
        Image5.Visible = True
        Label9.Text = "Partie normale"
    End Sub

    ''' <summary>
    ''' Disables the four menus partie, options, outils and Affichage; nothing here turns them back
    ''' on.
    ''' </summary>
    Sub deployer()
        Me.partie.Enabled = False
        Me.options.Enabled = False
        Me.outils.Enabled = False
        Me.Affichage.Enabled = False
    End Sub

End Class
