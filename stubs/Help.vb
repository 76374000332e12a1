' Stand-in for System.Windows.Forms.Help under Mono, whose ShowHelp with a HelpNavigator does nothing:
' the help file opens in the viewer on its first page (the viewer here, xchm, opens no "file::/topic",
' which is what Mono hands it for a topic), from the program's calls unchanged.

Public Class Help
  Public Shared Sub ShowHelp(ByVal parent As Control, ByVal url As String, Optional ByVal command As HelpNavigator = HelpNavigator.TableOfContents, Optional ByVal parameter As Object = Nothing)
    System.Windows.Forms.Help.ShowHelp(parent, url)
  End Sub
End Class
