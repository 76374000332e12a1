''' <summary>
''' The rules of ClsGrille's search around the words on the board (TrouveSolution, the zone searches),
''' read through Solution's list as "position word points" (blanks in lower case), on the
''' classic layout.
''' </summary>
Public Class ZoneSearchTests
  ''' <summary>The moves found with the rack on a board that holds the words given as "H8 maison" (across) or "7E por" (down).</summary>
  Private Shared Function Moves(Rack As String, ParamArray Words() As String) As List(Of String)
    Dim Main = Program()
    Dim Found As List(Of String) = Nothing
    Run(Sub()
          ' A ClsGrille takes FormA's layout when it is made: the classic one here.
          Dim Layout = Main.TYPEDEPLATEAU
          Main.TYPEDEPLATEAU = 0
          Dim G As New ClsGrille
          Main.TYPEDEPLATEAU = Layout
          For Each W In Words
            Dim Word = W.Split(" "c)(1)
            Dim Places = Squares(W.Split(" "c)(0), Word.Length)
            For I = 0 To Word.Length - 1
              G(Places(I).X - 1, Places(I).Y - 1) = Word(I).ToString()
            Next
          Next
          G.IsPremierMot = False
          ListedMoves()
          G.TrouveSolution(Rack)
          Dim View = Global.LorneBex.My.MyProject.Forms.ListesCoups.ListView1
          ' BeginUpdate only spares Mono's list a redraw for each row.
          View.BeginUpdate()
          G.Solution()
          View.EndUpdate()
          Found = ListedMoves()
        End Sub)
    Return Found
  End Function

  Private Shared ReadOnly Busy As String() = {"7E porTesl", "H4 chaTeau", "K7 lit", "12I vent", "J11 le", "L11 et", "15M as"}

  <Fact>
  Public Sub MovesAboveBelowAndThroughAWordAreAllFoundWithTheirCrossWordsAndPoints()
    Dim Expected = {"H8 MAISONS 9",
                    "G10 SE 6", "G13 ES 8",
                    "I7 SE 5", "I8 ES 7", "I11 ES 6", "I12 SE 7", "I13 ES 8",
                    "8H ME 3", "8H MES 4", "9G SA 2", "9H AS 2", "10G SI 2", "11F SES 3", "11G ES 2", "11H SE 2", "11H SES 3",
                    "12H OS 2", "12H OSE 3", "13F SEN 5", "13G EN 3", "13H NE 3", "13H NES 5", "14G ES 14", "14H SE 14"}
    Assert.Equal(Expected.OrderBy(Function(M) M), Moves("es", "H8 maison").OrderBy(Function(M) M))
  End Sub

  <Fact>
  Public Sub ABlankIsReportedAndScoresNothingButStandsForNoLetterOfTheRack()
    ' The blank (lower case in the list) stands for E in MET, for S in MAISONS, and scores 0.
    Dim WithBlank = Moves("t?", "H8 maison")
    Assert.Contains("8H MeT 4", WithBlank)
    Assert.Contains("H8 MAISONs 8", WithBlank)
    Assert.DoesNotContain("8H MET 5", WithBlank)
    ' With an E on the rack, MET takes it and not the blank.
    Dim WithE = Moves("te?", "H8 maison")
    Assert.Contains("8H MET 5", WithE)
    Assert.DoesNotContain("8H MeT 4", WithE)
    Assert.DoesNotContain("8H MEt 3", WithE)
    ' A blank already on the board (the T of CHATEAU) scores nothing either.
    Assert.Equal({"11L EX 11", "8H EX 22", "E7 PX 42", "H4 CHAtEAUX 48", "I7 EX 22"}, Moves("x", Busy).OrderBy(Function(M) M))
  End Sub

  <Fact>
  Public Sub EveryMoveFoundCanBePlayedAsItIsWritten()
    ' The board as letters by square, "" when empty, and the listed moves with the rack "ta?".
    Dim Board As New Dictionary(Of Drawing.Point, String)
    For Each W In Busy
      Dim Places = Squares(W.Split(" "c)(0), W.Split(" "c)(1).Length)
      For I = 0 To Places.Count - 1
        Board(Places(I)) = W.Split(" "c)(1)(I)
      Next
    Next
    Dim At = Function(X As Integer, Y As Integer) If(Board.ContainsKey(New Drawing.Point(X, Y)), Board(New Drawing.Point(X, Y)), "")
    Dim Found = Moves("ta?", Busy)
    Assert.NotEmpty(Found)
    Dim Ana As New ClsMots With {.Dictionnaire = Dico}
    Dim Grid As ClsGrille = Nothing
    Run(Sub() Grid = New ClsGrille)
    For Each Move In Found
      Dim Parts = Move.Split(" "c), Word = Parts(1)
      ' PlacerMot reads "H4" across row H from column 4 and "4H" down; the word fits on the board
      ' and is the whole run of letters on its line.
      Assert.Matches("^([A-O]([1-9]|1[0-5])|([1-9]|1[0-5])[A-O])$", Parts(0))
      Assert.True(Grid.PlacerMot(New ClsMotScrabble With {.Mot = Word, .Pos = Parts(0)}), Move)
      Dim Places = Squares(Parts(0), Word.Length)
      Dim Across = Places(0).Y = Places(Places.Count - 1).Y
      Dim Before = If(Across, New Drawing.Point(Places(0).X - 1, Places(0).Y), New Drawing.Point(Places(0).X, Places(0).Y - 1))
      Dim After = If(Across, New Drawing.Point(Places.Last().X + 1, Places(0).Y), New Drawing.Point(Places(0).X, Places.Last().Y + 1))
      Assert.True(Places.Last().X <= 15 And Places.Last().Y <= 15 And At(Before.X, Before.Y) = "" And At(After.X, After.Y) = "", Move)
      Assert.True(Ana.IsMotexiste(UCase(Word)), Move)
      Dim Rack = "ta?".ToList(), Laid = 0
      For I = 0 To Word.Length - 1
        Dim P = Places(I), OnBoard = At(P.X, P.Y), Letter = Word(I).ToString()
        If OnBoard <> "" Then
          ' A letter of the board keeps its case: a blank already laid shows in lower case.
          Assert.True(Letter = If(OnBoard = LCase(OnBoard), UCase(OnBoard), LCase(OnBoard)), Move)
          Continue For
        End If
        ' A new tile comes from the rack: a plain letter, or the blank (lower case).
        Dim Tile = If(Letter = UCase(Letter), LCase(Letter)(0), "?"c)
        Assert.True(Rack.Remove(Tile), Move)
        Laid += 1
        ' The word across the line through the new tile is a word too.
        Dim Cross = Letter, Q = P
        Do
          Q = If(Across, New Drawing.Point(Q.X, Q.Y - 1), New Drawing.Point(Q.X - 1, Q.Y))
          If At(Q.X, Q.Y) = "" Then Exit Do
          Cross = At(Q.X, Q.Y) & Cross
        Loop
        Q = P
        Do
          Q = If(Across, New Drawing.Point(Q.X, Q.Y + 1), New Drawing.Point(Q.X + 1, Q.Y))
          If At(Q.X, Q.Y) = "" Then Exit Do
          Cross &= At(Q.X, Q.Y)
        Loop
        Assert.True(Cross.Length = 1 OrElse Ana.IsMotexiste(UCase(Cross)), Move & " " & Cross)
      Next
      Assert.True(Laid > 0, Move)
    Next
  End Sub
End Class
