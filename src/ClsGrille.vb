' Keeps a 15 by 15 word-game board of letters beside a fixed grid of premium-square codes, and
' searches for the best placements of a set of rack letters. A search runs through TrouveSolution.
' For the opening move it lists every anagram placed across row H. Otherwise it walks each
' occupied cell with ChercheLettre, hands it to the zone routines, transposes the board with
' SwapGrille so the same horizontal logic finds vertical words, and then transposes it back. Each
' candidate is scored by ComptePointsMotHorizontal and stored in TabSolution from index 1, where
' GetSolution picks one for a difficulty level and Solution sorts, removes duplicates and lists
' them. Positions are strings such as "H8" (row letter then column number, a word across) or "8H"
' (column number then row letter, a word down).
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class ClsGrille
    ''' <summary>
    ''' Letters on the board are indexed (column, row), both 0 to 14, and "" marks an empty cell.
    ''' Candidates built here carry joker letters in uppercase and the rest in lowercase, so an
    ''' uppercase letter scores 0 through PointLettres.
    ''' </summary>
    Private Grille(14, 14) As String
    ''' <summary>
    ''' Holds the premium code of each cell as a one-digit string, indexed (column, row) like
    ''' Grille. It is never transposed, so the scoring code swaps its indices while mOrientation is
    ''' "V".
    ''' </summary>
    Private GrillePoints(14, 14) As String
    ''' <summary>
    ''' Cursor of ChercheLettre: LastCol counts the cells already checked in row LastLig, which is
    ''' the 0-based row.
    ''' </summary>
    Private LastCol As Short
    Private LastLig As Short
    ''' <summary>
    ''' A new anagram finder is created by each TrouveSolution call and carries the chosen
    ''' dictionary.
    ''' </summary>
    Private Ana As ClsMots
    Private mPremierMot As Boolean
    Private mDicoSimp As Boolean
    ''' <summary>
    ''' Holds "H" while Grille is in its normal layout and "V" while SwapGrille has transposed it,
    ''' and scoring reads premiums accordingly.
    ''' </summary>
    Private mOrientation As String
    Private mSolutionTrouvee As Boolean
    ''' <summary>
    ''' Set from outside through Abort. TrouveSolution checks it between zone calls and leaves its
    ''' scans once it is True.
    ''' </summary>
    Private mAbort As Boolean
    Private mIsSearching As Boolean

    ''' <summary>
    ''' PtrSolution is the next free slot of TabSolution. Slots start at 1, so after a search
    ''' PtrSolution - 1 is the number of candidates.
    ''' </summary>
    Private PtrSolution As Integer, TabSolution() As ClsMotScrabble

    ''' <summary>
    ''' Returns the next occupied cell in row order, left to right, as a row letter plus 1-based
    ''' column; a letter at column index 3 of row index 0 gives "A4". It returns "" once row 14 is
    ''' passed. Called with True it only resets the cursor to the top-left and returns no position,
    ''' so each scan must begin with that call. Because LastCol is raised before the test, the
    ''' number returned is already the 1-based column of the cell found.
    ''' </summary>
    Public Function ChercheLettre(Optional ByRef BlnDebut As Boolean = False) As String
        If BlnDebut Then
            LastCol = 0
            LastLig = 0
        Else
            While True
                If LastCol < 15 Then
                    LastCol += 1
                    If Grille(LastCol - 1, LastLig) <> "" Then
                        ChercheLettre = Chr(65 + LastLig) & LastCol
                        Exit While
                    End If
                Else
                    LastCol = 0
                    LastLig = LastLig + 1
                    If LastLig > 14 Then
                        ChercheLettre = ""
                        Exit While
                    End If
                End If
            End While
        End If
    End Function

    ''' <summary>
    ''' Transposes the letter grid so that columns become rows, letting horizontal-only search and
    ''' scoring handle vertical words, and flips mOrientation to match; two calls restore the board.
    ''' The copy goes through a temporary array because writing Grille in place would overwrite
    ''' cells still to be read.
    ''' </summary>
    Public Sub SwapGrille()
        Dim i As Short, j As Short, temp As String
        Dim TempGrille(15, 15) As String
        Application.DoEvents()
        For j = 0 To 14
            For i = 0 To 14
                TempGrille(i, j) = Grille(j, i)
            Next
        Next
        Application.DoEvents()
        For j = 0 To 14
            For i = 0 To 14
                Grille(i, j) = TempGrille(i, j)
            Next
        Next
        Application.DoEvents()

        If mOrientation = "H" Then mOrientation = "V" Else mOrientation = "H"
    End Sub


    ''' <summary>
    ''' Loads the premium layout chosen by FormA.TYPEDEPLATEAU. Each of the 15 strings is one row
    ''' and each of its 15 digits one column. The scoring code reads digits 1 to 3 as letter
    ''' multipliers of 2, 3 and 4, digits 4 to 6 as word multipliers of 2, 3 and 4, and any other
    ''' digit as a plain square. It also resets the orientation to "H" and marks the next move as
    ''' the opening one.
    ''' </summary>
    Private Sub ChargerGrillePoints()
        Dim i As Short, j As Short
        Dim InitGrille(15) As String
        Select Case FormA.TYPEDEPLATEAU
            Case 0
                InitGrille(1) = "600010060010006"
                InitGrille(2) = "004000303000400"
                InitGrille(3) = "040001000100040"
                InitGrille(4) = "000040000040000"
                InitGrille(5) = "100400030004001"
                InitGrille(6) = "001001000100100"
                InitGrille(7) = "030000000000030"
                InitGrille(8) = "600030000030006"
                InitGrille(9) = "030000000000030"
                InitGrille(10) = "001001000100100"
                InitGrille(11) = "100400030004001"
                InitGrille(12) = "000040000040000"
                InitGrille(13) = "040001000100040"
                InitGrille(14) = "004000303000400"
                InitGrille(15) = "600010060010006"
            Case 1
                InitGrille(1) = "060000010000060"
                InitGrille(2) = "600000101000006"
                InitGrille(3) = "003004000400300"
                InitGrille(4) = "000300040003000"
                InitGrille(5) = "000030000030000"
                InitGrille(6) = "004000101000400"
                InitGrille(7) = "010001000100010"
                InitGrille(8) = "100400000004001"
                InitGrille(9) = "010001000100010"
                InitGrille(10) = "004000101000400"
                InitGrille(11) = "000030000030000"
                InitGrille(12) = "000300040003000"
                InitGrille(13) = "003004000400300"
                InitGrille(14) = "600000101000006"
                InitGrille(15) = "060000010000060"
            Case 2
                InitGrille(1) = "600010030010006"
                InitGrille(2) = "004000303000400"
                InitGrille(3) = "040001000100040"
                InitGrille(4) = "000100040001000"
                InitGrille(5) = "100040000040001"
                InitGrille(6) = "001000000000100"
                InitGrille(7) = "030000303000030"
                InitGrille(8) = "300400000004003"
                InitGrille(9) = "030000303000030"
                InitGrille(10) = "001000000000100"
                InitGrille(11) = "100040000040001"
                InitGrille(12) = "000100040001000"
                InitGrille(13) = "040001000100040"
                InitGrille(14) = "004000303000400"
                InitGrille(15) = "600010030010006"
            Case 3
                InitGrille(1) = "060100060001060"
                InitGrille(2) = "600010606010006"
                InitGrille(3) = "004003000300400"
                InitGrille(4) = "100400000004001"
                InitGrille(5) = "010000000000010"
                InitGrille(6) = "003000040000300"
                InitGrille(7) = "060000000000060"
                InitGrille(8) = "600004000400006"
                InitGrille(9) = "060000000000060"
                InitGrille(10) = "003000040000300"
                InitGrille(11) = "010000000000010"
                InitGrille(12) = "100400000004001"
                InitGrille(13) = "004003000300400"
                InitGrille(14) = "600010606010006"
                InitGrille(15) = "060100060001060"
            Case 4
                InitGrille(1) = "100600010006001"
                InitGrille(2) = "004000101000400"
                InitGrille(3) = "040001000100040"
                InitGrille(4) = "600000030000006"
                InitGrille(5) = "000000404000000"
                InitGrille(6) = "001004000400100"
                InitGrille(7) = "010040000040010"
                InitGrille(8) = "100300000003001"
                InitGrille(9) = "010040000040010"
                InitGrille(10) = "001004000400100"
                InitGrille(11) = "000000404000000"
                InitGrille(12) = "600000030000006"
                InitGrille(13) = "040001000100040"
                InitGrille(14) = "004000101000400"
                InitGrille(15) = "100600010006001"
            Case 5
                InitGrille(1) = "600060060060006"
                InitGrille(2) = "040100404001040"
                InitGrille(3) = "004003000300400"
                InitGrille(4) = "010300000003010"
                InitGrille(5) = "600060000060006"
                InitGrille(6) = "003000101000300"
                InitGrille(7) = "040001000100040"
                InitGrille(8) = "600000000000006"
                InitGrille(9) = "040001000100040"
                InitGrille(10) = "003000101000300"
                InitGrille(11) = "600060000060006"
                InitGrille(12) = "010300000003010"
                InitGrille(13) = "004003000300400"
                InitGrille(14) = "040100404001040"
                InitGrille(15) = "600060060060006"
            Case 6
                InitGrille(1) = "600100060001006"
                InitGrille(2) = "060000606000060"
                InitGrille(3) = "006006000600600"
                InitGrille(4) = "000440000044000"
                InitGrille(5) = "100440000044001"
                InitGrille(6) = "006006000600600"
                InitGrille(7) = "060000606000060"
                InitGrille(8) = "600000000000006"
                InitGrille(9) = "060000606000060"
                InitGrille(10) = "006006000600600"
                InitGrille(11) = "100440000044001"
                InitGrille(12) = "000440000044000"
                InitGrille(13) = "006006000600600"
                InitGrille(14) = "060000606000060"
                InitGrille(15) = "600100060001006"
            Case 7
                InitGrille(1) = "600040060040006"
                InitGrille(2) = "000400303004000"
                InitGrille(3) = "004003000300400"
                InitGrille(4) = "040030010030040"
                InitGrille(5) = "400300101003004"
                InitGrille(6) = "003001000100300"
                InitGrille(7) = "030010101010030"
                InitGrille(8) = "600100000001006"
                InitGrille(9) = "030010101010030"
                InitGrille(10) = "003001000100300"
                InitGrille(11) = "400300101003004"
                InitGrille(12) = "040030010030040"
                InitGrille(13) = "004003000300400"
                InitGrille(14) = "000400303004000"
                InitGrille(15) = "600040060040006"
            Case 8
                InitGrille(1) = "004000060000400"
                InitGrille(2) = "060000000000060"
                InitGrille(3) = "400000000000004"
                InitGrille(4) = "000001000100000"
                InitGrille(5) = "000030000030000"
                InitGrille(6) = "000100000001000"
                InitGrille(7) = "000000101000000"
                InitGrille(8) = "600000000000006"
                InitGrille(9) = "000000101000000"
                InitGrille(10) = "000100000001000"
                InitGrille(11) = "000030000030000"
                InitGrille(12) = "000001000100000"
                InitGrille(13) = "400000000000004"
                InitGrille(14) = "060000000000060"
                InitGrille(15) = "004000060000400"
            Case 9
                InitGrille(1) = "400060000060004"
                InitGrille(2) = "040000040000040"
                InitGrille(3) = "000400303004000"
                InitGrille(4) = "004001000100400"
                InitGrille(5) = "600010000010006"
                InitGrille(6) = "000100000001000"
                InitGrille(7) = "003000101000300"
                InitGrille(8) = "040000000000040"
                InitGrille(9) = "003000101000300"
                InitGrille(10) = "000100000001000"
                InitGrille(11) = "600010000010006"
                InitGrille(12) = "004001000100400"
                InitGrille(13) = "000400303004000"
                InitGrille(14) = "040000040000040"
                InitGrille(15) = "400060000060004"
            ' Every digit of this layout is 0, which no case of the scoring Select matches, so
            ' this board has no premium squares.
            Case 10
                InitGrille(1) = "000000000000000"
                InitGrille(2) = "000000000000000"
                InitGrille(3) = "000000000000000"
                InitGrille(4) = "000000000000000"
                InitGrille(5) = "000000000000000"
                InitGrille(6) = "000000000000000"
                InitGrille(7) = "000000000000000"
                InitGrille(8) = "000000000000000"
                InitGrille(9) = "000000000000000"
                InitGrille(10) = "000000000000000"
                InitGrille(11) = "000000000000000"
                InitGrille(12) = "000000000000000"
                InitGrille(13) = "000000000000000"
                InitGrille(14) = "000000000000000"
                InitGrille(15) = "000000000000000"
        End Select

        ' InitGrille is filled from index 1, so row j takes string j + 1, and the 1-based Mid
        ' position i + 1 gives column i.
        For j = 0 To 14
            For i = 0 To 14
                GrillePoints(i, j) = Mid(InitGrille(j + 1), i + 1, 1)
            Next
        Next
        mOrientation = "H"
        mPremierMot = True
    End Sub

    ''' <summary>
    ''' Builds the premium grid at once so GrPoints and scoring can run before any search.
    ''' </summary>
    Public Sub New()
        ChargerGrillePoints()
    End Sub


    ''' <summary>
    ''' Tells TrouveSolution to take the opening-move path. It is True after construction and
    ''' changes only through this setter.
    ''' </summary>
    Public Property IsPremierMot() As Boolean
        Get
            Return (mPremierMot)
        End Get
        Set(ByVal Value As Boolean)
            mPremierMot = Value
        End Set
    End Property

    Public Property DicoSimplifie() As Boolean
        Get
            Return (mDicoSimp)
        End Get
        Set(ByVal Value As Boolean)
            mDicoSimp = Value
        End Set
    End Property


    ''' <summary>
    ''' As the default property, it lets Me(c, r) or an instance indexed directly read or write the
    ''' letter at column x, row y of the grid as it currently stands, transposed or not.
    ''' </summary>
    Default Public Property Cell(ByVal x As Short, ByVal y As Short) As String
        Get
            Return Grille(x, y)
        End Get
        Set(ByVal Value As String)
            Grille(x, y) = Value
        End Set
    End Property

    ''' <summary>
    ''' Converts the stored digit to a number, using the indices of the normal board layout, since
    ''' SwapGrille leaves GrillePoints alone.
    ''' </summary>
    Public ReadOnly Property GrPoints(ByVal x As Short, ByVal y As Short) As Short
        Get
            Return CShort(GrillePoints(x, y))
        End Get
    End Property

    Public ReadOnly Property IsSolutionTrouvee() As Boolean
        Get
            Return (mSolutionTrouvee)
        End Get
    End Property

    ''' <summary>
    ''' Write-only flag read by TrouveSolution. It is cleared at the start of each search, so
    ''' setting it before a search has no effect.
    ''' </summary>
    Public WriteOnly Property Abort() As Boolean
        Set(ByVal Value As Boolean)
            mAbort = Value
        End Set
    End Property

    ''' <summary>
    ''' True from the start of TrouveSolution until it returns.
    ''' </summary>
    Public ReadOnly Property IsSearching() As Boolean
        Get
            Return (mIsSearching)
        End Get
    End Property

    ''' <summary>
    ''' Writes ms.Mot onto the grid at ms.Pos and returns True. It returns False with the grid
    ''' untouched when the position cannot be parsed or the word would run past the edge. A "-" in
    ''' the word empties its cell instead of writing a letter.
    ''' </summary>
    Public Function PlacerMot(ByRef ms As ClsMotScrabble) As Boolean
        Dim i As Short, j As Short, ne As Short, lig As Short, col As Short
        Dim IntOrientation As Short
        Dim stmp As String
        Dim Mot As String
        Dim StrPos As String

        Mot = ms.Mot
        StrPos = ms.Pos

        PlacerMot = False
        ' Case and surrounding spaces are ignored, and a position is at most three characters: one
        ' letter and one or two digits.
        StrPos = Trim(UCase(StrPos))
        If StrPos.Length > 3 Then Return PlacerMot
        ' A leading letter A to O means the word runs across: the letter gives the row and the
        ' digits after it the column, so "H8" gives row 7, column 7.
        If Asc(Left(StrPos, 1)) >= 65 And Asc(Left(StrPos, 1)) <= 79 Then
            IntOrientation = 1
            lig = Asc(Left(StrPos, 1)) - 65
            StrPos = Right(StrPos, StrPos.Length - 1)
            If Val(StrPos) < 1 Or Val(StrPos) > 15 Then
                Exit Function
            Else
                col = CShort(Val(StrPos) - 1)
            End If
        Else
            ' Otherwise the word runs down and the position must end with the row letter; "8H"
            ' also gives column 7, row 7.
            IntOrientation = 2
            If Asc(Right(StrPos, 1)) < 65 Or Asc(Right(StrPos, 1)) > 79 Then
                Exit Function
            Else
                lig = Asc(Right(StrPos, 1)) - 65
            End If
            StrPos = Left(StrPos, StrPos.Length - 1)
            If Val(StrPos) < 1 Or Val(StrPos) > 15 Then
                Exit Function
            Else
                col = CShort(Val(StrPos) - 1)
            End If
        End If

        If IntOrientation = 1 Then
            ' Example: starting at column 11 (col 10), a five-letter word ends exactly at column
            ' 15, and a six-letter word is refused.
            If col + Mot.Length > 15 Then
                Exit Function
            Else
                For i = 1 To CShort(Mot.Length)
                    If Mid(Mot, i, 1) = "-" Then
                        Grille(col + i - 1, lig) = ""
                    Else
                        Grille(col + i - 1, lig) = Mid(Mot, i, 1)
                    End If
                Next
            End If

        Else
            ' Applies the same bound for a word running down, measured on the row index.
            If lig + Mot.Length > 15 Then
                Exit Function
            Else
                For i = 1 To CShort(Mot.Length)
                    If Mid(Mot, i, 1) = "-" Then
                        Grille(col, lig + i - 1) = ""
                    Else
                        Grille(col, lig + i - 1) = Mid(Mot, i, 1)
                    End If
                Next
            End If
        End If
        PlacerMot = True

    End Function

    ''' <summary>
    ''' Gives the row index 0 to 14 from the position letter, at whichever end it sits, or -1 if
    ''' neither end is a letter A to O. Unlike PlacerMot it neither trims nor uppercases, so callers
    ''' pass positions already in that form.
    ''' </summary>
    Public Function GetLigne(ByRef StrPosition As String) As Short
        GetLigne = -1
        If Asc(Left(StrPosition, 1)) >= 65 And Asc(Left(StrPosition, 1)) <= 79 Then
            GetLigne = CShort(Asc(Left(StrPosition, 1)) - 65)
        Else
            If Asc(Right(StrPosition, 1)) < 65 Or Asc(Right(StrPosition, 1)) > 79 Then
                Exit Function
            Else
                GetLigne = CShort(Asc(Right(StrPosition, 1)) - 65)
            End If
        End If
    End Function

    ''' <summary>
    ''' Gives the column index 0 to 14 from the digits of either position form, or -1 if the letter
    ''' is missing or the number is not 1 to 15; "C12" and "12C" both give 11.
    ''' </summary>
    Public Function GetColonne(ByRef StrPosition As String) As Short
        GetColonne = -1
        If Asc(Left(StrPosition, 1)) >= 65 And Asc(Left(StrPosition, 1)) <= 79 Then
            If Val(Right(StrPosition, StrPosition.Length - 1)) < 1 Or Val(Right(StrPosition, StrPosition.Length - 1)) > 15 Then
                Exit Function
            End If
            GetColonne = CShort(Val(Right(StrPosition, StrPosition.Length - 1)) - 1)
        Else
            If Asc(Right(StrPosition, 1)) < 65 Or Asc(Right(StrPosition, 1)) > 79 Then
                Exit Function
            Else
                If Val(Left(StrPosition, StrPosition.Length - 1)) < 1 Or Val(Left(StrPosition, StrPosition.Length - 1)) > 15 Then
                    Exit Function
                Else
                    GetColonne = CShort(Val(Left(StrPosition, StrPosition.Length - 1)) - 1)
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Reads the word that begins at the given position, in the direction its form implies,
    ''' stopping at the first empty cell or at the board edge, and returns it uppercased. An invalid
    ''' position returns with no value set.
    ''' </summary>
    Public Function GetMot(ByRef StrPos As String) As String
        ' Retourne le mot du tableau et en position
        Dim r As Short, k As Short, i As Short, j As Short
        Dim IntOrientation As Short
        Dim StrPosition As String

        StrPosition = Trim(UCase(StrPos))
        If StrPosition.Length > 3 Then Exit Function

        If Asc(Left(StrPosition, 1)) >= 65 And Asc(Left(StrPosition, 1)) <= 79 Then
            IntOrientation = 1
            j = Asc(Left(StrPosition, 1)) - 65
            StrPosition = Right(StrPosition, StrPosition.Length - 1)
            If Val(StrPosition) < 1 Or Val(StrPosition) > 15 Then Exit Function
            i = CShort(Val(StrPosition) - 1)
        Else
            IntOrientation = 2
            If Asc(Right(StrPosition, 1)) < 65 Or Asc(Right(StrPosition, 1)) > 79 Then
                Exit Function
            Else
                j = Asc(Right(StrPosition, 1)) - 65
            End If
            StrPosition = Left(StrPosition, StrPosition.Length - 1)
            If Val(StrPosition) < 1 Or Val(StrPosition) > 15 Then Exit Function
            i = CShort(Val(StrPosition) - 1)
        End If

        If IntOrientation = 1 Then
            r = 0
            ' r counts the letters read, and the loop condition stops after column 14; starting at
            ' column 12, for example, it reads columns 12, 13 and 14 at most.
            Do
                r = r + 1
                If Grille(i + r - 1, j) <> "" Then
                    GetMot = GetMot + Grille(i + r - 1, j)
                Else
                    Exit Do
                End If
            Loop While (i + r) < 15
        Else
            r = 0
            Do
                r = r + 1
                If Grille(i, j + r - 1) <> "" Then
                    GetMot = GetMot + Grille(i, j + r - 1)
                Else
                    Exit Do
                End If
            Loop While (j + r) < 15
        End If
        GetMot = UCase(GetMot)
    End Function

    ''' <summary>
    ''' Scores one candidate at a horizontal position and returns it as a ClsMotScrabble. StrMot is
    ''' either a plain word or a word followed by a space and the joker letters in brackets, as
    ''' built by VerifierNecessiteTousJocker. For a joker word, each way of putting the joker
    ''' letters on matching letters of the word that fall on empty cells is scored, with the joker
    ''' letter uppercased so it earns 0 points. The highest score is kept, and a later tie replaces
    ''' an earlier one. IntOrientation 0 keeps the position as given; any other value means the grid
    ''' is transposed, and the position is turned back with InversePos.
    ''' </summary>
    Public Function ComptePointsMotHorizontal(ByRef StrMot As String, ByRef StrPosition As String, ByRef IntOrientation As Short) As ClsMotScrabble
        Dim ComptePoint As Short, ComptePointTemp As Short, r As Short
        Dim str0 As String, StrMotSansJock As String, strAjouteJoker As String
        ' vérifie si un jocker (espace) est dans le Mot (sinon 0), et si oui à quelle position
        ' Si un espace est dans le mot on teste en remplacant par un car. seul... (OU une 2 lettres, avec les 2 lettres chainées... ?
        Dim posjock As Short
        Dim WorkMot As String
        Dim strTemp As String
        Dim strJock1 As String, strJock2 As String
        Dim cp As Short
        Dim cpd As Short

        ' The result starts as whatever a new ClsMotScrabble holds, and if no joker placement
        ' fits, that is what is returned.
        ComptePointsMotHorizontal = New ClsMotScrabble

        ' y a t-il un espace ?
        posjock = InStr(StrMot, " ")
        If posjock = 0 Then
            ' ComptePointsMotHorizontalP takes StrMot by reference and rewrites the letters that
            ' fall on occupied cells with the board letters, so Mot below stores the word as it
            ' will stand on the board.
            cpd = ComptePointsMotHorizontalP(StrMot, StrPosition)
            ComptePointsMotHorizontal.Mot = StrMot
            ComptePointsMotHorizontal.Pts = cpd
            If IntOrientation = 0 Then
                ComptePointsMotHorizontal.Pos = StrPosition
            Else
                ComptePointsMotHorizontal.Pos = InversePos(StrPosition)
            End If

            Return ComptePointsMotHorizontal
        End If

        ' For "maison (s)" the space is at 7, giving "maison" before it. Right takes the last 2
        ' characters, "s)", and the next line drops the bracket, leaving "s".
        StrMotSansJock = Left$(StrMot, posjock - 1)
        strAjouteJoker = Right$(StrMot, StrMot.Length - posjock - 1)
        strAjouteJoker = Left$(strAjouteJoker, strAjouteJoker.Length - 1) 'coupe le parenthèse droite

        ' With one joker letter, each position of the word holding that letter is tried in turn on
        ' a fresh copy of the word.
        If strAjouteJoker.Length = 1 Then
            For posjock = 1 To Len(StrMotSansJock)
                str0 = StrMotSansJock
                strTemp = Left$(strAjouteJoker, 1) ' Il s'agit du jocker...
                If Mid(StrMotSansJock, posjock, 1) = strTemp Then
                    ' Only a cell that is still empty can take a joker; a letter already on the
                    ' board is used as it is.
                    If Me.Cell(GetColonne(StrPosition) + posjock - 1, GetLigne(StrPosition)) = "" Then
                        Mid(str0, posjock, 1) = UCase(strTemp)
                        cpd = ComptePointsMotHorizontalP(str0, StrPosition)
                        If cpd >= ComptePointsMotHorizontal.Pts Then
                            ComptePointsMotHorizontal.Pts = cpd
                            ComptePointsMotHorizontal.Mot = str0
                            If IntOrientation = 0 Then
                                ComptePointsMotHorizontal.Pos = StrPosition
                            Else
                                ComptePointsMotHorizontal.Pos = InversePos(StrPosition)
                            End If
                        End If
                    End If
                End If
            Next
        Else
            ' With two or more joker letters, the first and last are tried in pairs: the first
            ' goes on the outer position and the second on the inner one, each only on an empty
            ' cell.
            strJock1 = Left$(strAjouteJoker, 1)
            strJock2 = Right$(strAjouteJoker, 1)
            For posjock = 1 To StrMotSansJock.Length ' Debut du mot avant un jocker
                str0 = StrMotSansJock
                If Mid(StrMotSansJock, posjock, 1) = strJock1 Then
                    If Me.Cell(GetColonne(StrPosition) + posjock - 1, GetLigne(StrPosition)) = "" Then
                        Mid(str0, posjock) = UCase(strJock1)
                        For r = 1 To StrMotSansJock.Length ' La deuxième lettre du jocker
                            WorkMot = str0
                            If Mid(str0, r, 1) = strJock2 Then
                                ' il y a une lettre
                                If Me.Cell(GetColonne(StrPosition) + r - 1, GetLigne(StrPosition)) = "" Then
                                    ' A Mid statement without a length replaces as many characters
                                    ' as the right side holds, here one.
                                    Mid(WorkMot, r) = UCase(strJock2)
                                    cpd = ComptePointsMotHorizontalP(WorkMot, StrPosition)
                                    If cpd >= ComptePointsMotHorizontal.Pts Then
                                        ComptePointsMotHorizontal.Pts = cpd
                                        ComptePointsMotHorizontal.Mot = WorkMot
                                        If IntOrientation = 0 Then
                                            ComptePointsMotHorizontal.Pos = StrPosition
                                        Else
                                            ComptePointsMotHorizontal.Pos = InversePos(StrPosition)
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Builds one hexadecimal digit per character from its point value. Uppercase characters give
    ''' "0", and a value above 15 would take two digits.
    ''' </summary>
    Private Function StrPoints(ByRef StrTemp As String) As String
        Dim j As Short
        StrPoints = ""
        For j = 1 To StrTemp.Length
            StrPoints = StrPoints & Hex$(PointLettres(Mid(StrTemp, j, 1)))
        Next j
    End Function

    ''' <summary>
    ''' Returns the score of StrMot laid across from StrPosition on the current Grille, without
    ''' changing Grille. The word is laid on a copy, then the main word is scored and each cross
    ''' word formed by a new tile is added. Letters of StrMot that fall on occupied cells are
    ''' replaced, in the caller's string, by the board letters.
    ''' </summary>
    Private Function ComptePointsMotHorizontalP(ByRef StrMot As String, ByRef StrPosition As String) As Short

        Dim lig As Short, i As Short, j As Short, SecondPassPoint As Short
        Dim str As String
        Dim str1 As String
        Dim tourtemp(14, 14) As String
        Dim m As Short, k As Short, cp As Short, cpd As Short, mult As Short, r As Short, x As Short, ligMin As Short, ligMax As Short
        Dim cpMot As Short
        ' tourtemp starts as an exact copy of Grille, so later on a cell holds a new tile exactly
        ' where the two differ.
        For m = 0 To 14
            For k = 0 To 14
                tourtemp(m, k) = Grille(m, k)
            Next
        Next
        System.Windows.Forms.Application.DoEvents()


        lig = GetLigne(StrPosition)
        i = GetColonne(StrPosition)
        cpd = 0

        Dim nbrempty As Short = 0

        ' nbrempty counts the covered cells that were empty, meaning the tiles this move places.
        ' When it reaches exactly seven, the final total, cross words included, is tripled.
        For x = 1 To CShort(StrMot.Length)
            If tourtemp(x + i - 1, lig) = "" Then
                nbrempty += 1
            End If
            If Grille(x + i - 1, lig) = "" Then
                str1 = Mid(StrMot, x, 1)
            Else
                str1 = Grille(x + i - 1, lig)
                Mid(StrMot, x, 1) = str1
            End If
            tourtemp(x + i - 1, lig) = str1
        Next x

        'Maintenant incrémente les points sur la grille
        cpd = 0
        mult = 1
        ' The main word is read from the start column up to the first empty cell or the edge, so
        ' letters already on the board right after the word are counted too; letters before the
        ' start column are not.
        For x = i To 14
            str1 = tourtemp(x, lig)
            If str1 = "" Then Exit For
            cp = PointLettres(str1)

            ' Premiums count only on newly placed tiles. Letter codes multiply that letter's
            ' points, while word codes build a factor applied to the whole sum. For example,
            ' letters worth 1, 1 and 3, with the second on code 1 and the third on code 5, give (1
            ' + 2 + 3) × 3 = 18.
            If tourtemp(x, lig) <> Grille(x, lig) Then
                ' mult1=lettre mult2=mot
                Select Case If(mOrientation = "H", GrillePoints(x, lig), GrillePoints(lig, x))
                    Case 1 '"ltr2"
                        cp = 2 * cp
                    Case 2 '"ltr3"
                        cp = 3 * cp
                    Case 3 '"ltr4"
                        cp = 4 * cp
                    Case 4 '"mot2"
                        mult = mult * 2
                    Case 5 '"mot3"
                        mult = mult * 3
                    Case 6 '"mot4"
                        mult = mult * 4
                End Select
            End If
            cpd += cp
        Next x

        cpd = cpd * mult 'Points de la liaison
        'Maintenant incrémente les points sur la Hauteur !! (AIE)
        ' qui va de ligMin à ligMax (longueur MOT !!)
        For x = i To 14

            ' For cross words, each column holding a new tile that is not "?" is scanned up and
            ' down from the word's row to find the vertical word through that tile, and mult
            ' restarts at 1 for each such column.
            If Grille(x, lig) <> tourtemp(x, lig) And tourtemp(x, lig) <> "?" Then

                mult = 1
                cpMot = 0
                ' ligMin and ligMax grow up and down from the new tile while the column stays filled,
                ' which gives the vertical word through it.
                ligMin = lig
                ' With letters at rows lig-1 and lig-2 and an empty cell at lig-3, ligMin ends at
                ' lig-2.
                If lig > 0 Then
                    For r = lig To 1 Step -1
                        str = tourtemp(x, r - 1)
                        If str = "" Then
                            Exit For
                        Else
                            ligMin = r - 1 'MOT !
                            Continue For
                        End If
                    Next
                End If
                ' ligMin est le début du mot (cpd)

                ligMax = lig
                ' ligMax is found the same way downward, stopping at row 14.
                If lig < 14 Then
                    For r = lig To 13
                        str = tourtemp(x, r + 1)
                        If str = "" Then
                            Exit For
                        Else
                            ligMax = r + 1
                            Continue For
                        End If
                    Next
                End If
                ' ligMax est la fin du mot (cpd)

                If ligMax - ligMin >= 1 Then
                    'on occupe 2 cases
                    For m = ligMin To ligMax
                        ' This runs only when the span covers at least two cells; a lone new tile
                        ' with no vertical neighbours adds nothing here.
                        str = tourtemp(x, m)
                        cp = PointLettres(str)

                        ' Within the span only the new tile's cell is empty on the board, so the
                        ' premium applies once and is read from that tile's square at (x, lig).
                        If Grille(x, m) = "" Then
                            Select Case If(mOrientation = "H", GrillePoints(x, lig), GrillePoints(lig, x))
                                Case 1 '"lt2"
                                    cp = 2 * cp
                                Case 2 '"lt3"
                                    cp = 3 * cp
                                Case 3 '"lt4"
                                    cp = 4 * cp
                                Case 4 '"mt2"
                                    mult = mult * 2
                                Case 5 '"mt3"
                                    mult = mult * 3
                                Case 6 '"mt4"
                                    mult = mult * 4
                            End Select
                        End If

                        cpMot = cpMot + cp
                    Next m

                    ' Each cross word adds its own letter sum, times its own word factor, to the
                    ' main-word score.
                    cpd = cpd + (cpMot * mult)

                End If
            End If
        Next x

        cpd = cpd + SecondPassPoint

        'points bonus
        If nbrempty = 7 Then cpd = cpd * 3


        ComptePointsMotHorizontalP = cpd

    End Function

    ''' <summary>
    ''' Turns a position into the other form with row and column exchanged, which maps a cell of the
    ''' transposed grid to the same square of the real board and flips the direction. For example,
    ''' "C5" (row 2, column 4) becomes "3E", which is column 2, row 4 going down, and "5C" becomes
    ''' "E3".
    ''' </summary>
    Public Function InversePos(ByRef StrPosition As String) As String
        Dim ligne As Short, colonne As Short

        ligne = GetLigne(StrPosition)
        colonne = GetColonne(StrPosition)

        If Asc(Left(StrPosition, 1)) >= 65 And Asc(Left(StrPosition, 1)) <= 79 Then
            InversePos = VB6.Format(ligne + 1) & Chr(65 + colonne)
        Else
            InversePos = Chr(65 + colonne) & VB6.Format(ligne + 1)
        End If
    End Function

    ''' <summary>
    ''' Gives the points of one letter. Lowercase letters index POINTSDELETTRE from 0 for "a", while
    ''' any character coded below "a", including uppercase joker letters and the space, scores 0.
    ''' Only the first character counts.
    ''' </summary>
    Public Function PointLettres(ByRef StrCar As String) As Short

        If Asc(StrCar) < 97 Then
            PointLettres = 0
        Else
            PointLettres = ModMain.POINTSDELETTRE(Asc(StrCar) - 97)
        End If

    End Function

    ''' <summary>
    ''' Fills TabPossibilites, which needs at least 15 slots, with a tag for each cell of row IntLig
    ''' on both sides of IntCol. An occupied cell gets "F"; an empty one gets "H" when the cell
    ''' above holds a letter, "B" when the cell below does, "HB" for both and "L" for neither. Each
    ''' side stops at the board edge or once its budget of empty cells runs out, and cells beyond
    ''' stay "".
    ''' </summary>
    Private Sub GetTabPossibiliteFrom(ByRef IntCol As Short, ByRef IntLig As Short, ByRef IntLgPicoche As Short, ByRef DeltaCol As Short, ByRef TabPossibilites() As String)
        ' Ajoute les possibilités de placer une lettre aux abords de Intcol,IntLig
        ' DeltaCol permet de savoir si l'on scanne vers la gauche (-1) ou la droit (1)
        Dim strEmp As String, pLg As Short, c As Short
        pLg = IntLgPicoche
        For c = 0 To 14
            TabPossibilites(c) = ""
        Next c

        ' The left scan starts at IntCol - 1 + DeltaCol and walks to column 0. Its budget of
        ' IntLgPicoche is spent before a cell is tagged, so at most IntLgPicoche - 1 empty cells
        ' get a tag, for example 6 for a budget of 7.
        For c = IntCol - 1 + DeltaCol To 0 Step -1
            strEmp = ""
            If Me(c, IntLig) = "" Then
                pLg = pLg - 1
                If pLg = 0 Then Exit For
                If Not IntLig < 1 Then
                    If Me(c, IntLig - 1) <> "" Then strEmp = strEmp & "H"
                End If
                If Not IntLig > 13 Then
                    If Me(c, IntLig + 1) <> "" Then strEmp = strEmp & "B"
                End If
                If strEmp = "" Then strEmp = "L"
            Else
                strEmp = "F"
            End If
            TabPossibilites(c) = strEmp
        Next c
        ' The right scan starts at IntCol + DeltaCol with a budget of IntLgPicoche + 1 - DeltaCol,
        ' so with DeltaCol 1 it tags as many empty cells as the left side, and with DeltaCol -1
        ' two more.
        pLg = IntLgPicoche + 1 - DeltaCol
        For c = IntCol + DeltaCol To 14
            strEmp = ""
            If Me(c, IntLig) = "" Then
                pLg = pLg - 1
                If pLg = 0 Then Exit Sub
                If Not IntLig < 1 Then
                    If Me(c, IntLig - 1) <> "" Then strEmp = strEmp & "H"
                End If
                If Not IntLig > 13 Then
                    If Me(c, IntLig + 1) <> "" Then strEmp = strEmp & "B"
                End If
                If strEmp = "" Then strEmp = "L"
            Else
                strEmp = "F"
            End If
            TabPossibilites(c) = strEmp
        Next c
    End Sub

    ''' <summary>
    ''' Returns the part before the first space, or the whole string when there is none; "tarte (t)"
    ''' gives "tarte".
    ''' </summary>
    Private Function SansJock(ByRef StrMot As String) As String
        ' retourne StrMot SANS le Jocker
        Dim j As Short
        j = InStr(StrMot, " ")
        If j > 0 Then
            SansJock = Left(StrMot, j - 1)
        Else
            SansJock = StrMot
        End If
    End Function

    ''' <summary>
    ''' Returns the part from the first space on, space included, so "tarte (t)" gives " (t)"; with
    ''' no space it returns "".
    ''' </summary>
    Private Function AjouteJocker(ByRef StrMot As String) As String
        Dim j As Short
        j = InStr(StrMot, " ")
        If j > 0 Then
            AjouteJocker = Right(StrMot, StrMot.Length - j + 1)
        Else
            AjouteJocker = ""
        End If
    End Function

    ''' <summary>
    ''' Rewrites StrMot in place, keeping in brackets only the joker letters that StrLettres cannot
    ''' supply, and returns the length of the bare word. A joker letter is kept when StrLettres
    ''' lacks it or when the word uses it more often than StrLettres holds it. For "tarte (t)" with
    ''' letters holding one "t", the word needs two, so "t" stays; with two "t" it is dropped,
    ''' giving "tarte ()". The code takes the space as present, and PlacerPremierMot only calls it
    ''' then.
    ''' </summary>
    Private Function VerifierNecessiteTousJocker(ByRef StrMot As String, ByRef StrLettres As String) As Short
        ' Vérifie si avec les lettres possédées CURRENT_USER, on peut utiliser TOUS les jokers
        Dim c As Short, i As Short
        Dim StrTmp As String, strAjouteJoker As String, strUtile As String
        Dim StrMotSansJock As String
        Dim CompteurLettresMotPossede As Short, CompteurLettresMotUtile As Short
        ' On ne doit pas utiliser de JOCKER pour lettre déjà possédées sauf si toutes les lettres du mot sont jockers

        CompteurLettresMotUtile = 0
        strUtile = ""

        ' The joker letters are parsed as in ComptePointsMotHorizontal: the characters between "("
        ' and ")" after the space.
        c = InStr(StrMot, " ")
        strAjouteJoker = Right(StrMot, StrMot.Length - c - 1)
        strAjouteJoker = Left(strAjouteJoker, strAjouteJoker.Length - 1)
        StrMotSansJock = Left(StrMot, c - 1)

        ' Each joker letter is judged on its own with counters that restart, so a letter listed
        ' twice is judged twice the same way.
        For c = 1 To CShort(strAjouteJoker.Length)
            StrTmp = Mid(strAjouteJoker, c, 1)
            CompteurLettresMotPossede = 0
            CompteurLettresMotUtile = 0
            For i = 1 To CShort(StrLettres.Length)
                If Mid(StrLettres, i, 1) = StrTmp Then
                    CompteurLettresMotPossede += 1
                End If
            Next i
            If CompteurLettresMotPossede <> 0 Then
                For i = 1 To CShort(StrMotSansJock.Length)
                    If Mid(StrMotSansJock, i, 1) = StrTmp Then
                        CompteurLettresMotUtile += 1
                    End If
                Next i
                If CompteurLettresMotUtile > CompteurLettresMotPossede Then
                    strUtile = strUtile & StrTmp
                End If
            Else
                strUtile = strUtile & StrTmp
            End If
        Next c


        StrMot = StrMotSansJock & " (" & strUtile & ")"
        Return StrMotSansJock.Length

    End Function

    ''' <summary>
    ''' Lists every anagram of Lettres that the dictionary yields, and for each stores every
    ''' position across row H at which the word covers column 8. It returns the number of
    ''' candidates, since slots start at 1.
    ''' </summary>
    Private Function PlacerPremierMot(ByRef Lettres As String) As Integer
        ' Place le premier Mot
        Dim minLg As Short, LgMotSansJock As Short
        Dim i As Integer, Nombre As Integer, r As Short
        Dim smot As String
        Dim strPosition As String


        ' On affiche tous les mots anagramme possibles
        Nombre = Ana.AnaGramme(Lettres, "", 0)


        For i = 1 To Nombre
            System.Windows.Forms.Application.DoEvents()
            smot = LCase(Ana.GetMot(i))
            r = InStr(smot, " ")
            If r <> 0 Then
                ' avec Jocker
                LgMotSansJock = VerifierNecessiteTousJocker(smot, Lettres)
            Else
                ' sans jocker
                LgMotSansJock = CShort(smot.Length)
            End If

            ' A 5-letter word gives minLg 4, so positions H4 to H8 are used, spanning columns 4-8
            ' through 8-12. The length excludes the joker part, so "tarte (t)" counts as 5.
            minLg = CShort(9 - LgMotSansJock)
            For r = minLg To 8
                strPosition = "H" & VB6.Format(r)
                ' The row is always H and the grid untransposed, hence orientation 0.
                TabSolution(PtrSolution) = ComptePointsMotHorizontal(smot, strPosition, 0)
                PtrSolution = PtrSolution + 1
            Next r
        Next i
        Return PtrSolution - 1
    End Function
    ''' <summary>
    ''' Runs a full search for Lettres and returns the number of candidates stored in TabSolution
    ''' from index 1. The opening move goes through PlacerPremierMot. Later moves scan every
    ''' occupied cell twice, once on the normal grid (orientation 0) and once on the transposed grid
    ''' (orientation 1), with SwapGrille before and after the second scan so the board ends as it
    ''' began. Abort cuts both scans short, and the candidates stored so far are still counted.
    ''' </summary>
    Public Function TrouveSolution(ByRef Lettres As String) As Integer

        ' A fresh finder is made for each search and fed the simplified or the full dictionary
        ' according to DicoSimplifie.
        Ana = New ClsMots
        If DicoSimplifie Then
            Ana.Dictionnaire = ModMain.DicoSimp
        Else
            Ana.Dictionnaire = ModMain.Dico
        End If

        PtrSolution = 1
        ' Earlier candidates are discarded; the array holds slots 0 to 100000, and counting starts
        ' at slot 1.
        ReDim TabSolution(100000)

        '-------------Commun-----------------
        mSolutionTrouvee = False
        ' IsSearching stays True until the search returns. Abort is cleared so that an earlier
        ' request does not stop this search.
        mIsSearching = True
        mAbort = False
        '------------------------------------

        If mPremierMot = True Then
            '------------Premier Mot ----------
            TrouveSolution = PlacerPremierMot(Lettres)
            mSolutionTrouvee = True
            mIsSearching = False
        Else

            '------------Autres mots ----------
            Dim StrPosition As String
            ' The reset call returns no position, so the loop's first ChercheLettre gives the
            ' first occupied cell.
            StrPosition = ChercheLettre(True)
            While True
                StrPosition = ChercheLettre()
                If StrPosition = "" Then Exit While

                ' Abort is rechecked before each zone routine, so a request made during one
                ' routine skips the rest for that cell.
                If Not mAbort Then Call ComputeZoneHaut(StrPosition, Lettres, 0)
                If Not mAbort Then Call ComputeZoneCentrale(StrPosition, Lettres, 0)
                If Not mAbort Then Call ComputeZoneBas(StrPosition, Lettres, 0)
                If mAbort = True Then Exit While

            End While

            ' Je suis Obligé de scanner 2 fois ces cases 
            ' passage en Horizntal (tiens toi bien) pour mots Verticaux


            Call SwapGrille()
            ' Transposing turns vertical words into horizontal ones for the same routines.
            ' Orientation 1 tells them that positions must be turned back with InversePos.
            StrPosition = ChercheLettre(True)
            While True
                StrPosition = ChercheLettre()
                If StrPosition = "" Then Exit While

                If Not mAbort Then Call ComputeZoneHaut(StrPosition, Lettres, 1)
                If Not mAbort Then Call ComputeZoneCentrale(StrPosition, Lettres, 1)
                If Not mAbort Then Call ComputeZoneBas(StrPosition, Lettres, 1)
                If mAbort = True Then Exit While

            End While
            ' The second swap restores the board and sets mOrientation back to "H", which scoring
            ' and later PlacerMot calls rely on.
            Call SwapGrille()

            TrouveSolution = PtrSolution - 1
            mSolutionTrouvee = True
            mIsSearching = False
        End If

    End Function

    ''' <summary>
    ''' Picks one stored candidate for difficulty IntNiveau 1 to 5. Level 5 gives the highest score;
    ''' lower levels give the candidate whose score is closest to a target. The target is the top
    ''' score times IntNiveau / 5, times 1.2 with the simplified dictionary, then capped per level.
    ''' A top score of 80 at level 3 gives 48, or 57.6 rounded by CInt to 58 with the simplified
    ''' dictionary; at level 1, a top of 400 gives 80, capped to 70.
    ''' </summary>
    Public Function GetSolution(ByRef IntNiveau As Short) As ClsMotScrabble
        Dim Ptr As Integer
        Dim MaxPoints As Short
        Dim PtrMaxPoints As Integer
        Dim Points As Integer
        Dim Multiple As Single
        Dim Delta As Short
        Dim PtrDelta As Integer

        ' Get Max Points
        MaxPoints = 0
        ' The strict comparison keeps the first candidate among equal top scores.
        For Ptr = 1 To PtrSolution - 1
            If TabSolution(Ptr).Pts > MaxPoints Then
                MaxPoints = TabSolution(Ptr).Pts
                PtrMaxPoints = Ptr
            End If
        Next Ptr

        If IntNiveau = 5 Then
            ' Il s'agit du Maxi
            Return TabSolution(PtrMaxPoints)
        Else
            ' Il s'agit d'un niveau limité. 
            ' Le dicosimp donne un avantage de 20% pour afficher d'avantage de mots et donc
            ' sécuriser le Jeu.
            If Not DicoSimplifie Then
                Multiple = 1
            Else
                Multiple = 1.2
            End If
            Points = CInt(MaxPoints * (IntNiveau / 5) * Multiple)

            Select Case IntNiveau
                Case 4
                    If Points > 220 Then Points = 220
                Case 3
                    If Points > 170 Then Points = 170
                Case 2
                    If Points > 100 Then Points = 100
                Case 1
                    If Points > 70 Then Points = 70
            End Select

            Delta = 9999
            For Ptr = 1 To PtrSolution - 1
                ' The strict comparison keeps the earlier candidate when two are equally close to
                ' the target.
                If Math.Abs(TabSolution(Ptr).Pts - Points) < Delta Then
                    Delta = CShort(Math.Abs(TabSolution(Ptr).Pts - Points))
                    PtrDelta = Ptr
                End If
            Next Ptr

            Return TabSolution(PtrDelta)

        End If

    End Function

    ''' <summary>
    ''' Sorts the stored candidates by points, highest first, and marks exact duplicates with Mot
    ''' "#". It then appends the others to ListesCoups.ListView1 with word, position and points.
    ''' </summary>
    Public Sub Solution()
        Dim i As Integer, j As Integer
        Dim temp As ClsMotScrabble
        ' Tri de la solution

        For i = 1 To PtrSolution - 1
            ' Swapping whenever entry j scores less than entry i, over all pairs, leaves the array
            ' in descending order of points once i has run through every slot.
            For j = 1 To PtrSolution - 1
                If TabSolution(j).Pts < TabSolution(i).Pts Then
                    temp = TabSolution(j)
                    TabSolution(j) = TabSolution(i)
                    TabSolution(i) = temp
                Else
                    ' When two entries at different slots are equal in word, points and position,
                    ' entry j is renamed "#". It then no longer matches, so the other copy
                    ' survives and is listed.
                    If (TabSolution(j).Mot = TabSolution(i).Mot) Then
                        If (TabSolution(j).Pts = TabSolution(i).Pts) Then
                            If (TabSolution(j).Pos = TabSolution(i).Pos) Then
                                If Not i = j Then
                                    TabSolution(j).Mot = "#"
                                End If
                            End If
                        End If
                    End If
                End If
            Next j
        Next i


        For i = 1 To PtrSolution - 1
            If TabSolution(i).Mot <> "#" Then

                With ListesCoups.ListView1
                    Dim ListItm As System.Windows.Forms.ListViewItem
                    ListItm = New System.Windows.Forms.ListViewItem

                    ' InverserCase shows ordinary letters in capitals and joker letters in
                    ' lowercase.
                    ListItm.Text = InverserCase(TabSolution(i).Mot)
                    ListItm.SubItems.Add(TabSolution(i).Pos)
                    ' Str puts a leading space before a non-negative number.
                    ListItm.SubItems.Add(Str(TabSolution(i).Pts))
                    .Items.Add(ListItm)

                End With
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Swaps the case of each letter. Characters without case stay as they are, because UCase
    ''' leaves them equal and LCase does not change them.
    ''' </summary>
    Public Function InverserCase(ByVal Chaine As String) As String
        Dim i As Integer, lettre As Char
        For i = 1 To Chaine.Length
            lettre = Mid(Chaine, i, 1)
            If lettre = UCase(lettre) Then
                InverserCase = InverserCase & LCase(lettre)
            Else
                InverserCase = InverserCase & UCase(lettre)
            End If
        Next

    End Function

End Class
