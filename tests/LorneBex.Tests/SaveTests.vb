''' <summary>A game saved and opened again; the menus stay behind the full-version check, the test calls what they call.</summary>
Public Class SaveTests
  ''' <summary>What a player sees of a game: mode, move, players, scores, history, and every drawn tile.</summary>
  Private Shared Function Seen(Main As FormA) As String
    Dim Histo = Field(Of String(,,))(Main, "HISTORIQUE"), B = Field(Of String(,))(Main, "B")
    Dim Tiles = Enumerable.Range(0, Main.RANGLETTRE).Select(Function(K) Main.Rack(K)).
      Select(Function(T) $"{T.Tag}@{T.Left},{T.Top} {T.Visible} {T.Enabled}").OrderBy(Function(T) T)
    Return String.Join(" ", Main.MODEJEU, Main.N, Main.JOUEUR1, Main.JOUEUR2, Main.JOUEURCOURANT, Main.Label12.Text, Main.Label1(1).Text, Main.Label1(2).Text,
                       String.Concat(B.Cast(Of String)().Select(Function(L) If(L = "", ".", L))),
                       String.Join("|", Histo.Cast(Of String)()), String.Join(" ", Tiles))
  End Function

  <Fact>
  Public Sub AGameSavedAndOpenedAgainComesBackWithItsBoardScoresAndRacks()
    Dim Main = Program()
    Dim File = IO.Path.Combine(IO.Path.GetTempPath(), "tests-ordi.nor")
    Run(Sub()
          NormalGameAfterTheComputersMove(Main)
          ' In the trial version both menu items refuse.
          Boxes.Clear()
          Main.enregistrer.PerformClick()
          Main.ouvrir.PerformClick()
          Assert.Equal(2, Boxes.Where(Function(T) T.Contains("n'est disponible qu'avec la version complète")).Count())

          Main.SaveFile(File)
          Dim Saved = Seen(Main)
          NewGame(Main, Main.PartieLibreToolStripMenuItem)
          Assert.NotEqual(Saved, Seen(Main))
          ' What ouvrir_Click does with the file chosen.
          Main.initialisation(False)
          Main.OpenFile(File)
          Assert.False(Main.CCANCEL)
          Main.ConfigurerJeu()
          Main.ChangerTrait(Main.N)
          Main.LancerChrono()
          Assert.Equal(Saved, Seen(Main))
        End Sub)
    IO.File.Delete(File)
  End Sub

  <Fact>
  Public Sub AFileThatIsNoSavedGameIsRefusedAndChangesNothing()
    Dim Main = Program()
    Dim File = IO.Path.Combine(IO.Path.GetTempPath(), "tests-ordi.tco")
    IO.File.WriteAllText(File, """Hélène"",""Ordi""" & vbCrLf)
    Run(Sub()
          NormalGameAfterTheComputersMove(Main)
          Dim Before = Seen(Main)
          Main.OpenFile(File)
          Assert.True(Main.CCANCEL)
          Assert.Equal(Before, Seen(Main))
        End Sub)
    IO.File.Delete(File)
  End Sub
End Class
