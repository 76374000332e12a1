''' <summary>
''' Finds dictionary words in a letter tree reached through a ClsDictionnaire, whose GetNoeud(node,
''' letter) is used as a child node or 0 and MotExisteByNoeud(node, letter) as "a word ends on this
''' letter", with letters numbered A=1 to Z=26. IsMotexiste and IsMotCommencePar walk one string
''' down the tree. AnaGramme and AnaGrammSelonMasque fill TabResultat by a recursive depth-first
''' search over a rack of letters where "?" is a wildcard, and the second also fits words to a board
''' mask. Results are read back through TotalMots and GetMot, and the Dictionnaire property must be
''' set before any search.
''' </summary>
Friend Class ClsMots
  ''' <summary>
  ''' Results sit at indexes 1 and up, and slot 0 stays empty; after a search the array is trimmed
  ''' so its upper bound equals the result count.
  ''' </summary>
  Private TabResultat() As String
  ''' <summary>
  ''' Holds the parent nodes of fixed mask letters consumed in AnaGrammSelonMasqueP, so the end of
  ''' each call can climb back up the tree.
  ''' </summary>
  Private PileNoeuds As ClsPile
  ''' <summary>
  ''' Letters chosen for wildcards along the current search path; it grows and shrinks in step with
  ''' MotComplet so each result can show them.
  ''' </summary>
  Private StrJocker As String
  Private mDico As ClsDictionnaire
  ''' <summary>
  ''' Next free slot in TabResultat, reset to 1 by each search.
  ''' </summary>
  Private PtrResultat As Integer
  ''' <summary>
  ''' Uppercases StrMot in the caller's variable, takes the first letter's index as its node, then
  ''' follows one child per later letter, returning False at the first missing child. The final test
  ''' asks whether a word ends on the last letter under its parent IntPrec. For "CHAT" the walk
  ''' starts at node 3, follows H and A, and then tests T (20) under the node reached by A. A
  ''' one-letter word tests MotExisteByNoeud(0, letter). A non-zero PtrPere skips the first
  ''' character. PtrPere comes back holding the last node reached, and StrMot must not be empty.
  ''' </summary>
  Public Function IsMotexiste(ByRef StrMot As String, Optional ByRef PtrPere As Integer = 0) As Boolean
    Dim Ir As Short
    Dim IntPrec As Integer
    Dim IntSuiv As Integer

    StrMot = UCase(StrMot)
    If PtrPere = 0 Then
      Ir = Asc(Left(StrMot, 1)) - 64
      PtrPere = Ir
    End If

    For IntIdx As Short = 2 To Len(StrMot)
      Ir = Asc(Mid(StrMot, IntIdx, 1)) - 64
      IntSuiv = mDico.GetNoeud(PtrPere, Ir)
      If IntSuiv = 0 Then
        Exit Function
      Else
        IntPrec = PtrPere
        PtrPere = IntSuiv
      End If
    Next

    If mDico.MotExisteByNoeud(IntPrec, Ir) = True Then
      IsMotexiste = True
    End If
  End Function
  ''' <summary>
  ''' Uses the same walk as IsMotexiste but without uppercasing. It returns the node reached after
  ''' the whole prefix, or 0 as soon as a letter has no child, so the result both tests the prefix
  ''' and gives the node to continue from. PtrPere is updated during the walk, even when it fails.
  ''' </summary>
  Public Function IsMotCommencePar(ByRef StrMot As String, Optional ByRef PtrPere As Integer = 0) As Integer
    Dim Ir As Short
    Dim IntPrec As Integer
    Dim IntSuiv As Integer

    If PtrPere = 0 Then
      Ir = Asc(Left(StrMot, 1)) - 64
      PtrPere = Ir
    End If

    For IntIdx As Short = 2 To Len(StrMot)
      Ir = Asc(Mid(StrMot, IntIdx, 1)) - 64
      IntSuiv = mDico.GetNoeud(PtrPere, Ir)
      If IntSuiv = 0 Then
        Exit Function
      Else
        IntPrec = PtrPere
        PtrPere = IntSuiv
      End If
    Next

    IsMotCommencePar = PtrPere
  End Function
  ''' <summary>
  ''' LngIndex runs from 1 to TotalMots.
  ''' </summary>
  Public Function GetMot(ByRef LngIndex As Integer) As String
    GetMot = TabResultat(LngIndex)
  End Function
  ''' <summary>
  ''' Equals the result count once a search has trimmed TabResultat.
  ''' </summary>
  Public Function TotalMots() As Integer
    TotalMots = UBound(TabResultat)
  End Function
  ''' <summary>
  ''' Entry point for plain anagrams: it resets the results, moves the wildcards to the end of the
  ''' rack, searches, trims to the filled slots and sorts by length, then returns the count. StrMot
  ''' is rewritten in the caller's variable.
  ''' </summary>
  Public Function AnaGramme(ByRef StrMot As String, Optional ByRef MotComplet As String = "", Optional ByRef PtrArbre As Integer = 0) As Integer
    Dim Ir As Integer
    Dim NbJokers As Integer
    Dim IntJoker As Short
    Dim IntIdx As Integer

    ' Leaves room for MAXMOTS results at indexes 1 to MAXMOTS.
    ReDim TabResultat(0)
    ReDim TabResultat(MAXMOTS)
    PtrResultat = 1

    StrJocker = ""
    ' Removes and counts each "?", then appends them all at the end, so "A?B?" becomes "AB??".
    ' With wildcards last, real letters are tried first at each depth, and a wildcard then skips
    ' the letters a real tile already tried there.
    Do
      IntJoker = InStr(StrMot, "?")
      If IntJoker Then
        StrMot = Left(StrMot, IntJoker - 1) & Right(StrMot, Len(StrMot) - IntJoker)
        NbJokers = NbJokers + 1
      Else
        Exit Do
      End If
    Loop
    StrMot = StrMot & New String("?"c, NbJokers)


    AnaGrammeP(UCase(StrMot))
    Ir = UBound(TabResultat)
    ' Stops at the first empty slot. If all MAXMOTS slots are filled, the loop ends with IntIdx =
    ' MAXMOTS + 1, so the trim keeps every one.
    For IntIdx = 1 To Ir
      If TabResultat(IntIdx) = "" Then
        Exit For
      End If
    Next
    ReDim Preserve TabResultat(IntIdx - 1)
    Call ClasserMotsParLongueur()
    AnaGramme = IntIdx - 1
  End Function
  ''' <summary>
  ''' At each depth, each distinct letter left in StrMot is tried once as the next letter under node
  ''' PtrArbre; it is recorded when a word ends there and followed into the child node with that
  ''' tile removed. MotComplet is shared by reference down the recursion and loses its last letter
  ''' after each branch, so on return it is as the caller left it.
  ''' </summary>
  Private Sub AnaGrammeP(ByRef StrMot As String, Optional ByRef MotComplet As String = "", Optional ByRef PtrArbre As Integer = 0)
    Dim Ir As Short
    Dim Ti As String
    Dim ChrI As String
    Dim Tr As Short
    Dim StrDejaSorti As String

    For IntIdx As Short = 1 To Len(StrMot)
      ChrI = Mid(StrMot, IntIdx, 1)
      If ChrI <> "?" Then
        ' StrDejaSorti is local to this depth, so a rack with two E's explores the E branch only
        ' once and yields no duplicate words.
        If InStr(StrDejaSorti, ChrI) = 0 Then
          Ir = Asc(Left(ChrI, 1)) - 64
          MotComplet = MotComplet & ChrI
          StrDejaSorti = StrDejaSorti & ChrI
          Ti = StrMot
          Ti = Left(Ti, IntIdx - 1) & Right(Ti, Len(Ti) - IntIdx)
          If mDico.MotExisteByNoeud(PtrArbre, Ir) = True Then
            AjouteListe(MotComplet, StrJocker)
          End If
          If Ti <> "" Then
            If (mDico.GetNoeud(PtrArbre, Ir) <> 0) Then
              AnaGrammeP(Ti, MotComplet, mDico.GetNoeud(PtrArbre, Ir))
            End If
          End If
          MotComplet = Left(MotComplet, Len(MotComplet) - 1)
        End If
      Else
        ' A wildcard tries A to Z, skipping letters already tried at this depth; every letter is
        ' then marked, so a second "?" at the same depth adds nothing and repeats no results.
        For Tr = 65 To 90
          ChrI = Chr(Tr)
          If InStr(StrDejaSorti, ChrI) = 0 Then
            Ir = Asc(Left(ChrI, 1)) - 64
            MotComplet = MotComplet & ChrI
            ' The chosen letter also goes into StrJocker so the result reads like "CHAT (H)", and
            ' it is removed again at the end of the branch.
            StrJocker = StrJocker & ChrI
            StrDejaSorti = StrDejaSorti & ChrI
            Ti = StrMot
            Ti = Left(Ti, IntIdx - 1) & Right(Ti, Len(Ti) - IntIdx)
            If mDico.MotExisteByNoeud(PtrArbre, Ir) = True Then
              AjouteListe(MotComplet, StrJocker)
            End If
            If Ti <> "" Then
              If (mDico.GetNoeud(PtrArbre, Ir) <> 0) Then
                AnaGrammeP(Ti, MotComplet, mDico.GetNoeud(PtrArbre, Ir))
              End If
            End If
            MotComplet = Left(MotComplet, Len(MotComplet) - 1)
            StrJocker = Left(StrJocker, Len(StrJocker) - 1)
          End If
        Next
      End If
    Next
  End Sub
  ''' <summary>
  ''' Works like AnaGramme but only fits words to StrMasque, where "*" is an empty square for a rack
  ''' letter and any other character is a fixed letter. Words start at the mask's first position and
  ''' need at least IntLgMini letters, and the results are not sorted.
  ''' </summary>
  Public Function AnaGrammSelonMasque(ByRef StrMasque As String, ByRef StrMot As String, ByRef IntLgMini As Short) As Integer
    Dim Ir As Integer
    Dim NbJokers As Integer
    Dim IntJoker As Short
    Dim IntIdx As Integer

    ReDim TabResultat(0)
    ReDim TabResultat(MAXMOTS)
    PtrResultat = 1

    StrJocker = ""
    Do
      IntJoker = InStr(StrMot, "?")
      If IntJoker Then
        StrMot = Left(StrMot, IntJoker - 1) & Right(StrMot, Len(StrMot) - IntJoker)
        NbJokers = NbJokers + 1
      Else
        Exit Do
      End If
    Loop
    StrMot = StrMot & New String("?"c, NbJokers)


    AnaGrammSelonMasqueP(UCase(StrMasque), UCase(StrMot), IntLgMini)
    Ir = UBound(TabResultat)
    For IntIdx = 1 To Ir
      If TabResultat(IntIdx) = "" Then
        Exit For
      End If
    Next
    ReDim Preserve TabResultat(IntIdx - 1)
    AnaGrammSelonMasque = IntIdx - 1
  End Function
  ''' <summary>
  ''' PtrMasque is the mask position of the last letter in MotComplet and is shared by reference
  ''' with the caller; each placed tile moves it on by one, and removing the tile moves it back.
  ''' </summary>
  Private Sub AnaGrammSelonMasqueP(ByRef StrMasque As String, ByRef StrMot As String, ByRef IntLgMini As Short, Optional ByRef MotComplet As String = "", Optional ByRef PtrArbre As Integer = 0, Optional ByRef PtrMasque As Short = 0)
    Dim Ir As Short
    Dim Ti As String
    Dim ChrI As String
    Dim Tr As Short
    Dim FinMasque As String
    Dim StrDejaSorti As String = ""

    For IntIdx As Short = 1 To Len(StrMot)
      ChrI = Mid(StrMot, IntIdx, 1)
      If ChrI <> "?" Then
        If InStr(StrDejaSorti, ChrI) = 0 Then

          ' A tile is used only while the mask still has a position for it; past the end of the
          ' mask, this tile is skipped.
          If PtrMasque < Len(StrMasque) Then
            PtrMasque = PtrMasque + 1
            If Mid(StrMasque, PtrMasque, 1) <> "*" Then
              ' Consume a run of fixed mask letters without using any set letter, pushing each
              ' parent node on PileNoeuds so the end of the call can pop back; the run stops at the next
              ' "*" or when the tree has no such child.
              Do
                ChrI = Mid(StrMasque, PtrMasque, 1)
                Ir = Asc(Left(ChrI, 1)) - 64
                If mDico.GetNoeud(PtrArbre, Ir) <> 0 Then
                  MotComplet = MotComplet & ChrI
                  PtrMasque = PtrMasque + 1
                  If mDico.MotExisteByNoeud(PtrArbre, Ir) = True Then
                    If Len(MotComplet) >= IntLgMini Then
                      AjouteListe(MotComplet, StrJocker)
                    End If
                  End If
                  PileNoeuds.Push(PtrArbre)
                  PtrArbre = mDico.GetNoeud(PtrArbre, Ir)
                  ' When the fixed letters fill the mask to its end, no square remains for the
                  ' tile, so ChrI is cleared and the tile is not placed.
                  If Len(MotComplet) < Len(StrMasque) Then
                    ChrI = Mid(StrMot, IntIdx, 1)
                  Else
                    PtrMasque = PtrMasque - 1
                    ChrI = ""
                    Exit Do
                  End If
                Else
                  PtrMasque = PtrMasque - 1
                  ChrI = ""
                  Exit Do
                End If
              Loop Until Mid(StrMasque, PtrMasque, 1) = "*"
            End If

            ' Here PtrMasque points at a "*" and the tile fills it. ChrI is empty when the mask
            ' ended or a fixed letter had no child.
            If ChrI <> "" Then
              MotComplet = MotComplet & ChrI
              Ir = Asc(Left(ChrI, 1)) - 64
              StrDejaSorti = StrDejaSorti & ChrI
              Ti = StrMot
              Ti = Left(Ti, IntIdx - 1) & Right(Ti, Len(Ti) - IntIdx)
              If mDico.MotExisteByNoeud(PtrArbre, Ir) = True Then

                If Len(MotComplet) >= IntLgMini Then
                  AjouteListe(MotComplet, StrJocker)
                End If
              End If
              ' Recursion goes on only while mask positions remain, so no word grows past the mask
              ' length.
              If PtrMasque < Len(StrMasque) Then
                If mDico.GetNoeud(PtrArbre, Ir) <> 0 Then

                  AnaGrammSelonMasqueP(StrMasque, Ti, IntLgMini, MotComplet, mDico.GetNoeud(PtrArbre, Ir), PtrMasque)

                End If
              End If
              MotComplet = Left(MotComplet, Len(MotComplet) - 1)
              PtrMasque = PtrMasque - 1
            End If
          End If

        End If
      Else
        ' Repeats the tile branch with each letter from A to Z, skipping letters already tried at
        ' this depth.
        For Tr = 65 To 90
          ' Lets the window process pending messages during this 26-way loop, which keeps the
          ' interface responsive but means its events can run mid-search.
          Application.DoEvents()
          ChrI = Chr(Tr)
          If InStr(StrDejaSorti, ChrI) = 0 Then
            If PtrMasque < Len(StrMasque) Then
              PtrMasque = PtrMasque + 1
              If Mid(StrMasque, PtrMasque, 1) <> "*" Then
                Do
                  ChrI = Mid(StrMasque, PtrMasque, 1)
                  Ir = Asc(Left(ChrI, 1)) - 64
                  If mDico.GetNoeud(PtrArbre, Ir) <> 0 Then
                    MotComplet = MotComplet & ChrI
                    PtrMasque = PtrMasque + 1
                    If mDico.MotExisteByNoeud(PtrArbre, Ir) = True Then
                      If MotComplet.Length >= IntLgMini Then
                        AjouteListe(MotComplet, StrJocker)
                      End If
                    End If
                    PileNoeuds.Push(PtrArbre)
                    PtrArbre = mDico.GetNoeud(PtrArbre, Ir)
                    If Len(MotComplet) < Len(StrMasque) Then
                      ChrI = Mid(StrMot, IntIdx, 1)
                      ' The joker's chosen letter is what fills the next "*".
                      ChrI = Chr(Tr)
                    Else
                      PtrMasque = PtrMasque - 1
                      ChrI = ""
                      Exit Do
                    End If
                  Else
                    PtrMasque = PtrMasque - 1
                    ChrI = ""
                    Exit Do
                  End If
                Loop Until Mid(StrMasque, PtrMasque, 1) = "*"
              End If

              If ChrI <> "" Then
                StrJocker = StrJocker & ChrI
                MotComplet = MotComplet & ChrI
                Ir = Asc(Left(ChrI, 1)) - 64
                StrDejaSorti = StrDejaSorti & ChrI
                Ti = StrMot
                Ti = Left(Ti, IntIdx - 1) & Right(Ti, Len(Ti) - IntIdx)
                If mDico.MotExisteByNoeud(PtrArbre, Ir) = True Then

                  If Len(MotComplet) >= IntLgMini Then
                    AjouteListe(MotComplet, StrJocker)
                  End If
                End If
                If PtrMasque < Len(StrMasque) Then
                  If mDico.GetNoeud(PtrArbre, Ir) <> 0 Then

                    AnaGrammSelonMasqueP(StrMasque, Ti, IntLgMini, MotComplet, mDico.GetNoeud(PtrArbre, Ir), PtrMasque)

                  End If
                End If
                MotComplet = Left(MotComplet, Len(MotComplet) - 1)
                PtrMasque = PtrMasque - 1
                StrJocker = Left(StrJocker, Len(StrJocker) - 1)
              End If
            End If
          End If
        Next
      End If
    Next
    ' On leaving, fixed letters consumed at the end of MotComplet are removed again, each with its
    ' node popped from PileNoeuds and PtrMasque stepped back, until the last character sits on a
    ' "*" square. This returns the caller's MotComplet and PtrMasque to their state before the
    ' call.
    If MotComplet <> "" Then
      If Mid(StrMasque, Len(MotComplet), 1) <> "*" Then
        Do
          MotComplet = Left(MotComplet, Len(MotComplet) - 1)
          PtrMasque = PtrMasque - 1
          PileNoeuds.Pop(PtrArbre)
          If MotComplet = "" Then
            Exit Do
          End If
        Loop Until Mid(StrMasque, Len(MotComplet), 1) = "*"
      End If
      ' With no tiles left and only fixed letters remaining in the mask, MotComplet plus that tail
      ' is checked as a whole word. For mask "C*AT" with tile "H": C is consumed, H fills the "*",
      ' the inner call has no tiles, FinMasque is "AT", and "CHAT" is added if it exists.
      If StrMot = "" Then
        If Len(MotComplet) < Len(StrMasque) Then
          FinMasque = Right(StrMasque, Len(StrMasque) - Len(MotComplet))
          If InStr(FinMasque, "*") = 0 Then
            If IsMotexiste(MotComplet & FinMasque) = True Then
              If Len(MotComplet & FinMasque) >= IntLgMini Then
                AjouteListe(MotComplet & FinMasque, StrJocker)
              End If
            End If
          End If
        End If
      End If
    End If
  End Sub
  ''' <summary>
  ''' Writes at PtrResultat and advances it; wildcard letters follow in brackets, as "CHAT (H)".
  ''' Past MAXMOTS results the word is dropped.
  ''' </summary>
  Private Sub AjouteListe(ByRef StrMot As String, Optional ByRef StrJocker As String = "")
    If PtrResultat > UBound(TabResultat) Then Exit Sub
    If StrJocker <> "" Then
      TabResultat(PtrResultat) = StrMot & " (" & StrJocker & ")"
    Else
      TabResultat(PtrResultat) = StrMot
    End If
    PtrResultat = PtrResultat + 1
  End Sub

  ''' <summary>
  ''' Exchange-sorts slots 1 to the upper bound into ascending string order. It is skipped when
  ''' there are no results or more than 10000, since the cost grows with the square of the count.
  ''' </summary>
  Public Sub ClasserMotParOrdreAlphabetique()
    Dim i As Integer
    Dim Ir As Integer
    Dim Ti As String
    If UBound(TabResultat) = 0 Then Exit Sub
    If UBound(TabResultat) > 10000 Then Exit Sub
    For i = 1 To UBound(TabResultat)
      For Ir = i + 1 To UBound(TabResultat)
        If Ir <> i Then
          If TabResultat(Ir) < TabResultat(i) Then
            Ti = TabResultat(Ir)
            TabResultat(Ir) = TabResultat(i)
            TabResultat(i) = Ti
          End If
        End If
      Next
    Next
  End Sub
  ''' <summary>
  ''' Compares every pair and swaps when the entry at Ir is shorter than the one at i; over all i
  ''' this leaves the longest entries first. Length includes any " (X)" wildcard suffix, and the
  ''' same 10000 limit applies.
  ''' </summary>
  Public Sub ClasserMotsParLongueur()
    Dim i As Integer
    Dim Ir As Integer
    Dim Ti As String
    If UBound(TabResultat) = 0 Then Exit Sub
    If UBound(TabResultat) > 10000 Then Exit Sub
    For i = 1 To UBound(TabResultat)
      For Ir = 1 To UBound(TabResultat)
        If Len(TabResultat(Ir)) < Len(TabResultat(i)) Then
          Ti = TabResultat(Ir)
          TabResultat(Ir) = TabResultat(i)
          TabResultat(i) = Ti
        End If
      Next
    Next
  End Sub
  ''' <summary>
  ''' Push uses slots 1 to 50, one for each fixed mask letter in the current word.
  ''' </summary>
  Private Sub CreerPile()
    PileNoeuds = New ClsPile
    PileNoeuds.InitPile(50)
  End Sub
  Public Sub New()
    MyBase.New()
    CreerPile()
  End Sub

  ''' <summary>
  ''' Must be set before any search or lookup, since every method walks the tree through mDico.
  ''' </summary>
  Public WriteOnly Property Dictionnaire As ClsDictionnaire
    Set(value As ClsDictionnaire)
      mDico = value
    End Set
  End Property

End Class
