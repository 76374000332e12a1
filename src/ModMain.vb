''' <summary>
''' What the dictionary, the word engine and the grid share: both dictionaries, the letter values
''' (A = index 0), the sizes that InitDictionnaire sets, and a typed word made like the lists' words.
''' </summary>
Module ModMain
  Public Dico As ClsDictionnaire
  Public DicoSimp As ClsDictionnaire
  Public POINTSDELETTRE() As Short
  Public MAXMOTS As Integer
  Public LONGUEURMAXIMOT As Short

  ''' <summary>The lists have no accents: " Été" gives "ETE".</summary>
  Public Function SansAccents(ByVal Texte As String) As String
    Texte = UCase(Trim(Texte)).Normalize(System.Text.NormalizationForm.FormD)
    Return New String(Texte.Where(Function(c) Globalization.CharUnicodeInfo.GetUnicodeCategory(c) <> Globalization.UnicodeCategory.NonSpacingMark).ToArray())
  End Function
End Module
