Imports System.Reflection

''' <summary>
''' What the tests of the computer, the tools and the saved games share: one start of the program
''' for them all, the board and racks as FormA keeps them, a ClsGrille filled from them as the
''' computer fills its own, and a move laid by hand as a drag lays it.
''' </summary>
Friend Module OrdiKit
  Private Started As FormA

  ''' <summary>The program that these tests started, started again once another test's start closed it. Call it outside Run.</summary>
  Public Function Program() As FormA
    If Started Is Nothing OrElse Started.IsDisposed Then Started = StartProgram()
    Return Started
  End Function

  ''' <summary>A field that FormA keeps to itself (B, V, SCORE, HISTORIQUE...).</summary>
  Public Function Field(Of T)(Main As FormA, Name As String) As T
    Return DirectCast(GetType(FormA).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), T)
  End Function

  ''' <summary>A new game from its menu item, the question to give up the current one answered yes.</summary>
  Public Sub NewGame(Main As FormA, Item As ToolStripMenuItem)
    Item.PerformClick()
    Pump(200)
  End Sub

  ''' <summary>
  ''' A normal game where the computer has made its first move and the player is to move: the
  ''' computer began, or the player passes and the computer plays.
  ''' </summary>
  Public Sub NormalGameAfterTheComputersMove(Main As FormA)
    NewGame(Main, Main.PartieLibreToolStripMenuItem)
    If Main.JOUEUR2 = "Ordi" Then
      Main.Button3.PerformClick()
      Pump(200)
    End If
  End Sub

  ''' <summary>The letters of the rack whose top is Top, lower case, in the order of the tiles' index.</summary>
  Public Function RackOf(Main As FormA, Top As Integer) As String
    Return String.Concat(Enumerable.Range(0, Main.NBJETONTOTAL).Where(Function(K) Main.TESTJETONSURRACK(K, Top)).Select(Function(K) LCase(CStr(Main.Rack(K).Tag))))
  End Function

  ''' <summary>A ClsGrille holding the board: plain letters lower case, blanks (value "0") upper case.</summary>
  Public Function Grid(Main As FormA) As ClsGrille
    Dim B = Field(Of String(,))(Main, "B"), V = Field(Of String(,))(Main, "V")
    Dim G As New ClsGrille
    For X As Short = 1 To 15
      For Y As Short = 1 To 15
        If B(X, Y) <> "" Then
          G(X - 1, Y - 1) = If(V(X, Y) = "0", UCase(B(X, Y)), LCase(B(X, Y)))
          G.IsPremierMot = False
        End If
      Next
    Next
    Return G
  End Function

  ''' <summary>The squares (x, y, 1-based) of a move at Pos: "H8" across row H from column 8, "8H" down.</summary>
  Public Function Squares(Pos As String, Length As Integer) As List(Of Drawing.Point)
    Dim Across = Char.IsLetter(Pos(0))
    Dim Row = Asc(If(Across, Pos(0), Pos(Pos.Length - 1))) - 64, Col = CInt(Val(If(Across, Pos.Substring(1), Pos)))
    Return Enumerable.Range(0, Length).Select(Function(I) If(Across, New Drawing.Point(Col + I, Row), New Drawing.Point(Col, Row + I))).ToList()
  End Function

  ''' <summary>The letters of the board along a move's squares.</summary>
  Public Function BoardAlong(Main As FormA, Pos As String, Length As Integer) As String
    Dim B = Field(Of String(,))(Main, "B")
    Return String.Concat(Squares(Pos, Length).Select(Function(P) B(P.X, P.Y)))
  End Function

  ''' <summary>Lays the tiles of a move found by ClsGrille from the current rack, one by one as Poser lays them.</summary>
  Public Sub Lay(Main As FormA, Move As ClsMotScrabble)
    Dim B = Field(Of String(,))(Main, "B")
    Dim Places = Squares(Move.Pos, Move.Mot.Length)
    For I = 0 To Move.Mot.Length - 1
      Dim P = Places(I)
      If B(P.X, P.Y) <> "" Then Continue For
      Dim Letter = UCase(Move.Mot(I))
      Dim K = Enumerable.Range(0, Main.NBJETONTOTAL).First(Function(T) Main.TESTJETONSURRACK(T, Main.HAUTDURACK) AndAlso CStr(Main.Rack(T).Tag) = Letter)
      Poser(Main, K, P.X, P.Y)
    Next
  End Sub

  ''' <summary>The rows of ListesCoups.ListView1 as "position word points", the list emptied after.</summary>
  Public Function ListedMoves() As List(Of String)
    Dim View = Global.LorneBex.My.MyProject.Forms.ListesCoups.ListView1
    Dim Rows = View.Items.Cast(Of ListViewItem)().Select(Function(R) R.SubItems(1).Text & " " & R.Text & " " & Trim(R.SubItems(2).Text)).ToList()
    View.Items.Clear()
    Return Rows
  End Function
End Module
