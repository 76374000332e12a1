''' <summary>
''' What the dictionary, the word engine and the grid share: both dictionaries, the letter values
''' (A = index 0) and the sizes that InitDictionnaire sets.
''' </summary>
Module ModMain
  Public Dico As ClsDictionnaire
  Public DicoSimp As ClsDictionnaire
  Public POINTSDELETTRE() As Short
  Public MAXMOTS As Integer
  Public LONGUEURMAXIMOT As Short
End Module
