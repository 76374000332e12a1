''' <summary>The computer's moves: a duplicate round against it, its move in a normal game, and the log that shows it.</summary>
Public Class ComputerTests
  <Fact>
  Public Sub ADuplicateRoundKeepsTheBetterMoveAndDrawsTheNextRack()
    Dim Main = Program()
    Run(Sub()
          ' The menu puts the player first and the computer second. A rack without a blank spares
          ' the box that asks for the blank's letter.
          Do
            NewGame(Main, Main.DuplicateToolStripMenuItem)
          Loop While RackOf(Main, Main.HDR1).Contains("?")
          Assert.Equal("duplicate", Main.MODEJEU)
          Assert.Equal({"Ordi", Main.JOUEUR1 & " joue"}, {Main.JOUEUR2, Main.Label12.Text})
          ' The player lays the best move that a search with the full dictionary finds.
          Dim G = Grid(Main)
          Assert.True(G.TrouveSolution(RackOf(Main, Main.HDR1)) > 0)
          Dim Best = G.GetSolution(5)
          Lay(Main, Best)
          Boxes.Clear()
          Main.Button1.PerformClick()
          Pump(200)

          ' Round 1: the player's move scored as the search scores it, the computer's own move, and
          ' only the better of the two on the board (the computer's on a tie).
          Dim Score = Field(Of Short(,))(Main, "SCORE"), Histo = Field(Of String(,,))(Main, "HISTORIQUE")
          Assert.Equal(Best.Pts, Score(1, 1))
          Assert.True(Score(1, 2) > 0)
          Assert.Equal(CStr(Score(1, 1)), Main.Label1(1).Text)
          Assert.Equal(CStr(Score(1, 2)), Main.Label1(2).Text)
          Assert.Contains(Boxes, Function(T) T.Contains("Ordi marque " & Score(1, 2) & " points avec " & Histo(3, 1, 2)))
          Dim Kept = If(Score(1, 1) > Score(1, 2), 1, 2)
          Dim Word = Histo(3, 1, Kept), Pos = Histo(2, 1, Kept)
          Dim First As New Drawing.Point(CInt(Mid(Pos, 2, 2)), CInt(Mid(Pos, 4, 2)))
          Dim Notation = If(Pos(0) = "H"c, Chr(64 + First.Y) & First.X, First.X & Chr(64 + First.Y))
          Assert.Equal(Word, BoardAlong(Main, Notation, Word.Length))
          Assert.Equal(Word.Length, Field(Of String(,))(Main, "B").Cast(Of String)().Count(Function(L) L <> ""))
          ' Round 2 starts on a new rack of seven tiles.
          Assert.Equal({2, "Coup n° 2"}, {CInt(Main.N), Main.CoupN.Text})
          Assert.Equal(7, RackOf(Main, Main.HDR1).Length)
        End Sub)
    ' Back to a normal game: the menu saves the mode that the next start reads.
    Run(Sub() NewGame(Main, Main.PartieLibreToolStripMenuItem))
  End Sub

  <Fact>
  Public Sub ADuplicateGameAgainstTheComputerEndsAndStaysEnded()
    Dim Main = Program()
    Run(Sub()
          NewGame(Main, Main.DuplicateToolStripMenuItem)
          Retirer(Main, Sac(Main))
          ' The player passes every round: the computer plays its rack out, or finds no word.
          For Round = 1 To 20
            If Main.FIN_PARTIE Then Exit For
            Main.Button3.PerformClick()
            Pump(100)
          Next
          Assert.True(Main.FIN_PARTIE)
          Assert.Contains(Boxes, Function(T) T.Contains("Fin de la partie"))
          Assert.False(Main.Button1.Enabled Or Main.Button2.Enabled Or Main.Button3.Enabled Or Main.Timer1.Enabled)
        End Sub)
    Run(Sub() NewGame(Main, Main.PartieLibreToolStripMenuItem))
  End Sub

  <Theory>
  <InlineData(True)>
  <InlineData(False)>
  Public Sub InANormalGameTheComputerPlaysTheMoveItsSearchFindsAndPassesTheTurn(Simplifie As Boolean)
    Dim Main = Program()
    Run(Sub()
          ' "Interdire à Ordi de jouer des mots peu usités", on the page that Préférences > Jeu shows.
          Dim Montree As TabPage = Nothing
          Preferences(Main.JeuToolStripMenuItem, Sub(Dialogue)
                                                   Montree = Dialogue.TabControl1.TabPages.Cast(Of TabPage)().Single(Function(P) P.Visible)
                                                   Dialogue.CheckDicoSimp.Checked = Simplifie
                                                 End Sub)
          Assert.Equal("TabPage3", Montree.Name)
          ' Whoever the draw names first, the player is to move: the computer has played its first
          ' move already, or plays it once the player passes.
          NewGame(Main, Main.PartieLibreToolStripMenuItem)
          Dim Ordi = If(Main.JOUEUR1 = "Ordi", 1, 2)
          Dim OrdiTop = If(Ordi = 1, Main.HDR1, Main.HDR2)
          Assert.NotEqual("Ordi", Main.JOUEURCOURANT)
          ' The move that the computer's search finds on this board with its rack, at its level.
          Dim G = Grid(Main)
          G.DicoSimplifie = Simplifie And Main.NIVEAUJEU <> 5
          Assert.True(G.TrouveSolution(RackOf(Main, OrdiTop)) > 0)
          Dim Expected = G.GetSolution(Main.NIVEAUJEU)
          Dim Before = DirectCast(Field(Of String(,))(Main, "B").Clone(), String(,))
          Dim Points = CInt(Main.Label1(Ordi).Text)

          Main.Button3.PerformClick()
          Pump(200)

          ' Its word lies where the search put it, its tiles on the empty squares only, and it
          ' scores the search's points.
          Assert.Equal(UCase(Expected.Mot), BoardAlong(Main, Expected.Pos, Expected.Mot.Length))
          Dim Laid = Squares(Expected.Pos, Expected.Mot.Length).Where(Function(P) Before(P.X, P.Y) = "").Count()
          Dim B = Field(Of String(,))(Main, "B")
          Assert.Equal(Before.Cast(Of String)().Count(Function(L) L <> "") + Laid, B.Cast(Of String)().Count(Function(L) L <> ""))
          Assert.Equal(Points + Expected.Pts, CInt(Main.Label1(Ordi).Text))
          ' The turn is the player's again, the computer's rack refilled.
          Assert.NotEqual("Ordi", Main.JOUEURCOURANT)
          Assert.True(Main.Button1.Enabled)
          Assert.Equal(7, RackOf(Main, OrdiTop).Length)
        End Sub)
  End Sub

  <Fact>
  Public Sub WhenTheComputersReplayedMoveEndsTheGameTheNextGamesChronoRuns()
    Dim Main = Program()
    Run(Sub()
          ' The computer's move undone, JOUER has it play again: with the bag empty and E and T
          ' left on its rack, its first move lays both and ends the game.
          NormalGameAfterTheComputersMove(Main)
          Main.Button5.PerformClick()
          Assert.Equal("Ordi", Main.JOUEURCOURANT)
          Donner(Main, "ET")
          Retirer(Main, Sac(Main))
          Sortir(Main, 2)
          Main.Button1.PerformClick()
          Assert.True(Main.FIN_PARTIE)
          ' The chrono of the next game counts down.
          NewGame(Main, Main.EntraînementToolStripMenuItem)
          Pump(2500)
          Assert.True(Val(Main.chrono.Text) < Main.TEMPS, Main.chrono.Text)
        End Sub)
    Run(Sub() NewGame(Main, Main.PartieLibreToolStripMenuItem))
  End Sub

  <Fact>
  Public Sub TheMoveLogShowsTheComputersMove()
    Dim Main = Program()
    Run(Sub()
          NormalGameAfterTheComputersMove(Main)
          Main.DetailPartie.PerformClick()
          Pump(100)
          ' The computer's move is the first (it began) or the second (after the player's pass):
          ' its line gives the rack, the word on the board, where it lies and its points.
          Dim Move = If(Main.JOUEUR1 = "Ordi", 1, 2)
          Dim Log = Global.LorneBex.My.MyProject.Forms.Form4
          Assert.True(Log.Visible)
          Dim Line = Log.Text1.Lines.Single(Function(L) L.StartsWith(Right(Str(Move), 2) & ":")).Split(" "c).Where(Function(S) S <> "").ToArray()
          Assert.Equal("Ordi", Line(1))
          Assert.Equal(Line(3), BoardAlong(Main, Line(4), Line(3).Length))
          Assert.Equal(Main.Label1(Move).Text, Line(5))
          Assert.Equal(Line(5), Line(6))
          Log.Close()
        End Sub)
  End Sub
End Class
