Namespace My.Resources
  ''' <summary>Hands out the word list DICO_101 that the build makes (see LorneBex.vbproj).</summary>
  Friend Module ResourcesODS9
    Private ReadOnly Manager As New Global.System.Resources.ResourceManager("LorneBex.ResourcesODS9", GetType(ResourcesODS9).Assembly)
    Friend ReadOnly Property DICO_101() As Byte()
      Get
        Return CType(Manager.GetObject("DICO_101"), Byte())
      End Get
    End Property
  End Module
End Namespace
