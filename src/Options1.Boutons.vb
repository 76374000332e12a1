' Applies the options dialog's choices to the main game form FormA and saves each one with
' SaveSetting under the "Autostat"/"Layout" section. The OK handler first compares the chosen
' mode, grid, computer opponent and player names with FormA's current state. It sets PARTIECHANGEE
' when any of them differ, and asks before abandoning a game in progress. It then pushes the grid,
' mode, draw mode, timer, sound, letter masks, verification, colours, background, minimum vowel
' and consonant counts and level into FormA, calling its Config and col routines, and closes. The
' computer-opponent checkbox and the second name box drive each other, and choosing a grid in
' ComboGrille redraws its preview through dessinergrille.
Partial Friend Class Options1
	Inherits System.Windows.Forms.Form
	
    Public WithEvents ComboGrille As System.Windows.Forms.ComboBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox

	Public WithEvents Check2 As System.Windows.Forms.CheckBox
    Public WithEvents Veri As System.Windows.Forms.CheckBox
    Public WithEvents Duree As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents _NomJoueur_1 As System.Windows.Forms.TextBox
    Public WithEvents _NomJoueur_2 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents NomJoueur As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim OUVERTUREOPTION As String
        Dim i As Short
        '-------------------------------------------------------------
        If NomJoueur(1).Text = "REINiT" Then
            ' When the first name box holds exactly "REINiT", a stored setting is read, and a
            ' value of "Y" closes the dialog before anything is applied or saved; any other value
            ' falls through to the normal path.
            OUVERTUREOPTION = GetSetting(FormA.lenght("r]PSqpM5"), FormA.lenght("Nc[Rmtj"), FormA.lenght("Dc[Wkfj_Q"), "")
            If OUVERTUREOPTION = "Y" Then
                Me.Close()
                Exit Sub

            End If
        End If
        '------------------------------------------------------------------
        System.Windows.Forms.Application.DoEvents()
        IOK = True
        ' CHOIXMODEJEU uses 0 for training, 1 for libre and 2 for duplicate, as in the Select Case
        ' below; a mismatch with FormA.MODEJEU flags a change, and a MODEJEU holding none of these
        ' strings never does.
        If (FormA.MODEJEU = "training" And CHOIXMODEJEU <> 0) Or (FormA.MODEJEU = "libre" And CHOIXMODEJEU <> 1) Or (FormA.MODEJEU = "duplicate" And CHOIXMODEJEU <> 2) Then
            PARTIECHANGEE = True
        End If
        'GRILLE
        If FormA.TYPEDEPLATEAU <> ComboGrille.SelectedIndex Then
            ' Picking a different layout index from the one FormA currently uses counts as a game
            ' change.
            PARTIECHANGEE = True
        End If
        'Jeu contre Ordi messagebox
        If (FormA.JEUCONTREORDI = True And CBJeuContreOrdi.CheckState <> System.Windows.Forms.CheckState.Checked) Or (FormA.JEUCONTREORDI = False And CBJeuContreOrdi.CheckState = System.Windows.Forms.CheckState.Checked) Then
            ' Flags a change when the checkbox disagrees with FormA.JEUCONTREORDI in either
            ' direction.
            PARTIECHANGEE = True
        End If 'Fin jeu contre Ordi Messagebox
        ' Names count as changed only if they match neither the current order nor the swapped
        ' order: with JOUEUR1 "A" and JOUEUR2 "B", boxes "B" and "A" fail the first test but pass
        ' the second, so swapping the players alone starts no new game.
        If NomJoueur(1).Text <> FormA.JOUEUR1 Or NomJoueur(2).Text <> FormA.JOUEUR2 Then
            If NomJoueur(1).Text <> FormA.JOUEUR2 Or NomJoueur(2).Text <> FormA.JOUEUR1 Then
                PARTIECHANGEE = True
            End If
        End If
        ' The question is asked only while a game is running (N > 0) and something above changed.
        ' Answering No leaves the dialog open with nothing after this point saved.
        If FormA.N > 0 And PARTIECHANGEE = True Then
            If MsgBox("Souhaitez-vous abandonner la partie en cours", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Nouvelle partie") = MsgBoxResult.No Then
                ' Clearing the flag keeps this refusal from carrying over into the checks of a
                ' later OK press.
                PARTIECHANGEE = False
                Exit Sub
            End If
        End If
        'grille
        CHOIXMODEGRILLE = ComboGrille.SelectedIndex
        ' The same combo index becomes the saved grid choice, the layout passed to PoserGrille and
        ' FormA.TYPEDEPLATEAU; SelectedIndex is -1 when nothing is selected.
        TYPEPLATEAU = ComboGrille.SelectedIndex
        FormA.TYPEDEPLATEAU = TYPEPLATEAU
        PoserGrille(TYPEPLATEAU)
        ' An index outside 0 to 10 resets FormA.TYPEDEPLATEAU to 1, after PoserGrille has already
        ' run and before CP is saved with the raw index.
        If TYPEPLATEAU < 0 Or TYPEPLATEAU > 10 Then FormA.TYPEDEPLATEAU = 1
        SaveSetting("Autostat", "Layout", "CP", CHOIXMODEGRILLE)
        SaveSetting("Autostat", "Layout", "JMD", CHOIXMODEJEU)
        ' Cases are strings compared with the stored choice; training hides the second player's
        ' name and labels, libre and duplicate show them, and each branch sets MODEJEU before
        ' calling its Config routine, while any other value changes nothing.
        Select Case CHOIXMODEJEU
            Case "0"
                'Mode Training
                FormA.MODEJEU = "training"
                FormA.Njoueur(2).Visible = False
                FormA.Label1(2).Visible = False
                FormA.Label11.Visible = False
                FormA.ConfigTraining()
            Case "1"
                'Mode Libre
                FormA.MODEJEU = "libre"
                FormA.Njoueur(2).Visible = True
                FormA.Label1(2).Visible = True
                FormA.Label11.Visible = True
                FormA.ConfigLibre()
            Case "2"
                'Mode Duplicate
                FormA.MODEJEU = "duplicate"
                FormA.Njoueur(2).Visible = True
                FormA.Label1(2).Visible = True
                FormA.Label11.Visible = True
                FormA.ConfigDuplicate()
        End Select 'fin tregime
        SaveSetting("Autostat", "Layout", "TMD", CHOIXMODETIRAGE)
        ' Only 0 (auto) and 1 (manu) change FormA.MODETIRAGE; any other value leaves it as it was.
        Select Case CHOIXMODETIRAGE
            Case "0"
                FormA.MODETIRAGE = "auto"
            Case "1"
                FormA.MODETIRAGE = "manu"
        End Select
        'Chrono actif
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            SaveSetting("Autostat", "Layout", "CA", "1")
            ' DA holds the entered seconds plus 8038, e.g. 60 is saved as " 8098" (Str adds a
            ' leading space), while FormA.TEMPS takes the raw 60; non-numeric text gives Val 0, so
            ' 8038 is stored.
            SaveSetting("Autostat", "Layout", "DA", Str(Val(Duree.Text) + 8038))
            FormA.TEMPS = Val(Duree.Text)
            FormA.chrono.Text = Duree.Text & " s"
            FormA.TRestantText.Text = "Chrono : " & FormA.chrono.Text
            FormA.CHRONOACTIF = True
        Else
            SaveSetting("Autostat", "Layout", "CA", "0")
            FormA.CHRONOACTIF = False
            ' Turning the timer off also stops FormA.Timer1, whereas turning it on only sets the
            ' flag and texts and leaves Timer1 untouched.
            FormA.Timer1.Enabled = False
            FormA.chrono.Text = "off"
            FormA.TRestantText.Text = "Chrono : inactif"
        End If
        'sons
        If CheckBoxSons.CheckState = System.Windows.Forms.CheckState.Checked Then
            SaveSetting("Autostat", "Layout", "JSO", "1")
            FormA.SONACTIF = True
        Else
            SaveSetting("Autostat", "Layout", "JSO", "0")
            FormA.SONACTIF = False
        End If
        ' The CheckState value (0 unchecked, 1 checked, 2 indeterminate) is assigned directly to
        ' FormA's flag.
        FormA.MASQUERLETTRESECONDJOUEUR = Check2.CheckState
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            SaveSetting("Autostat", "Layout", "MA", "1")
            'Afficher masque 1du joueur
        Else
            SaveSetting("Autostat", "Layout", "MA", "0")
        End If
        ' Covers appear only when the box is both checked and enabled; otherwise all fourteen
        ' Mask1 and Mask2 covers are hidden.
        If Check2.CheckState = CheckState.Checked And Check2.Enabled = True Then
            'Masquer toutes les lettres
            If Int(FormA.N / 2) = FormA.N / 2 Then
                'joueur 2
                For i = 0 To 6
                    ' Even N, e.g. 4 where Int(4/2) = 2 equals 4/2, shows the seven Mask2 covers
                    ' and hides Mask1; odd N such as 3 compares 1 with 1.5 and takes the other
                    ' branch.
                    FormA.Mask1(i).Visible = False
                    FormA.Mask2(i).Visible = True
                Next i
            Else
                'joueur 1
                For i = 0 To 6
                    FormA.Mask2(i).Visible = False
                    FormA.Mask1(i).Visible = True
                Next i
            End If 'If Int(N / 2) = N / 2 Then
        Else
            For i = 0 To 6
                FormA.Mask1(i).Visible = False
                FormA.Mask2(i).Visible = False
            Next i
            '---------------------------------------------
        End If 'masquer lettres
        ' VF stores the CheckState value itself, so a checked box is saved as 1.
        SaveSetting("Autostat", "Layout", "VF", Veri.CheckState)
        If Veri.CheckState = System.Windows.Forms.CheckState.Checked Then
            FormA.VERIFICATION = True
        Else
            FormA.VERIFICATION = False
        End If

        If CheckBoxFondPerso.Checked = True Then
            FormA.CHOIX_COULEUR_PERSO_FOND = True
        Else
            FormA.CHOIX_COULEUR_PERSO_FOND = False
        End If
        ' The two custom-colour flags are saved as Boolean text ("True"/"False"), unlike the
        ' "0"/"1" strings used for the other switches.
        SaveSetting("Autostat", "Layout", "CCPF", FormA.CHOIX_COULEUR_PERSO_FOND.ToString)
        If CheckCouleurTexte.Checked = True Then
            FormA.CHOIX_COULEUR_PERSO_TEXTE = True
        Else
            FormA.CHOIX_COULEUR_PERSO_TEXTE = False
        End If
        SaveSetting("Autostat", "Layout", "CCPT", FormA.CHOIX_COULEUR_PERSO_TEXTE.ToString)

        ' Colours are read from the BackColor of the two swatch boxes and saved as ARGB integers,
        ' e.g. opaque white becomes -1.
        FormA.COULEUR_PERSO_FOND = TextCouleurFond.BackColor
        FormA.COULEUR_PERSO_TEXTE = TextCouleurTexte.BackColor
        SaveSetting("Autostat", "Layout", "CPF", FormA.COULEUR_PERSO_FOND.ToArgb.ToString())
        SaveSetting("Autostat", "Layout", "CPT", FormA.COULEUR_PERSO_TEXTE.ToArgb.ToString())
        ' The scheme index selects one of FormA's col0 to col6 routines below; a value outside 0
        ' to 6 is still saved but applies no scheme.
        FormA.CHOIXCOULEUR = CHOIXCOULEUR
        FormA.IMAGE_FOND = IMAGEFOND
        SaveSetting("Autostat", "Layout", "IMG", IMAGEFOND)
        SaveSetting("Autostat", "Layout", "CC", FormA.CHOIXCOULEUR)
        Select Case FormA.CHOIXCOULEUR ' Pilote le traitement du dessin
            Case "0"
                FormA.col0()
            Case "1"
                FormA.col1()
            Case "2"
                FormA.col2()
            Case "3"
                FormA.col3()
            Case "4"
                FormA.col4()
            Case "5"
                FormA.col5()
            Case "6"
                FormA.col6()
        End Select
        'Couleur du fond grille
        SaveSetting("Autostat", "Layout", "CFG", CHOIXCOULEUR_FG)
        ' Only 1 (image cleared) and 2 (marble image loaded from Images-Cases beside the
        ' executable) change the grid background; Bitmap.FromFile throws if that file is absent.
        Select Case CHOIXCOULEUR_FG
            Case "1"
                'blanc
                FormA.Image2.Image = Nothing
            Case "2"
                'marbre
                FormA.Image2.Image = System.Drawing.Bitmap.FromFile(IO.Path.Combine(My.Application.Info.DirectoryPath, "Images-Cases", "Fond_Grille.jpg"))
        End Select

        'Style jetons
        SaveSetting("Autostat", "Layout", "STJ", STYLEJETONS)

        FormA.TIRAGE_ALEATOIRE_OK = 0
        SaveSetting("Autostat", "Layout", "CNVV", Text1.Text)
        SaveSetting("Autostat", "Layout", "CNCC", Text2.Text)
        ' The counts are saved as typed but applied through Val, so non-numeric text becomes 0 in
        ' FormA while the raw text stays stored.
        FormA.MINIVOYELLE = Val(Text1.Text)
        FormA.MINICONSONE = Val(Text2.Text)
        '-------------------------------------------------
        If PARTIECHANGEE = True Or FormA.N = 0 Then
            FormA.LANCERDEBUTJEU = True ' the new game starts once the dialog closes (Options1_FormClosed)
            ' This block runs only for a changed game or when no game has started (N = 0);
            ' otherwise names and the opponent choice are neither applied nor saved.
            FormA.JOUEUR1 = NomJoueur(1).Text
            FormA.JOUEUR2 = NomJoueur(2).Text
            ' A STATUTLICENCE of 2 forces the computer opponent off without writing JCO; otherwise
            ' the CheckState converts to Boolean, checked giving True.
            If FormA.STATUTLICENCE <> 2 Then
                FormA.JEUCONTREORDI = CBJeuContreOrdi.CheckState
                SaveSetting("Autostat", "Layout", "JCO", CBJeuContreOrdi.CheckState)
            Else
                FormA.JEUCONTREORDI = False
            End If
            If FormA.JEUCONTREORDI = True Then
                ' With the computer opponent on, the second name is forced to "Ordi" and CNB is
                ' not written, so the last human name stays stored for when the box is later
                ' unchecked.
                NomJoueur(2).Text = "Ordi"
                FormA.JOUEUR2 = "Ordi"
            Else
                SaveSetting("Autostat", "Layout", "CNB", NomJoueur(2).Text)
            End If
            SaveSetting("Autostat", "Layout", "CNA", NomJoueur(1).Text)
            ' Names reach FormA's labels and fields only after the "Ordi" override, so both show
            ' the final second name.
            FormA.Njoueur(1).Text = NomJoueur(1).Text
            FormA.Njoueur(2).Text = NomJoueur(2).Text
            FormA.JOUEUR1 = NomJoueur(1).Text
            FormA.JOUEUR2 = NomJoueur(2).Text
        End If '-----------------------------------------------------------
        '---------------------------------------
        FormA.NIVEAUJEU = TrackBarNiveau.Value

        ' The level is applied and saved whether or not the game changed.
        SaveSetting("Autostat", "Layout", "NJE", TrackBarNiveau.Value)
        If CheckDicoSimp.CheckState = System.Windows.Forms.CheckState.Checked Then
            SaveSetting("Autostat", "Layout", "DICS", "1")
            FormA.CHOIXDICOSIMPLIFIE = True
        Else
            SaveSetting("Autostat", "Layout", "DICS", "0")
            FormA.CHOIXDICOSIMPLIFIE = False
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Closes without applying or saving anything.
        Me.Close()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Each tab index opens its own topic in the compiled help file; an index beyond 3 shows no
        ' help.
        Select Case Me.TabControl1.SelectedIndex
            Case 0
                Help.ShowHelp(Me, "aide-torbevel.chm", HelpNavigator.Topic, "html/aideOptionOngletGeneral.htm")
            Case 1
                Help.ShowHelp(Me, "aide-torbevel.chm", HelpNavigator.Topic, "html/aideOptionOngletGrillel.htm")
            Case 2
                Help.ShowHelp(Me, "aide-torbevel.chm", HelpNavigator.Topic, "html/aideOptionOngletJeu.htm")
            Case 3
                Help.ShowHelp(Me, "aide-torbevel.chm", HelpNavigator.Topic, "html/aideOptionOngletAspect.htm")
        End Select

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Presets the second radio button, the computer opponent and level 3; if the box was
        ' unchecked, its CheckedChanged handler runs and locks the second name.
        Option1(1).Checked = True
        CBJeuContreOrdi.Checked = True
        TrackBarNiveau.Value = 3
    End Sub

    Private Sub CBJeuContreOrdi_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub Duree_TextChanged(sender As Object, e As EventArgs) Handles Duree.TextChanged

    End Sub

    Private Sub _NomJoueur_1_TextChanged(sender As Object, e As EventArgs) Handles _NomJoueur_1.TextChanged
        ' The match is exact, unlike the second box: a first player named "Ordi" is replaced by
        ' the saved CNA name or a default, keeping "Ordi" for the second seat.
        If _NomJoueur_1.Text = "Ordi" Then
            _NomJoueur_1.Text = GetSetting("Autostat", "Layout", "CNA", "Hélène")

        End If

    End Sub

    Private Sub _NomJoueur_2_TextChanged(sender As Object, e As EventArgs) Handles _NomJoueur_2.TextChanged
        ' Any casing or surrounding spaces of "ordi" become "Ordi" and the opponent box is
        ' checked; the Text change raises this handler once more, which then sets the same values
        ' again.
        If Trim(LCase(_NomJoueur_2.Text)) = "ordi" Then
            _NomJoueur_2.Text = "Ordi"
            CBJeuContreOrdi.Checked = True
        End If
    End Sub

    Private Sub CBJeuContreOrdi_CheckedChanged_1(sender As Object, e As EventArgs) Handles CBJeuContreOrdi.CheckedChanged
        ' Checked locks the second name to "Ordi" and bolds the label of the current level (1 to
        ' 5); unchecked restores the saved CNB name or a default, unlocks the box and sets every
        ' level label back to regular.
        If CBJeuContreOrdi.Checked = True Then
            Me._NomJoueur_2.Text = "Ordi"
            NomJoueur(2).Text = _NomJoueur_2.Text
            Me._NomJoueur_2.ReadOnly = True
            ' Each new Font copies the control's current font with only the style changed.
            CBJeuContreOrdi.Font = New Font(Me.CBJeuContreOrdi.Font, FontStyle.Bold)
            Select Case TrackBarNiveau.Value
                Case 5
                    Lbniv5.Font = New Font(Me.Lbniv5.Font, FontStyle.Bold)
                Case 4
                    Lbniv4.Font = New Font(Me.Lbniv4.Font, FontStyle.Bold)
                Case 3
                    Lbniv3.Font = New Font(Me.Lbniv3.Font, FontStyle.Bold)
                Case 2
                    Lbniv2.Font = New Font(Me.Lbniv2.Font, FontStyle.Bold)
                Case 1
                    Lbniv1.Font = New Font(Me.Lbniv1.Font, FontStyle.Bold)
            End Select
        Else
            Me._NomJoueur_2.Text = GetSetting("Autostat", "Layout", "CNB", "Thomas")
            NomJoueur(2).Text = _NomJoueur_2.Text
            Me._NomJoueur_2.ReadOnly = False
            CBJeuContreOrdi.Font = New Font(Me.CBJeuContreOrdi.Font, FontStyle.Regular)
            Me.Lbniv5.Font = New Font(Me.Lbniv5.Font, FontStyle.Regular)
            Me.Lbniv4.Font = New Font(Me.Lbniv4.Font, FontStyle.Regular)
            Me.Lbniv3.Font = New Font(Me.Lbniv3.Font, FontStyle.Regular)
            Me.Lbniv2.Font = New Font(Me.Lbniv2.Font, FontStyle.Regular)
            Me.Lbniv1.Font = New Font(Me.Lbniv1.Font, FontStyle.Regular)
        End If

    End Sub

    Private Sub ComboGrille_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboGrille.SelectedIndexChanged
        ' Indexes 0 to 10 map to layout names for dessinergrille; any other index, including -1,
        ' draws "Etoile".
        Select Case ComboGrille.SelectedIndex
            Case 0
                'Default
                dessinergrille("Defaut")


            Case 1
                'Etoile
                dessinergrille("Etoile")


            Case 2
                'Carrefour

                dessinergrille("Carrefour")


            Case 3
                'Excentrique
                dessinergrille("Excentrique")
            Case 4
                'losange
                dessinergrille("Losange")
            Case 5
                dessinergrille("Quadruples")
            Case 6
                dessinergrille("Megaprime")
            Case 7
                dessinergrille("Péripherie")
            Case 8
                dessinergrille("Parcimonie")
            Case 9
                dessinergrille("Couronne")
            Case 10
                dessinergrille("SansPrime")
            Case Else
                dessinergrille("Etoile")

        End Select
        ' Moves Picturefond_blanc to the back of its container's z-order, behind the other
        ' controls.
        Picturefond_blanc.SendToBack()
    End Sub

End Class
