Imports System.Drawing
Imports System.Reflection

''' <summary>The options dialog: what its handlers set reaches what OK saves and FormA applies.</summary>
Public Class OptionsTests
  ''' <summary>
  ''' Clearing the My.Forms default instance makes the next read build a new dialog, so each test
  ''' starts from the controls' initial values and not from what an earlier test left; the pump lets
  ''' its Load run.
  ''' </summary>
  Private Shared Function OpenOptions() As Options1
    Global.LorneBex.My.MyProject.Forms.Options1 = Nothing
    Dim Dialog = Global.LorneBex.My.MyProject.Forms.Options1
    Dialog.Show()
    Pump(300)
    Return Dialog
  End Function

  ''' <summary>
  ''' Label has no PerformClick, so the protected OnClick is invoked through reflection to raise the
  ''' control's Click handlers.
  ''' </summary>
  Private Shared Sub Click(Target As Control)
    GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
  End Sub

  <Fact>
  Public Sub DefaultValuesReachOkAndTheGame()
    Dim Main = StartProgram()
    Run(Sub()
          Dim Dialog = OpenOptions()
          Dialog.Option2(1).Checked = True
          Dialog.Check1.Checked = False
          Dialog.Duree.Text = "30"
          Dialog.Veri.Checked = False
          Dialog.Text1.Text = "4"
          Dialog.CheckDicoSimp.Checked = False
          Dialog.TabControl1.SelectedTab = Dialog.TabPage3
          Pump(200)
          ' Each value changed above differs from what the assertions expect, so they pass only if
          ' Button5 puts those values back before OK saves.
          Dialog.Button5.PerformClick()
          Dialog.Button1.PerformClick()
          Pump(300)
          Assert.Equal("0", GetSetting("Autostat", "Layout", "TMD"))
          ' DA is stored with 8038 added, so 600 seconds is saved as 8638.
          Assert.Equal(600, Val(GetSetting("Autostat", "Layout", "DA")) - 8038)
          Assert.Equal("1", GetSetting("Autostat", "Layout", "DICS"))
          Assert.Equal("auto", Main.MODETIRAGE)
          Assert.True(Main.CHRONOACTIF)
          Assert.Equal(600, CInt(Main.TEMPS))
          Assert.True(Main.VERIFICATION)
          Assert.Equal(2, CInt(Main.MINIVOYELLE))
        End Sub)
  End Sub

  <Fact>
  Public Sub OkStartsTheNewGameAtOnce()
    Dim Main = Program()
    Run(Sub()
          ' A game with a move already made puts letters on the board, so an empty board below
          ' shows that OK really began a new game.
          NormalGameAfterTheComputersMove(Main)
          Preferences(Main.preferences, Sub(Dialogue) Dialogue.Option1(2).Checked = True)
          Assert.Equal({"duplicate", "0", "0"}, {Main.MODEJEU, Main.Label1(1).Text, Main.Label1(2).Text})
          Assert.Equal(0, Field(Of String(,))(Main, "B").Cast(Of String)().Count(Function(L) L <> ""))
          ' RANGLETTRE at 7 means only the first rack's seven tiles have been drawn from the bag.
          Assert.Equal({7, 7}, {RackOf(Main, Main.HDR1).Length, CInt(Main.RANGLETTRE)})
        End Sub)
    ' Puts back a normal game, because later tests reuse this same program through Program.
    Run(Sub() NewGame(Main, Main.PartieLibreToolStripMenuItem))
  End Sub

  <Fact>
  Public Sub AnnulerLeavesTheColourAndPictureAsTheyWere()
    Dim Main = Program()
    Dim Image = IO.Path.Combine(Global.LorneBex.My.Application.Info.DirectoryPath, "Images-Cases", "Fond_Grille.jpg")
    Run(Sub()
          Dim Couleur = Main.CHOIXCOULEUR
          ' Another colour and a picture chosen (its file dialog answered with a path), then Annuler.
          Preferences(Main.AspectSonsToolStripMenuItem, Sub(Dialogue)
                                                          ' Adding one and taking the result mod 7 always
                                                          ' ticks a colour other than the current one,
                                                          ' wrapping 6 to 0; for example, Couleur "3" ticks
                                                          ' Option4(4).
                                                          Dialogue.Option4((Val(Couleur) + 1) Mod 7).Checked = True
                                                          Answer = Function(Box)
                                                                     If TypeOf Box Is Options1 Then Return True
                                                                     ' The file dialog takes the path typed into its
                                                                     ' editable combo box, the only one with DropDown
                                                                     ' style.
                                                                     Box.Controls.OfType(Of ComboBox)().First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown).Text = Image
                                                                     Return False
                                                                   End Function
                                                          Dialogue.BtRevers.PerformClick()
                                                        End Sub, Ok:=False)
          Assert.Equal({Couleur, ""}, {GetSetting("Autostat", "Layout", "CC"), GetSetting("Autostat", "Layout", "IMG", "")})
          ' The next OK, with nothing changed, keeps them as they were.
          Preferences(Main.AspectSonsToolStripMenuItem, Sub(Dialogue) Exit Sub)
          Assert.Equal({Couleur, ""}, {Main.CHOIXCOULEUR, Main.IMAGE_FOND})
        End Sub)
  End Sub

  <Fact>
  Public Sub ALayoutChosenWithTheKeyboardIsTheNewGames()
    Dim Main = StartProgram()
    Run(Sub()
          ' The list opened, Down twice (Carrefour), Return, as a user does; then OK and Yes.
          Preferences(Main.GrilleToolStripMenuItem, Sub(Dialogue)
                                                      ' SendKeys goes to whatever has focus, so the combo
                                                      ' is focused and its list opened first; the pumps
                                                      ' let the list show and the selection handlers run.
                                                      Dialogue.ComboGrille.Focus()
                                                      Dialogue.ComboGrille.DroppedDown = True
                                                      Pump(200)
                                                      SendKeys.SendWait("{DOWN}{DOWN}{ENTER}")
                                                      Pump(200)
                                                    End Sub)
          Assert.Equal({"2", "2"}, {CStr(Main.TYPEDEPLATEAU), GetSetting("Autostat", "Layout", "CP")})
        End Sub)
  End Sub

  <Fact>
  Public Sub ALevelLabelSetsTheComputersLevel()
    Dim Main = StartProgram()
    Run(Sub()
          Dim Dialog = OpenOptions()
          Dialog.CBJeuContreOrdi.Checked = True
          ' Clicking level 5 and then level 1 checks that the later click wins: only its label is
          ' bold, and its number is what OK saves.
          Click(Dialog.Lbniv5)
          Click(Dialog.Lbniv1)
          Assert.True(Dialog.Lbniv1.Font.Bold)
          Assert.False(Dialog.Lbniv5.Font.Bold)
          Dialog.Button1.PerformClick()
          Pump(300)
          Assert.Equal(1, CInt(Main.NIVEAUJEU))
          Assert.Equal("1", GetSetting("Autostat", "Layout", "NJE"))
        End Sub)
  End Sub

  <Fact>
  Public Sub AColourChosenBecomesTheBoardsBackground()
    Dim Main = StartProgram()
    Dim Chosen = Color.FromArgb(255, 10, 120, 200)
    Run(Sub()
          Dim Dialog = OpenOptions()
          Dialog.CheckBoxFondPerso.Checked = False
          ' Every box except the options dialog is taken to be the colour dialog: its colour is
          ' set, then its own OK button is pressed so that it returns that colour.
          Answer = Function(Box)
                     If TypeOf Box Is Options1 Then Return False
                     Dialog.ColorDialog1.Color = Chosen
                     Box.Controls.OfType(Of Button)().First(Function(B) B.Text = "OK").PerformClick()
                     Return True
                   End Function
          Click(Dialog.TextCouleurFond)
          ' Reset so that later boxes are not answered as the colour dialog.
          Answer = Nothing
          ' Choosing a colour ticks the custom background box again, though it was unticked above.
          Assert.True(Dialog.CheckBoxFondPerso.Checked)
          Dialog.Button1.PerformClick()
          Pump(300)
          ' The colour is saved as its signed ARGB value: alpha 255 makes 0xFF0A78C8 negative, so
          ' the saved text is -16090936.
          Assert.Equal(Chosen.ToArgb().ToString(), GetSetting("Autostat", "Layout", "CPF"))
          Assert.Equal(Chosen.ToArgb(), Main.Panel1.BackColor.ToArgb())
        End Sub)
  End Sub
End Class
