' Stand-in for the two Windows DLL functions the program declared, which Mono does not have:
' ShellExecute (shell32.dll) hands a file or address to the desktop's opener, xdg-open; JoueWav
' (sndPlaySoundA, winmm) plays a .wav. Both keep the callers' signatures and return values.

Public Module WinDll
  ''' <summary>Above 32 when xdg-open started; 2 (file not found) when it could not be.</summary>
  Public Function ShellExecute(ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer
    Try
      Process.Start("xdg-open", """" & lpFile & """")
      Return 42
    Catch
      Return 2
    End Try
  End Function

  ''' <summary>Plays the sound in the background (the callers' flag 1, asynchronous); 0 on failure.</summary>
  Public Function JoueWav(ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    Try
      My.Computer.Audio.Play(lpszSoundName)
      Return 1
    Catch
      Return 0
    End Try
  End Function
End Module
