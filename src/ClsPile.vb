''' <summary>
''' Fixed-size integer stack filled from slot 1 up: InitPile must run before Push, Pop returns the
''' top through its argument, and popping an empty stack ends the program.
''' </summary>
Friend Class ClsPile
  Private Pile() As Integer
  Private PtrPile As Short
  Public Function InitPile(ByRef IntMax As Short) As Boolean
    ReDim Pile(IntMax)
    PtrPile = 0
  End Function
  Public Sub Push(ByRef LngValue As Integer)
    PtrPile = PtrPile + 1
    Pile(PtrPile) = LngValue
  End Sub
  Public Sub Pop(ByRef LngValue As Integer)
    If PtrPile = 0 Then
      MsgBox("Pile vide, Pop impossible!")
      End
    End If
    LngValue = Pile(PtrPile)
    PtrPile = PtrPile - 1
  End Sub
End Class
