Option Strict Off
Option Explicit On
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' "Enregistrer la partie..." : same full-version check and the same file types as
	''' ouvrir_Click; the type offered first is the one of the current game.
	''' </summary>
	Public Sub enregistrer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles enregistrer.Click
		' CoupN.Tag "1" marks the full version, as in ouvrir_Click.
		If CoupN.Tag <> "1" Then
			MyMsgbox("Cette fonction n'est disponible qu'avec la version complète", "désolé")
			Exit Sub
		End If
		If PauseChrono.Checked = False And Timer1.Enabled = True Then
			SPause()
		End If
		' As in ouvrir_Click, an error leaves the game as it is, without a message.
		On Error GoTo ControlError
		CommonDialog1Save.InitialDirectory =
			Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) &
			"\Torbevel\Parties\"
		CommonDialog1Save.Filter = "TirageCommun. (*.tco), Normale (*.nor), Entraîn. (*.ent)|*.tco;*.nor;*.ent|Partie normale (*.nor)|*.nor|Tirage Commun (*.tco)|*.tco|Partie Entraînement (*.ent)|*.ent"
		Select Case MODEJEU
			Case "duplicate"
				CommonDialog1Save.FilterIndex = 3
			Case "training"
				CommonDialog1Save.FilterIndex = 4
			Case Else
				CommonDialog1Save.FilterIndex = 2
		End Select
		If CommonDialog1Save.ShowDialog() = Windows.Forms.DialogResult.OK Then
			SaveFile(CommonDialog1Save.FileName)
		End If
		If PauseChrono.Checked = True Then
			SPause()
		End If
		Exit Sub

ControlError:
	End Sub

	''' <summary>
	''' Writes the game with Write #: a first line "PARTIE", MODEJEU, N, TOURSJOUEUR, NBPASSE; the
	''' players JOUEUR1, JOUEUR2, JOUEURCOURANT, JEUCONTREORDI; every filled HISTORIQUE cell as
	''' field, move, player, value, ended by -1, 0, 0, ""; then the drawn tiles in the order of
	''' their index: "G", x, y, tag, letter shown for a tile on the board, "R", rack, slot, tag, ""
	''' for a tile on a rack. Scores and A come back from HISTORIQUE (ConfigurerJeu).
	''' </summary>
	Public Sub SaveFile(ByVal fichier As String)
		Dim f, i, j, k, x, y As Short
		' Tiles laid this turn go back to the rack first.
		RangerSurRack()
		f = FreeFile()
		FileOpen(f, fichier, OpenMode.Output)
		WriteLine(f, "PARTIE", MODEJEU, N, TOURSJOUEUR, NBPASSE)
		WriteLine(f, JOUEUR1, JOUEUR2, JOUEURCOURANT, JEUCONTREORDI)
		For i = 0 To 20
			For j = 0 To 99
				For k = 0 To 2
					If HISTORIQUE(i, j, k) <> "" Then WriteLine(f, i, j, k, HISTORIQUE(i, j, k))
				Next k
			Next j
		Next i
		WriteLine(f, -1, 0, 0, "")
		For k = 0 To RANGLETTRE - 1
			x = Int((Rack(k).Left - XMINGRILLE) / LARGEURJETON) + 1
			y = Int((Rack(k).Top - YMINGRILLE) / HAUTEURJETON) + 1
			If TESTJETONSURRACK(k, HDR1) Then
				WriteLine(f, "R", 1, CShort((Rack(k).Left - GAUCHEDURACK) / (LARGEURJETON - 1)), Rack(k).Tag, "")
			ElseIf MODEJEU = "libre" And TESTJETONSURRACK(k, HDR2) Then
				WriteLine(f, "R", 2, CShort((Rack(k).Left - GAUCHEDURACK) / (LARGEURJETON - 1)), Rack(k).Tag, "")
			ElseIf x > 0 And x < 16 And y > 0 And y < 16 Then
				WriteLine(f, "G", x, y, Rack(k).Tag, B(x, y))
			End If
		Next k
		FileClose(f)
	End Sub

	''' <summary>
	''' Reads a game written by SaveFile, after initialisation(False): mode (and its window
	''' layout), players, N, HISTORIQUE, then each tile takes the next index RANGLETTRE, out of
	''' the bag, on its board square (B, V, locked) or rack slot (PLACE). CCANCEL is True, and
	''' nothing is changed, when the file can't be read.
	''' </summary>
	Public Sub OpenFile(ByVal fichier As String)
		Dim f, i, j, k, p1, p2, coup, tours As Short
		Dim passes As Integer
		Dim entete, mode, j1, j2, jc, genre, lettre, montre, valeur As String
		Dim ordi As Boolean
		Dim histo(20, 99, 2) As String
		Dim jetons As New List(Of Object())
		CCANCEL = False
		f = FreeFile()
		Try
			FileOpen(f, fichier, OpenMode.Input)
			Input(f, entete) : Input(f, mode) : Input(f, coup) : Input(f, tours) : Input(f, passes)
			Input(f, j1) : Input(f, j2) : Input(f, jc) : Input(f, ordi)
			If entete <> "PARTIE" Or Not (mode = "libre" Or mode = "duplicate" Or mode = "training") Then Throw New System.IO.InvalidDataException(fichier)
			Do
				Input(f, i) : Input(f, j) : Input(f, k) : Input(f, valeur)
				If i < 0 Then Exit Do
				histo(i, j, k) = valeur
			Loop
			Do While Not EOF(f)
				Input(f, genre) : Input(f, p1) : Input(f, p2) : Input(f, lettre) : Input(f, montre)
				jetons.Add(New Object() {genre, p1, p2, lettre, montre})
			Loop
			FileClose(f)
		Catch ex As Exception
			FileClose(f)
			CCANCEL = True
			Exit Sub
		End Try

		MODEJEU = mode
		Select Case MODEJEU
			Case "training"
				ConfigTraining()
			Case "duplicate"
				ConfigDuplicate()
			Case Else
				ConfigLibre()
		End Select
		N = coup
		TOURSJOUEUR = tours
		NBPASSE = passes
		JOUEUR1 = j1
		JOUEUR2 = j2
		JOUEURCOURANT = jc
		JEUCONTREORDI = ordi
		Njoueur(1).Text = JOUEUR1
		Njoueur(2).Text = JOUEUR2
		HISTORIQUE = histo
		' In a normal game ChangerTrait then picks the rack of the player to move.
		NUMRACK = 1
		HAUTDURACK = HDR1
		For Each jeton As Object() In jetons
			k = RANGLETTRE
			genre = jeton(0) : p1 = jeton(1) : p2 = jeton(2) : lettre = jeton(3) : montre = jeton(4)
			Rack(k).Tag = lettre
			If genre = "G" Then
				B(p1, p2) = montre
				V(p1, p2) = ValeurLettre(lettre)
				If lettre = "?" Then
					Rack(k).Image = imageJk(Asc(montre) - 64).Image
				Else
					Rack(k).Image = ImageDeLettre(lettre)
				End If
				Rack(k).Left = XMINGRILLE + (p1 - 1) * LARGEURJETON
				Rack(k).Top = YMINGRILLE + (p2 - 1) * HAUTEURJETON
				Rack(k).Enabled = False
			Else
				Rack(k).Image = ImageDeLettre(lettre)
				Rack(k).Left = GAUCHEDURACK + p2 * (LARGEURJETON - 1)
				If p1 = 2 Then Rack(k).Top = HDR2 Else Rack(k).Top = HDR1
				PLACE(p2, p1) = 1
				Rack(k).Enabled = True
			End If
			Rack(k).Visible = True
			RANGLETTRE += 1
			Form2.RetirerLettreSac(lettre)
		Next jeton
	End Sub

	''' <summary>
	''' accespage with a time-out in milliseconds: True only for HTTP 200 within ms; False for an
	''' error status, a time-out or no network.
	''' </summary>
	Public Function accespageTimeOut(ByVal url As String, ByVal ms As Integer) As Boolean
		Return accespage(url, ms)
	End Function

	''' <summary>
	''' Thread body started by EnvoyerPHP and EnvoyerPHPLunch with {url}: requests the page and
	''' ignores the answer.
	''' </summary>
	Public Sub accespageAsyncNew(ByVal args As Object)
		Dim arguments() As Object = args
		accespage(arguments(0))
	End Sub

End Class
