''' <summary>
''' Holds one candidate word together with a Short score and a position string, each exposed as a
''' read/write property; it does no computation of its own.
''' </summary>
Friend Class ClsMotScrabble
  Private mMot As String
  Public Property Mot() As String
    Get
      Return mMot
    End Get
    Set(value As String)
      mMot = value
    End Set
  End Property

  Private mValLettres As String
  Private mPos As String
  Public Property Pts() As Short
    Get
      Return mPts
    End Get
    Set(value As Short)
      mPts = value
    End Set
  End Property
  Private mPts As Short
  Public Property Pos() As String
    Get
      Return mPos
    End Get
    Set(value As String)
      mPos = value
    End Set
  End Property
  Public Sub New()
    MyBase.New()
  End Sub
End Class
