''' <summary>
''' Starts the program fresh and checks that the window shows, seven tiles lie on the rack at
''' HAUTDURACK, and DicoSimp is loaded.
''' </summary>
Public Class StartTests
  <Fact>
  Public Sub TheProgramStartsOnADrawnGame()
    Dim Main = StartProgram()
    Run(Sub()
          Assert.True(Main.Visible)
          Assert.Equal(7, Enumerable.Range(0, Main.NBJETONTOTAL).Count(Function(I) Main.TESTJETONSURRACK(I, Main.HAUTDURACK)))
          Assert.NotNull(ModMain.DicoSimp)
        End Sub)
  End Sub
End Class
