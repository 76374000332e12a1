Imports System.Drawing
Imports System.Reflection

''' <summary>The options dialog: what its handlers set reaches what OK saves and FormA applies.</summary>
Public Class OptionsTests
  Private Shared Function OpenOptions() As Options1
    Global.LorneBex.My.MyProject.Forms.Options1 = Nothing
    Dim Dialog = Global.LorneBex.My.MyProject.Forms.Options1
    Dialog.Show()
    Pump(300)
    Return Dialog
  End Function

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
          Dialog.Button5.PerformClick()
          Dialog.Button1.PerformClick()
          Pump(300)
          Assert.Equal("0", GetSetting("Autostat", "Layout", "TMD"))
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
  Public Sub ALevelLabelSetsTheComputersLevel()
    Dim Main = StartProgram()
    Run(Sub()
          Dim Dialog = OpenOptions()
          Dialog.CBJeuContreOrdi.Checked = True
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
          Answer = Function(Box)
                     If TypeOf Box Is Options1 Then Return False
                     Dialog.ColorDialog1.Color = Chosen
                     Box.Controls.OfType(Of Button)().First(Function(B) B.Text = "OK").PerformClick()
                     Return True
                   End Function
          Click(Dialog.TextCouleurFond)
          Answer = Nothing
          Assert.True(Dialog.CheckBoxFondPerso.Checked)
          Dialog.Button1.PerformClick()
          Pump(300)
          Assert.Equal(Chosen.ToArgb().ToString(), GetSetting("Autostat", "Layout", "CPF"))
          Assert.Equal(Chosen.ToArgb(), Main.Panel1.BackColor.ToArgb())
        End Sub)
  End Sub
End Class
