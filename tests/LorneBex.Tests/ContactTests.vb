''' <summary>Contacter l'auteur hands a mail address to the desktop's opener, here a script first on PATH that records it.</summary>
Public Class ContactTests
  <Fact>
  Public Sub ContacterLAuteurHandsAMailtoAddressToXdgOpen()
    Dim Folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    Dim Record = IO.Path.Combine(Folder, "record")
    ' Writing to a .tmp file and then renaming it makes the record appear only once it is
    ' complete, so the wait below never reads it half written.
    IO.File.WriteAllText(IO.Path.Combine(Folder, "xdg-open"), $"#!/bin/sh{vbLf}printf '%s' ""$1"" > '{Record}.tmp' && mv '{Record}.tmp' '{Record}'{vbLf}")
    Diagnostics.Process.Start("chmod", $"+x '{Folder}/xdg-open'").WaitForExit()
    Dim Path = Environment.GetEnvironmentVariable("PATH")
    ' Put first on PATH, this script is found before any installed xdg-open, and the Finally puts
    ' the old PATH back even when the test fails.
    Environment.SetEnvironmentVariable("PATH", Folder & ":" & Path)
    Try
      Dim Main = Program()
      Run(Sub() Main.contact.PerformClick())
      ' The opener runs as a process of its own, so the record is polled every 100 ms for up to
      ' ten seconds.
      Dim Until = Date.Now.AddSeconds(10)
      While Not IO.File.Exists(Record) AndAlso Date.Now < Until
        Threading.Thread.Sleep(100)
      End While
      Assert.StartsWith("mailto:", IO.File.ReadAllText(Record))
    Finally
      Environment.SetEnvironmentVariable("PATH", Path)
    End Try
  End Sub
End Class
