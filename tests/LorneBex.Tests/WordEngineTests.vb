''' <summary>The word engine as FormA.Init_dico joins it: a dictionary built from the resource, handed to ClsMots.</summary>
Public Class DictionaryFixture
  ''' <summary>
  ''' Loads the ODS list into Dico and the SIM list into DicoSimp, which the tests then read.
  ''' </summary>
  Public Sub New()
    Dico = New ClsDictionnaire
    Dico.InitDictionnaire("ODS")
    DicoSimp = New ClsDictionnaire
    DicoSimp.InitDictionnaire("SIM")
  End Sub
End Class

Public Class WordEngineTests
  Implements IClassFixture(Of DictionaryFixture)

  Private ReadOnly Ana As New ClsMots

  Public Sub New(Fixture As DictionaryFixture)
    ' xUnit makes a new WordEngineTests for each test, so each test gets a fresh ClsMots on the
    ' full dictionary.
    Ana.Dictionnaire = Dico
  End Sub

  Private Function Results() As List(Of String)
    ' GetMot is read from 1 to TotalMots, which gives the results of the last search call.
    Return Enumerable.Range(1, Ana.TotalMots).Select(Function(I) Ana.GetMot(I)).ToList()
  End Function

  <Fact>
  Public Sub WordsOfTheListAreFoundAndOthersAreNot()
    Assert.True(Ana.IsMotexiste("MAISON"))
    ' Lower case is accepted, and a prefix of a word (MAISO) is not itself a word.
    Assert.True(Ana.IsMotexiste("chat"))
    Assert.False(Ana.IsMotexiste("MAISONX"))
    Assert.False(Ana.IsMotexiste("MAISO"))
    Assert.True(Ana.IsMotexiste("MAISONNEE"))
  End Sub

  <Fact>
  Public Sub TheSimplifiedListStopsAtSevenLetters()
    Dim Simple As New ClsMots With {.Dictionnaire = DicoSimp}
    Assert.True(Simple.IsMotexiste("MAISONS"))
    Assert.False(Simple.IsMotexiste("MAISONNEE"))
  End Sub

  <Fact>
  Public Sub AnagramsComeLongestFirst()
    Dim Count = Ana.AnaGramme("CHAT")
    Dim Words = Results()
    Assert.Equal(Count, Words.Count)
    Assert.Contains("CHAT", Words)
    ' Word lengths must never increase going down the list.
    Assert.Equal(Words.OrderByDescending(Function(W) W.Length).Select(Function(W) W.Length), Words.Select(Function(W) W.Length))
  End Sub

  <Fact>
  Public Sub ABlankIsReportedWithTheLetterItStandsFor()
    Ana.AnaGramme("CHA?")
    Dim Words = Results()
    Assert.Contains("CHAT (T)", Words)
    Assert.Contains("CHAT", Words.Select(Function(W) W.Split(" "c)(0)))
    ' A word made with the blank carries the letter in brackets and does not also appear bare.
    Assert.DoesNotContain("CHAT", Words)
  End Sub

  <Fact>
  Public Sub ALetterRepeatedInTheRackIsTriedOnce()
    Ana.AnaGramme("EEEL")
    Dim Words = Results()
    ' The three E's are tried once, so no word is listed twice.
    Assert.Equal(Words.Distinct().Count(), Words.Count)
  End Sub

  <Fact>
  Public Sub AMaskKeepsItsFixedLettersAndTheMinimumLength()
    ' The stars are filled from CHTE, the A stays at index 2, and words shorter than 4 are left
    ' out.
    Ana.AnaGrammSelonMasque("**A*", "CHTE", 4)
    Dim Words = Results()
    Assert.Contains("CHAT", Words)
    Assert.All(Words, Sub(W)
                        Assert.True(W.Length >= 4)
                        Assert.Equal("A"c, W(2))
                        Assert.True(Ana.IsMotexiste(W))
                      End Sub)
    ' The set used up, the fixed letters that end the mask end the word.
    Ana.AnaGrammSelonMasque("*HAT", "C", 4)
    Assert.Contains("CHAT", Results())
  End Sub

  <Fact>
  Public Sub AMaskTakesBlanks()
    Ana.AnaGrammSelonMasque("**A*", "CH?", 4)
    Assert.Contains("CHAT (T)", Results())
  End Sub
End Class
