Imports System.Reflection

''' <summary>
''' One program started for the game and rule tests, on the default settings (default board, words
''' checked, automatic draw with two vowels and two consonants at least), then set up as a user does
''' in the options dialog for a game between two players: the computer unticked, a name typed for
''' the second player, OK, the game in progress abandoned.
''' </summary>
Public Class Partie
  Friend ReadOnly Main As FormA

  Public Sub New()
    Main = StartProgram()
    Run(Sub()
          Preferences(Main.preferences, Sub(Dialogue)
                                          Dialogue.CBJeuContreOrdi.Checked = False
                                          Dialogue.NomJoueur(2).Text = "Thomas"
                                        End Sub)
          Assert.False(Main.JEUCONTREORDI)
          Assert.False(Main.LANCERDEBUTJEU)
        End Sub)
  End Sub
End Class

<CollectionDefinition("Jeu")>
Public Class JeuCollection
  Implements ICollectionFixture(Of Partie)
End Class

''' <summary>
''' What the game tests do as a player does: new games from the menus, tiles laid on the board as a
''' drag and drop leaves them, racks given known letters as the undo gives them; and FormA's board
''' arrays read back.
''' </summary>
Friend Module Play
  ''' <summary>
  ''' Opens the options dialog from one of its menu items; from the dialog's own loop, Choisir sets
  ''' it up, then OK (Annuler when Ok is False) is clicked. The question to give up the game is
  ''' answered as the other boxes.
  ''' </summary>
  Public Sub Preferences(Menu As ToolStripMenuItem, Choisir As Action(Of Options1), Optional Ok As Boolean = True)
    Dim Fait = False
    Answer = Function(Box)
               Dim Dialogue = TryCast(Box, Options1)
               If Dialogue Is Nothing Or Fait Then Return Dialogue IsNot Nothing
               Fait = True
               Dialogue.BeginInvoke(New Action(Sub()
                                                 Choisir(Dialogue)
                                                 Call If(Ok, Dialogue.Button1, Dialogue.Button2).PerformClick()
                                               End Sub))
               Return True
             End Function
    Try
      Menu.PerformClick()
    Finally
      Answer = Nothing
    End Try
    Pump(300)
  End Sub

  ''' <summary>One of FormA's own arrays (B, BCOURANT, HISTORIQUE, SCORE, PLACE...).</summary>
  Public Function Tableau(Main As FormA, Nom As String) As Array
    Return Field(Of Array)(Main, Nom)
  End Function

  Public Function Histo(Main As FormA, Champ As Integer, Coup As Integer, Optional Joueur As Integer = 1) As String
    Return CStr(Tableau(Main, "HISTORIQUE").GetValue(Champ, Coup, Joueur))
  End Function

  ''' <summary>The letter committed on square (x, y) (B).</summary>
  Public Function Grille(Main As FormA, X As Integer, Y As Integer) As String
    Return CStr(Tableau(Main, "B").GetValue(X, Y))
  End Function

  ''' <summary>The bag as the program counts it (LettresSac).</summary>
  Public Function Sac(Main As FormA) As String
    Return CStr(GetType(FormA).GetMethod("LettresSac", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Main, Nothing))
  End Function

  ''' <summary>Starts a new game from the menu item (the question to abandon the game is answered Yes).</summary>
  Public Sub NouvellePartie(Main As FormA, Optional Menu As ToolStripMenuItem = Nothing)
    Answer = Nothing
    If Menu Is Nothing Then Menu = Main.PartieLibreToolStripMenuItem
    Menu.PerformClick()
    Pump(100)
    Boxes.Clear()
  End Sub

  ''' <summary>The tiles on the rack whose top is Haut (the current rack by default), in slot order.</summary>
  Public Function Tuiles(Main As FormA, Optional Haut As Integer = -1) As List(Of Integer)
    If Haut = -1 Then Haut = Main.HAUTDURACK
    Return Enumerable.Range(0, Main.NBJETONTOTAL).Where(Function(I) Main.TESTJETONSURRACK(I, Haut)).OrderBy(Function(I) Main.Rack(I).Left).ToList()
  End Function

  Public Function Lettres(Main As FormA, Optional Haut As Integer = -1) As String
    Return String.Concat(Tuiles(Main, Haut).Select(Function(I) CStr(Main.Rack(I).Tag)))
  End Function

  Public Function Tri(Texte As String) As String
    Return String.Concat(Texte.OrderBy(Function(C) C))
  End Function

  ''' <summary>
  ''' Gives the current rack's first tiles these letters as the undo does: Tag and picture from
  ''' ImageGLOBAL, the old letter back in the bag view and the new one out of it. A letter that the
  ''' bag no longer holds is swapped with a tile of the racks, so the game keeps its tiles.
  ''' </summary>
  Public Sub Donner(Main As FormA, Texte As String)
    Dim T = Tuiles(Main)
    For K = 0 To Texte.Length - 1
      Dim Lettre = CStr(Texte(K))
      If CStr(Main.Rack(T(K)).Tag) = Lettre Then Continue For
      Dim Ancienne = CStr(Main.Rack(T(K)).Tag)
      If Sac(Main).Contains(Lettre) Then
        Global.LorneBex.My.MyProject.Forms.Form2.AjouterLettreSac(Ancienne)
        Global.LorneBex.My.MyProject.Forms.Form2.RetirerLettreSac(Lettre)
      Else
        Dim Deja = T.Take(K + 1).ToList()
        Dim Autre = Enumerable.Range(0, Main.NBJETONTOTAL).First(Function(I) Not Deja.Contains(I) AndAlso CStr(Main.Rack(I).Tag) = Lettre AndAlso (Main.TESTJETONSURRACK(I, Main.HDR1) OrElse Main.TESTJETONSURRACK(I, Main.HDR2)))
        Lettrer(Main, Autre, Ancienne)
      End If
      Lettrer(Main, T(K), Lettre)
    Next
  End Sub

  Private Sub Lettrer(Main As FormA, Tuile As Integer, Lettre As String)
    Dim Code = If(Lettre = "?", 0, Asc(Lettre) - 64)
    Main.Rack(Tuile).Image = Main.ImageGLOBAL(Code).Image
    Main.Rack(Tuile).Tag = Main.ImageGLOBAL(Code).Tag
  End Sub

  ''' <summary>
  ''' Lays tile k on square (x, y) as a drag and drop does: rack_MouseDown notes the tile and where
  ''' it comes from, then the drop on the board hands deplacement the point in the panel.
  ''' </summary>
  Public Sub Poser(Main As FormA, Tuile As Integer, X As Integer, Y As Integer)
    Main.CURINDEX = Tuile
    Main.XORIGINE = Main.Rack(Tuile).Left
    Main.YORIGINE = Main.Rack(Tuile).Top
    Dim PX As Short = Main.XMINGRILLE + 2 + (X - 1) * Main.LARGEURJETON + Main.LARGEURJETON \ 2
    Dim PY As Short = Main.YMINGRILLE + 28 + (Y - 1) * Main.HAUTEURJETON + Main.HAUTEURJETON \ 2
    Main.deplacement(PX, PY)
  End Sub

  ''' <summary>
  ''' Lays a word from (x, y), across or down: each letter from a tile of the current rack, the
  ''' squares that already hold a letter of the board left as they are.
  ''' </summary>
  Public Sub Mot(Main As FormA, Texte As String, X As Integer, Y As Integer, Optional Bas As Boolean = False)
    For Each C In Texte
      If Grille(Main, X, Y) = "" Then
        Poser(Main, Tuiles(Main).First(Function(I) CStr(Main.Rack(I).Tag) = C), X, Y)
      End If
      If Bas Then Y += 1 Else X += 1
    Next
  End Sub

  ''' <summary>
  ''' Checks the tiles laid as MLibre does (Affectationcase, then TraitementLettrePosés for move
  ''' N - 1), then gives them back as a refused move does (CaseEnabled, RangerSurRack).
  ''' </summary>
  Public Function Verifier(Main As FormA) As Short
    Dim Poses As Short
    Main.Affectationcase(Main.N - 1)
    Verifier = Main.TraitementLettrePosés(Poses, Main.N - 1, 1)
    Main.CaseEnabled(Main.N - 1, 0)
    Main.RangerSurRack()
  End Function

  ''' <summary>
  ''' The tiles of the current rack leave it as if played, but for the first Garder in slot order,
  ''' their slots freed; they lie hidden at Left 3000.
  ''' </summary>
  Public Sub Sortir(Main As FormA, Optional Garder As Integer = 0)
    Dim Place = Tableau(Main, "PLACE")
    For Each I In Tuiles(Main).Skip(Garder)
      Place.SetValue(CShort(0), CInt((Main.Rack(I).Left - Main.GAUCHEDURACK) / (Main.LARGEURJETON - 1)), CInt(Main.NUMRACK))
      Main.Rack(I).Left = 3000
      Main.Rack(I).Visible = False
    Next
  End Sub

  ''' <summary>
  ''' Draws the whole bag into the current rack with the program's Tirage, the tiles of each rack
  ''' going out as if played, the last one too; returns every letter drawn.
  ''' </summary>
  Public Function Epuiser(Main As FormA) As String
    Dim Tirees As String = ""
    Do While Sac(Main) <> ""
      Dim Avant = Main.RANGLETTRE
      Sortir(Main)
      Main.Tirage(0, 0, 0, 0)
      Tirees &= Lettres(Main)
      If Main.RANGLETTRE = Avant Then Exit Do
    Loop
    Sortir(Main)
    Return Tirees
  End Function

  ''' <summary>
  ''' Takes these letters out of the bag as earlier draws did: each goes to the next undrawn tile
  ''' (Rack(RANGLETTRE), as Tirage gives it), which stays off the racks.
  ''' </summary>
  Public Sub Retirer(Main As FormA, Texte As String)
    For Each C In Texte
      Lettrer(Main, Main.RANGLETTRE, C)
      Main.RANGLETTRE += 1S
      Global.LorneBex.My.MyProject.Forms.Form2.RetirerLettreSac(C)
    Next
  End Sub

  ''' <summary>Form2's pictures of a letter: how many in all, how many shown.</summary>
  Public Function VueSac(Lettre As Char) As (Total As Integer, Montrees As Integer)
    Dim F2 = Global.LorneBex.My.MyProject.Forms.Form2
    Dim Tableau = CallByName(F2, "Image" & (Asc(Lettre) - 64), CallType.Get)
    Dim Images = F2.Controls.OfType(Of PictureBox)().Where(Function(P) P.Name.StartsWith("_Image" & (Asc(Lettre) - 64) & "_") AndAlso Tableau.GetIndex(P) >= 0).ToList()
    Return (Images.Count, Images.Where(Function(P) P.Visible).Count())
  End Function
End Module
