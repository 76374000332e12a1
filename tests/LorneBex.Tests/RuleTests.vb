''' <summary>
''' The rules that the moves rest on: TraitementLettrePosés on tiles laid as a drop leaves them
''' (0 a good move, 1 a wrong word, 2 misplaced tiles), and Tirage. The board is the default one:
''' letter x4 on (5, 8) and (11, 8), word x2 on (11, 4).
''' </summary>
<Collection("Jeu")>
Public Class RuleTests
  Private ReadOnly Main As FormA

  Public Sub New(P As Partie)
    Main = P.Main
  End Sub

  Private Function Essai(Texte As String, X As Integer, Y As Integer, Optional Bas As Boolean = False) As Short
    Mot(Main, Texte, X, Y, Bas)
    Return Verifier(Main)
  End Function

  Private Function Coup() As String()
    Return {Histo(Main, 2, Main.N - 1), Histo(Main, 3, Main.N - 1), Histo(Main, 6, Main.N - 1)}
  End Function

  <Fact>
  Public Sub TheFirstMoveLiesOnOneLineWithoutGapOverTheCentre()
    Run(Sub()
          NouvellePartie(Main)
          Donner(Main, "MA")
          Dim T = Tuiles(Main)
          Assert.Equal(2, Essai("MA", 1, 1))
          Poser(Main, T(0), 8, 8)
          Assert.Equal(2, Verifier(Main))
          Poser(Main, T(0), 8, 8)
          Poser(Main, T(1), 9, 9)
          Assert.Equal(2, Verifier(Main))
          Poser(Main, T(0), 8, 8)
          Poser(Main, T(1), 10, 8)
          Assert.Equal(2, Verifier(Main))
          Assert.Equal(2, Verifier(Main))
          Assert.Equal(5, Boxes.Where(Function(B) B.Contains("Lettres mal placées")).Count())
          Assert.Equal(0, Essai("MA", 7, 8))
          Assert.Equal({"H0708", "MA", "3"}, Coup())
          Assert.Equal(0, Essai("MA", 8, 7, True))
          Assert.Equal({"V0807", "MA", "3"}, Coup())
        End Sub)
  End Sub

  ''' <summary>After MAISON across from (6, 8), the second player's moves.</summary>
  Private Sub ApresMaison(Rack As String)
    NouvellePartie(Main)
    Donner(Main, "MAISON")
    Mot(Main, "MAISON", 6, 8)
    Main.Button1.PerformClick()
    Donner(Main, Rack)
    Boxes.Clear()
  End Sub

  <Fact>
  Public Sub LaterMovesTouchTheBoardAndRunThroughItsLettersWithoutGap()
    Run(Sub()
          ApresMaison("MTE")
          Dim T = Tuiles(Main)
          Assert.Equal(2, Essai("MT", 1, 1))
          Poser(Main, T(0), 7, 6)
          Poser(Main, T(1), 7, 9)
          Assert.Equal(2, Verifier(Main))
          Assert.Equal(0, Essai("MAT", 7, 7, True))
          Assert.Equal({"V0707", "MAT", "5"}, Coup())
          ' One tile under N makes a word down only.
          Assert.Equal(0, Essai("E", 11, 9))
          Assert.Equal({"V1108", "NE", "3"}, Coup())
        End Sub)
  End Sub

  <Fact>
  Public Sub CrossWordsAreCheckedAndScored()
    Run(Sub()
          ApresMaison("SET")
          ' SE under ON: SE 2, OS 2, NE 3.
          Assert.Equal(0, Essai("SE", 10, 9))
          Assert.Equal({"H1009", "SE", "7"}, Coup())
          ' ET is a word, OE and NT are not: no points, no position.
          Assert.Equal(1, Essai("ET", 10, 9))
          Assert.Equal({"", "", "0"}, Coup())
          Assert.Contains(Boxes, Function(B) B.Contains("Mot non valide"))
        End Sub)
  End Sub

  <Fact>
  Public Sub BonusSquaresCountUnderNewTilesOnlyAndSevenTilesTripleTheMove()
    Run(Sub()
          ApresMaison("SALO")
          ' The N of MAISON lies on a letter x4 square: counted once, in the first move.
          Assert.Equal(0, Essai("MAISONS", 6, 8))
          Assert.Equal({"H0608", "MAISONS", "9"}, Coup())
          ' S on a word x2 square: (1 + 1 + 2 + 1 + 2) * 2.
          Assert.Equal(0, Essai("SALON", 11, 4, True))
          Assert.Equal({"V1104", "SALON", "14"}, Coup())
          ' Seven tiles: (1 + 1 + 2 + 2 * 4 + 1 + 1 + 1) * 3.
          NouvellePartie(Main)
          Donner(Main, "SORTIES")
          Assert.Equal(0, Essai("SORTIES", 2, 8))
          Assert.Equal({"H0208", "SORTIES", "45"}, Coup())
        End Sub)
  End Sub

  <Fact>
  Public Sub EachPlayerKeepsHisRunningTotal()
    Run(Sub()
          ApresMaison("MT")
          Mot(Main, "MAT", 7, 7, True)
          Main.Button1.PerformClick()
          Donner(Main, "E")
          Mot(Main, "E", 11, 9)
          Main.Button1.PerformClick()
          ' MAISON 14, then MAT 5 for the second player, then NE 3 for the first.
          Assert.Equal({"5", "5", "3", "17"}, {Histo(Main, 6, 2), Histo(Main, 7, 2), Histo(Main, 6, 3), Histo(Main, 7, 3)})
          Assert.Equal({"17", "5"}, {Main.Label1(1).Text, Main.Label1(2).Text})
        End Sub)
  End Sub

  ''' <summary>Two tiles of the rack (slots 5 and 6) laid on the board, then the rack topped up as MLibre does.</summary>
  Private Function Completer(Rack As String, Voyelles As Short, Consonnes As Short, Optional SansVoyelles As Boolean = False) As String
    NouvellePartie(Main)
    Donner(Main, Rack)
    Dim T = Tuiles(Main)
    Poser(Main, T(5), 8, 8)
    Poser(Main, T(6), 9, 8)
    If SansVoyelles Then Retirer(Main, String.Concat(Sac(Main).Where(Function(C) "AEIOU".Contains(C))))
    Main.Tirage(5, Voyelles, Consonnes, 0)
    Dim Nouvelles = Histo(Main, 1, Main.N + 1)
    Assert.Equal(Tri(Rack.Substring(0, 5) & Nouvelles), Tri(Lettres(Main)))
    Return Nouvelles
  End Function

  <Fact>
  Public Sub ADrawTopsTheRackUpWithTwoVowelsAndTwoConsonantsWhileTheBagHasThem()
    Run(Sub()
          Assert.All(Completer("BCDFGAE", 0, 5), Sub(C) Assert.Contains(CStr(C), "AEIOU"))
          Assert.All(Completer("AEIOUBC", 5, 0), Sub(C) Assert.DoesNotContain(CStr(C), "AEIOU"))
          Dim Sans = Completer("BCDFGLM", 0, 5, True)
          Assert.Equal(2, Sans.Length)
          Assert.All(Sans, Sub(C) Assert.DoesNotContain(CStr(C), "AEIOU"))
        End Sub)
  End Sub

  <Fact>
  Public Sub AManualDrawTakesTheLettersThePlayerTypes()
    Run(Sub()
          NouvellePartie(Main)
          Donner(Main, "AEBCDFG")
          Dim T = Tuiles(Main)
          Poser(Main, T(5), 8, 8)
          Poser(Main, T(6), 9, 8)
          ' A letter that is not in the bag is asked again.
          Dim Reponses As New Queue(Of String)({"*", "s", "T"})
          Answer = Function(Box)
                     Dim Saisie = Box.Controls.OfType(Of TextBox)().FirstOrDefault()
                     If Saisie Is Nothing Then Return False
                     Saisie.Text = Reponses.Dequeue()
                     DirectCast(Box.AcceptButton, Button).PerformClick()
                     Return True
                   End Function
          Main.MODETIRAGE = "manu"
          Try
            Main.Tirage(5, 2, 3, 0)
          Finally
            Answer = Nothing
            Main.MODETIRAGE = "auto"
          End Try
          Assert.Equal("ST", Histo(Main, 1, 3))
          Assert.Equal(Tri("AEBCDST"), Tri(Lettres(Main)))
        End Sub)
  End Sub

  <Fact>
  Public Sub EveryTileOfTheBagIsDrawnOnceAndAnEmptyRackEndsTheGame()
    Run(Sub()
          NouvellePartie(Main)
          Main.LettresRestantes.PerformClick()
          ' Three letters out first, so that the last draw finds fewer letters than free slots.
          Dim Debut = Sac(Main).Substring(0, 3)
          Retirer(Main, Debut)
          Dim Tirees = Lettres(Main, Main.HDR1) & Lettres(Main, Main.HDR2) & Debut & Epuiser(Main)
          Assert.Equal(CInt(Main.NBJETONTOTAL), Tirees.Length)
          Assert.Equal(Main.NBJETONTOTAL, Main.RANGLETTRE)
          Assert.Equal("", Sac(Main))
          For Each C In "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
            Assert.Equal((C, VueSac(C).Total, 0), (C, Tirees.Where(Function(T) T = C).Count(), VueSac(C).Montrees))
          Next
          Global.LorneBex.My.MyProject.Forms.Form2.Command1.PerformClick()
          Assert.False(Main.FIN_PARTIE)
          Main.Tirage(0, 0, 0, 0)
          Assert.True(Main.FIN_PARTIE)
          Assert.Contains(Boxes, Function(B) B.Contains("Fin de la partie"))
        End Sub)
  End Sub
End Class
