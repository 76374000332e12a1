Namespace My.Resources
  ''' <summary>Hands out the word list DICO_102 that the build makes (see LorneBex.vbproj).</summary>
  Friend Module ResourcesSIMP
    Private ReadOnly Manager As New Global.System.Resources.ResourceManager("LorneBex.ResourcesSIMP", GetType(ResourcesSIMP).Assembly)
    Friend ReadOnly Property DICO_102() As Byte()
      Get
        Return CType(Manager.GetObject("DICO_102"), Byte())
      End Get
    End Property
  End Module
End Namespace
