''' <summary>
''' The jobs of a game through the main window's buttons and menus: Jouer (Button1), Changer
''' (Button2), Passer (Button3), Reposer (Button4), Retour (Button5). A new normal game between two
''' players starts with JOUEUR1 on the first rack (HDR1), move N = 2 (recorded under N - 1 = 1).
''' </summary>
<Collection("Jeu")>
Public Class GameTests
  Private ReadOnly Main As FormA

  Public Sub New(P As Partie)
    Main = P.Main
  End Sub

  <Fact>
  Public Sub AWordLaidOnTheBoardIsPlayedAndScored()
    Run(Sub()
          NouvellePartie(Main)
          Assert.Equal(Main.JOUEUR1, Main.JOUEURCOURANT)
          Assert.Equal("Coup n° 1", Main.CoupN.Text)
          Donner(Main, "MAISON")
          Dim Garde = Lettres(Main).Substring(6)
          Mot(Main, "MAISON", 6, 8)
          Main.Button1.PerformClick()
          ' N lies on a letter x4 square (11, 8): 2 + 1 + 1 + 1 + 1 + 2 * 4.
          Assert.Equal({"H0608", "MAISON", "14", "14"}, {Histo(Main, 2, 1), Histo(Main, 3, 1), Histo(Main, 6, 1), Histo(Main, 7, 1)})
          Assert.Equal("14", Main.Label1(1).Text)
          Assert.Equal("MAISON", String.Concat(Enumerable.Range(6, 6).Select(Function(X) Grille(Main, X, 8))))
          ' The rack kept one letter and drew six, noted under the next move for the log and the undo.
          Assert.Equal(Garde, Histo(Main, 0, 3))
          Assert.Equal(6, Histo(Main, 1, 3).Length)
          Assert.Equal(Tri(Garde & Histo(Main, 1, 3)), Tri(Lettres(Main, Main.HDR1)))
          ' The turn goes to the second player.
          Assert.Equal(3, Main.N)
          Assert.Equal(Main.JOUEUR2, Main.JOUEURCOURANT)
          Assert.Equal(Main.HDR2, CInt(Main.HAUTDURACK))
          Assert.Equal("Coup n° 2", Main.CoupN.Text)
        End Sub)
  End Sub

  <Fact>
  Public Sub MisplacedTilesArePlayedAgainAndAWrongWordLosesTheTurn()
    Run(Sub()
          NouvellePartie(Main)
          Donner(Main, "NOSIAM")
          Dim Rack = Tri(Lettres(Main))
          Mot(Main, "NO", 1, 1)
          Main.Button1.PerformClick()
          Assert.Contains(Boxes, Function(B) B.Contains("Lettres mal placées"))
          Assert.Equal("", Grille(Main, 1, 1))
          Assert.Equal({2, 1}, {CInt(Main.N), CInt(Main.TOURSJOUEUR)})
          ' Same player: Reposer takes the tiles back, then the player lays them again.
          Main.Button4.PerformClick()
          Assert.Equal(Rack, Tri(Lettres(Main)))
          Mot(Main, "NOSIAM", 6, 8)
          Main.Button1.PerformClick()
          Assert.Contains(Boxes, Function(B) B.Contains("Mot non valide : NOSIAM"))
          Assert.Equal("", Grille(Main, 8, 8))
          Assert.Equal(Rack, Tri(Lettres(Main, Main.HDR1)))
          Assert.Equal({"", "0"}, {Histo(Main, 2, 1), Histo(Main, 6, 1)})
          Assert.Equal({3, "Coup n° 2"}, {CInt(Main.N), Main.CoupN.Text})
          Assert.Equal(Main.JOUEUR2, Main.JOUEURCOURANT)
        End Sub)
  End Sub

  <Fact>
  Public Sub AnExchangeGivesALetterBackPassesTheTurnAndIsUndone()
    Run(Sub()
          NouvellePartie(Main)
          Dim Rack = Lettres(Main)
          Dim Montre As String = Nothing, Rendue As String = ""
          ' The dialog answered as its own buttons leave it: Annuler, or a click on a tile, confirmed.
          Answer = Function(Box)
                     Dim Dialogue = TryCast(Box, Changer)
                     If Dialogue Is Nothing Then Return False
                     Montre = Dialogue.RRACK
                     If Rendue <> "" Then Main.LETTRESREMPLACEMENT = Rendue
                     Dialogue.Close()
                     Return True
                   End Function
          Try
            Main.Button2.PerformClick()
            Assert.Equal({Rack, "2"}, {Lettres(Main), CStr(Main.N)})
            Rendue = Rack.Substring(2, 1)
            Main.Button2.PerformClick()
          Finally
            Answer = Nothing
          End Try
          Assert.Equal(Tri(Rack), Tri(Montre))
          Assert.Equal({"-", Rendue}, {Histo(Main, 8, 3), Histo(Main, 9, 3)})
          Dim Recue = Histo(Main, 10, 3)
          Assert.Equal(1, Recue.Length)
          Assert.Equal(Tri(Rack.Remove(2, 1) & Recue), Tri(Lettres(Main, Main.HDR1)))
          Assert.Equal(14, Main.RANGLETTRE)
          Assert.Equal("0", Histo(Main, 6, 1))
          Assert.Equal(3, Main.N)
          Assert.Equal(Main.JOUEUR2, Main.JOUEURCOURANT)
          ' Retour gives the letter back: the first player's rack as it was.
          Main.Button5.PerformClick()
          Assert.Equal({Tri(Rack), "2"}, {Tri(Lettres(Main)), CStr(Main.N)})
          Assert.Equal(Main.JOUEUR1, Main.JOUEURCOURANT)
        End Sub)
  End Sub

  <Fact>
  Public Sub APassTakesTheTilesBackAndGivesTheTurnAndEightPassesEndTheGame()
    Run(Sub()
          NouvellePartie(Main)
          Dim Rack = Tri(Lettres(Main))
          Poser(Main, Tuiles(Main)(0), 8, 8)
          Main.Button3.PerformClick()
          Assert.Equal(Rack, Tri(Lettres(Main, Main.HDR1)))
          Assert.Equal("", CStr(Tableau(Main, "BCOURANT").GetValue(8, 8)))
          Assert.Equal({"-", "0"}, {Histo(Main, 8, 3), Histo(Main, 6, 1)})
          Assert.Equal(1, Main.NBPASSE)
          Assert.Equal(3, Main.N)
          Assert.Equal(Main.JOUEUR2, Main.JOUEURCOURANT)
          For I = 2 To 7
            Main.Button3.PerformClick()
          Next
          Assert.False(Main.FIN_PARTIE)
          ' The last box is left open until the chrono (1 s) has run out behind it: the game ends once.
          Dim Temps = Main.TEMPS
          Dim Ouverte = Date.Now.AddSeconds(2.5)
          Main.TEMPS = 1
          Answer = Function(B) Boxes.Last().Contains("Trop de tours passés") And Date.Now < Ouverte
          Main.Button3.PerformClick()
          Main.TEMPS = Temps
          Assert.True(Main.FIN_PARTIE)
          Assert.Contains(Boxes, Function(B) B.Contains("Trop de tours passés"))
          Assert.Single(Boxes, Function(B) B.Contains("Fin de la partie"))
        End Sub)
  End Sub

  <Fact>
  Public Sub AnUndoTakesTheMoveBack()
    Run(Sub()
          NouvellePartie(Main)
          Donner(Main, "MAISON")
          Dim Rack = Tri(Lettres(Main))
          Mot(Main, "MAISON", 6, 8)
          Main.Button1.PerformClick()
          Assert.Equal(3, Main.N)
          Main.Button5.PerformClick()
          ' The first player has the same seven letters again, the six drawn are back in the bag.
          Assert.Equal({2, "Coup n° 1"}, {CInt(Main.N), Main.CoupN.Text})
          Assert.Equal(Main.JOUEUR1, Main.JOUEURCOURANT)
          Assert.Equal(Rack, Tri(Lettres(Main)))
          Assert.True(Tuiles(Main).All(Function(I) Main.Rack(I).Enabled))
          Assert.Equal(14, Main.RANGLETTRE)
          Assert.All(Enumerable.Range(6, 6), Sub(X) Assert.Equal("", Grille(Main, X, 8)))
          Assert.Equal({"", "0"}, {Histo(Main, 3, 1), Trim(Main.Label1(1).Text)})
        End Sub)
  End Sub

  <Fact>
  Public Sub TheGameEndsWhenTheBagIsEmptyAndARackRunsOut()
    Run(Sub()
          NouvellePartie(Main)
          Donner(Main, "ET")
          Mot(Main, "ET", 8, 8)
          Epuiser(Main)
          Assert.Equal("", Sac(Main))
          Assert.False(Main.FIN_PARTIE)
          Main.Button1.PerformClick()
          Assert.True(Main.FIN_PARTIE)
          Assert.Equal("3", Main.Label1(1).Text)
          Assert.Contains(Boxes, Function(B) B.Contains("Fin de la partie") And B.Contains(Main.JOUEUR1 & " gagne la partie"))
          Assert.False(Main.Button1.Enabled)
          ' In "Tirage commun", once the bag is empty, a round in which nobody plays a word ends it.
          NouvellePartie(Main, Main.DuplicateToolStripMenuItem)
          Retirer(Main, Sac(Main))
          Main.Button3.PerformClick()
          Assert.False(Main.FIN_PARTIE)
          Main.Button3.PerformClick()
          Assert.True(Main.FIN_PARTIE)
          Assert.Contains(Boxes, Function(B) B.Contains("Fin de la partie") And B.Contains("Égalité"))
          Assert.False(Main.Button3.Enabled Or Main.Timer1.Enabled)
        End Sub)
  End Sub

  <Fact>
  Public Sub ATrainingMoveIsScoredAndTheRackRefilled()
    Run(Sub()
          NouvellePartie(Main, Main.EntraînementToolStripMenuItem)
          Assert.Equal({"training", "1", Main.JOUEUR1 & " joue"}, {Main.MODEJEU, CStr(Main.N), Main.Label12.Text})
          Donner(Main, "MAISON")
          Mot(Main, "MAISON", 6, 8)
          Main.Button1.PerformClick()
          Assert.Equal({"H0608", "MAISON", "14"}, {Histo(Main, 2, 1), Histo(Main, 3, 1), Histo(Main, 6, 1)})
          Assert.Equal("14", Main.Label1(1).Text)
          Assert.Equal({2, "Coup n° 2"}, {CInt(Main.N), Main.CoupN.Text})
          Assert.Equal(6, Histo(Main, 1, 2).Length)
          Assert.Equal(7, Tuiles(Main, Main.HDR1).Count)
        End Sub)
  End Sub

  <Fact>
  Public Sub ThePauseStopsTheChrono()
    Run(Sub()
          NouvellePartie(Main)
          Main.PauseChrono.PerformClick()
          Assert.True(Main.PauseChrono.Checked)
          Assert.False(Main.Timer1.Enabled)
          Pump(3000)
          Main.PauseChrono.PerformClick()
          Assert.False(Main.PauseChrono.Checked)
          Assert.True(Main.Timer1.Enabled)
          ' The first tick shows the time left without the three seconds of pause.
          Dim Fin = Date.Now.AddSeconds(5)
          Do While Val(Main.chrono.Text) = Main.TEMPS And Date.Now < Fin
            Pump(50)
          Loop
          Assert.InRange(Val(Main.chrono.Text), Main.TEMPS - 3, Main.TEMPS - 1)
        End Sub)
  End Sub

  <Fact>
  Public Sub TheBagViewShowsTheLettersLeftAfterEachDraw()
    Run(Sub()
          NouvellePartie(Main)
          Main.LettresRestantes.PerformClick()
          Dim Verifier = Sub()
                           ' Drawn tiles are shown, on a rack or on the board.
                           Dim Tirees = Enumerable.Range(0, Main.NBJETONTOTAL).Where(Function(I) Main.Rack(I).Visible).Select(Function(I) CStr(Main.Rack(I).Tag)).ToList()
                           For Each C In "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
                             Dim Vue = VueSac(C)
                             Assert.Equal((C, Vue.Total - Tirees.Where(Function(T) T = C).Count()), (C, Vue.Montrees))
                           Next
                         End Sub
          Verifier()
          Donner(Main, "MAISON")
          Mot(Main, "MAISON", 6, 8)
          Main.Button1.PerformClick()
          Verifier()
          Global.LorneBex.My.MyProject.Forms.Form2.Command1.PerformClick()
        End Sub)
  End Sub
End Class
