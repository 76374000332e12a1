Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class ClsGrille

    ''' <summary>
    ''' Moves across the row above the occupied square StrPosition that lay a tile on the empty
    ''' square just above it. IntOrientation 1 means the grid is transposed.
    ''' </summary>
    Private Sub ComputeZoneHaut(ByRef StrPosition As String, ByRef Lettres As String, ByRef IntOrientation As Short)
        Dim IntCol As Short, IntLig As Short
        IntCol = GetColonne(StrPosition)
        IntLig = GetLigne(StrPosition) - 1
        If IntLig < 0 Then Exit Sub
        ' An occupied square above is an anchor of its own, searched by ComputeZoneCentrale.
        If Me(IntCol, IntLig) <> "" Then Exit Sub
        ChercheMotsSurLigne(IntCol, IntLig, CShort(Len(Lettres)), Lettres, IntOrientation)
    End Sub

    ''' <summary>
    ''' Moves across the row of the occupied square StrPosition that run through it. Every square of
    ''' a run of letters gives the same moves, so only the first square of the run is searched.
    ''' </summary>
    Private Sub ComputeZoneCentrale(ByRef StrPosition As String, ByRef Lettres As String, ByRef IntOrientation As Short)
        Dim IntCol As Short, IntLig As Short
        IntCol = GetColonne(StrPosition)
        IntLig = GetLigne(StrPosition)
        If IntCol > 0 Then
            If Me(IntCol - 1, IntLig) <> "" Then Exit Sub
        End If
        ' One more than the rack, so that all its tiles can go left of the square.
        ChercheMotsSurLigne(IntCol, IntLig, CShort(Len(Lettres) + 1), Lettres, IntOrientation)
    End Sub

    ''' <summary>
    ''' Moves across the row below the occupied square StrPosition that lay a tile on the empty
    ''' square just below it.
    ''' </summary>
    Private Sub ComputeZoneBas(ByRef StrPosition As String, ByRef Lettres As String, ByRef IntOrientation As Short)
        Dim IntCol As Short, IntLig As Short
        IntCol = GetColonne(StrPosition)
        IntLig = GetLigne(StrPosition) + 1
        If IntLig > 14 Then Exit Sub
        If Me(IntCol, IntLig) <> "" Then Exit Sub
        ChercheMotsSurLigne(IntCol, IntLig, CShort(Len(Lettres)), Lettres, IntOrientation)
    End Sub

    ''' <summary>
    ''' Every word across row IntLig that covers column IntCol: for each start square (free on its
    ''' left) a mask is built from the squares GetTabPossibiliteFrom reaches, "*" for an empty square
    ''' and the letter for an occupied one, and searched with the rack.
    ''' </summary>
    Private Sub ChercheMotsSurLigne(ByVal IntCol As Short, ByVal IntLig As Short, ByVal IntLgPicoche As Short, ByRef Lettres As String, ByRef IntOrientation As Short)
        Dim TabPossibilites(14) As String
        Dim DeltaCol As Short = 0
        Dim s As Short, e As Short, x As Short
        Dim k As Integer, Nombre As Integer
        Dim StrMasque As String, StrLettres As String
        Dim IntLgMini As Short, NbVides As Short

        GetTabPossibiliteFrom(IntCol, IntLig, IntLgPicoche, DeltaCol, TabPossibilites)

        ' e is the last square reached on the right.
        e = IntCol
        While e < 14
            If TabPossibilites(e + 1) = "" Then Exit While
            e = e + 1
        End While

        For s = IntCol To 0 Step -1
            If TabPossibilites(s) = "" Then Exit For
            ' Lets Abort be set while the search runs.
            System.Windows.Forms.Application.DoEvents()
            If mAbort Then Exit Sub
            ' A word starts on a square whose left neighbour is empty.
            If s > 0 Then
                If Me(s - 1, IntLig) <> "" Then Continue For
            End If

            ' The mask ends after the square of the rack's last tile and the letters that follow
            ' it, so a word that uses the whole rack ends with the mask, where
            ' AnaGrammSelonMasque reads the fixed letters left.
            StrMasque = ""
            NbVides = 0
            For x = s To e
                If TabPossibilites(x) = "F" Then
                    StrMasque = StrMasque & Me(x, IntLig)
                Else
                    If NbVides = Len(Lettres) Then Exit For
                    NbVides = NbVides + 1
                    StrMasque = StrMasque & "*"
                End If
            Next x
            If InStr(StrMasque, "*") = 0 Then Continue For

            ' The word must reach column IntCol.
            IntLgMini = IntCol - s + 1

            ' AnaGrammSelonMasque reorders the letters it is given.
            StrLettres = Lettres
            Nombre = Ana.AnaGrammSelonMasque(StrMasque, StrLettres, IntLgMini)
            For k = 1 To Nombre
                If mAbort Then Exit Sub
                AjouteSolution(Ana.GetMot(k), s, IntCol, IntLig, TabPossibilites, Lettres, IntOrientation)
            Next k
        Next s
    End Sub

    ''' <summary>
    ''' Lays the word found from column IntDebut on row IntLig in the grid for a moment, keeps it when
    ''' it lays a tile, the whole word on the row (letters after it included) reaches IntCol and
    ''' exists, and so does every word across it, and stores it scored in TabSolution(PtrSolution),
    ''' as PlacerPremierMot does.
    ''' </summary>
    Private Sub AjouteSolution(ByVal StrResultat As String, ByVal IntDebut As Short, ByVal IntCol As Short, ByVal IntLig As Short, ByRef TabPossibilites() As String, ByRef Lettres As String, ByRef IntOrientation As Short)
        Dim smot As String, StrMot As String, StrMotPlein As String, StrCroise As String
        Dim strPosition As String
        Dim x As Short, r As Short
        Dim Nouvelles(14) As Boolean, NbNouvelles As Short
        Dim Valide As Boolean

        smot = LCase(StrResultat)
        StrMot = SansJock(smot)

        ' Only empty squares take a tile; the others already hold that letter.
        For x = IntDebut To CShort(IntDebut + Len(StrMot) - 1)
            If Me(x, IntLig) = "" Then
                Me(x, IntLig) = Mid(StrMot, x - IntDebut + 1, 1)
                Nouvelles(x) = True
                NbNouvelles = NbNouvelles + 1
            End If
        Next x

        strPosition = Chr(65 + IntLig) & VB6.Format(IntDebut + 1)
        Valide = (NbNouvelles > 0)

        ' The word on the row runs on over the letters that follow it, and must reach IntCol.
        StrMotPlein = GetMot(strPosition)
        If Len(StrMotPlein) < 2 Or IntDebut + Len(StrMotPlein) - 1 < IntCol Then Valide = False
        If Valide And StrMotPlein <> UCase(StrMot) Then
            StrCroise = StrMotPlein
            Valide = Ana.IsMotexiste(StrCroise)
        End If

        ' The word down through each new tile that touches a letter above or below.
        For x = IntDebut To CShort(IntDebut + Len(StrMot) - 1)
            If Not Valide Then Exit For
            If Nouvelles(x) And TabPossibilites(x) <> "L" Then
                r = IntLig
                While r > 0
                    If Me(x, r - 1) = "" Then Exit While
                    r = r - 1
                End While
                StrCroise = GetMot(VB6.Format(x + 1) & Chr(65 + r))
                If Len(StrCroise) > 1 Then Valide = Ana.IsMotexiste(StrCroise)
            End If
        Next x

        For x = IntDebut To CShort(IntDebut + Len(StrMot) - 1)
            If Nouvelles(x) Then Me(x, IntLig) = ""
        Next x
        If Not Valide Then Exit Sub

        smot = LCase(StrMotPlein) & AjouteJocker(smot)
        If InStr(smot, " ") <> 0 Then
            ' avec Jocker; the rack is compared in lower case, as the word is.
            VerifierNecessiteTousJocker(smot, LCase(Lettres))
            ' No blank needed: the rack's own letters give the same word, found on its own.
            If AjouteJocker(smot) = " ()" Then Exit Sub
        End If

        ' TabSolution grows when a rack with blanks finds more moves than it holds.
        If PtrSolution > UBound(TabSolution) Then ReDim Preserve TabSolution(2 * PtrSolution)
        TabSolution(PtrSolution) = ComptePointsMotHorizontal(smot, strPosition, IntOrientation)
        PtrSolution = PtrSolution + 1
    End Sub

End Class
