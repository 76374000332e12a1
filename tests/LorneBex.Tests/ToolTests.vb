''' <summary>The tools: check a word, 7 and 8 letters from a rack, and the training aids on the rack and board.</summary>
Public Class ToolTests
  <Fact>
  Public Sub CheckAWord()
    Dim Main = Program()
    Run(Sub()
          Main.verif.PerformClick()
          Dim Box = Global.LorneBex.My.MyProject.Forms.Form5
          Assert.True(Box.Visible)
          Dim Check = Function(Typed As String)
                        Box.TextBox1.Text = Typed
                        Box.Button1.PerformClick()
                        Return Box.Label2.Text
                      End Function
          ' Spaces around the typed word are dropped, letters are upper-cased and accents folded,
          ' so maisonnée is looked up as MAISONNEE and Été as ETE.
          Assert.Equal("MAISON est valide.", Check(" maison "))
          Assert.Equal("MAISONNEE est valide.", Check("maisonnée"))
          Assert.Equal("ETE est valide.", Check("Été"))
          Assert.Equal("MAISONX n'est pas dans le dictionnaire.", Check("maisonx"))
          ' The apostrophe stays in the echoed word, and the word is then not in the dictionary.
          Assert.Equal("L'EAU n'est pas dans le dictionnaire.", Check("l'eau"))
          Box.Button2.PerformClick()
          Assert.False(Box.Visible)
        End Sub)
  End Sub

  <Fact>
  Public Sub SevenAndEightLettersFromTheRack()
    Dim Main = Program()
    Run(Sub()
          NewGame(Main, Main.PartieLibreToolStripMenuItem)
          Main.scrabbles.PerformClick()
          Dim Box = Global.LorneBex.My.MyProject.Forms.Form6
          ' The menu hands over the rack and lists its words.
          Dim Rack = RackOf(Main, Main.HAUTDURACK)
          ' The rack at HAUTDURACK is handed over upper-cased, and the caption names both lengths.
          Assert.Equal(UCase(Rack), Box.TextBox1.Text)
          Assert.Equal(" 7 et  8 lettres", Box.Text)
          ' A separate ClsMots on the same dictionary checks each listed word; only the part
          ' before the first space is looked up, since second-list items end in the bracketed
          ' letter.
          Dim Ana As New ClsMots With {.Dictionnaire = Dico}
          For Each Item As String In Box.ListBox1.Items.Cast(Of String)().Concat(Box.ListBox2.Items.Cast(Of String)())
            Assert.True(Ana.IsMotexiste(Item.Split(" "c)(0)), Item)
          Next
          ' Every word of the rack's letters, and of those and one more (given in brackets).
          Box.TextBox1.Text = "dormeur"
          Box.Button1.PerformClick()
          Assert.Equal({"DORMEUR", "REMORDU"}, Box.ListBox1.Items.Cast(Of String)().OrderBy(Function(W) W))
          ' Each eight-letter word names the letter added to the seven, e.g. DORMEUR plus S gives
          ' DORMEURS (S); both lists are sorted because only their content is checked.
          Assert.Equal({"DORMEURS (S)", "REMORDUE (E)", "REMORDUS (S)", "REMOUDRA (A)", "REMOUDRE (E)"}, Box.ListBox2.Items.Cast(Of String)().OrderBy(Function(W) W))
          Assert.Equal("7 lettres", Box.Label1.Text)
          Assert.Equal("8 lettres", Box.Label2.Text)
          ' Accents are folded as "Vérifier un mot" does; anything else outside A-Z gives no word.
          Dim Listes = Function(Typed As String)
                         Box.TextBox1.Text = Typed
                         Box.Button1.PerformClick()
                         Return String.Join(",", Box.ListBox1.Items.Cast(Of String)().Concat(Box.ListBox2.Items.Cast(Of String)()))
                       End Function
          Assert.Contains("ETE", Listes("été").Split(","c))
          ' été must give exactly the lists of ETE, while a digit or a space leaves both lists
          ' empty.
          Assert.Equal({Listes("ETE"), "", ""}, {Listes("été"), Listes("ab1"), Listes("e t")})
          Box.Button2.PerformClick()
        End Sub)
  End Sub

  <Fact>
  Public Sub TheTrainingAidsGiveTheMoveOfADirectSearch()
    Dim Main = Program()
    Run(Sub()
          NormalGameAfterTheComputersMove(Main)
          Dim G = Grid(Main)
          ' A direct search on the same rack must find at least one move, and GetSolution(5) is
          ' the move the three menu items must report.
          Assert.True(G.TrouveSolution(RackOf(Main, Main.HAUTDURACK)) > 0)
          Dim Best = G.GetSolution(5)
          ' Boxes is cleared so that it holds only the three messages, in the order the items are
          ' clicked.
          Boxes.Clear()
          Main.MeilleurCoupToolStripMenuItem.PerformClick()
          Main.ValeurDuTopToolStripMenuItem.PerformClick()
          Main.PositionDuTopToolStripMenuItem.PerformClick()
          ' Each box text is cut after its first ': ', and the word goes through InverserCase as
          ' the menu shows it.
          Assert.Equal({"Meilleur coup : " & G.InverserCase(Best.Mot), "Valeur du meilleur coup : " & Best.Pts & " points", "Position du meilleur coup : " & Best.Pos},
                       Boxes.Select(Function(T) T.Substring(T.IndexOf(": ") + 2)))
        End Sub)
  End Sub

  <Fact>
  Public Sub AllMovesAreListedBestFirst()
    Dim Main = Program()
    Run(Sub()
          NormalGameAfterTheComputersMove(Main)
          ' The moves that a direct search stores, each listed once.
          Dim G = Grid(Main)
          Dim Count = G.TrouveSolution(RackOf(Main, Main.HAUTDURACK))
          ' TabSolution is private, so it is read by reflection; entries from index 1 to Count
          ' hold the stored moves.
          Dim Found = GetType(ClsGrille).GetField("TabSolution", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
          ' Rows are built as position, word and points, with duplicates dropped since the list
          ' shows each move once.
          Dim Expected = DirectCast(Found.GetValue(G), ClsMotScrabble()).Skip(1).Take(Count).
            Select(Function(M) M.Pos & " " & G.InverserCase(M.Mot) & " " & M.Pts).Distinct().OrderBy(Function(R) R).ToList()
          ' The list of an earlier rack goes.
          Global.LorneBex.My.MyProject.Forms.ListesCoups.ListView1.Items.Add("ANCIEN")
          ' The ANCIEN row added before must be gone after this click, or the comparison with
          ' Expected fails.
          Main.CoupsJouablesToolStripMenuItem.PerformClick()
          Assert.True(Global.LorneBex.My.MyProject.Forms.ListesCoups.Visible)
          Dim Listed = ListedMoves()
          Assert.Equal(Expected, Listed.OrderBy(Function(R) R))
          Dim Points = Listed.Select(Function(R) CInt(R.Split(" "c)(2))).ToList()
          ' Points must already run from highest to lowest, and the first row scores as much as
          ' the best move of the direct search.
          Assert.Equal(Points.OrderByDescending(Function(P) P), Points)
          Assert.Equal(G.GetSolution(5).Pts, Points(0))
          Global.LorneBex.My.MyProject.Forms.ListesCoups.Close()
        End Sub)
  End Sub
End Class
