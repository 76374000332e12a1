Option Strict Off
Option Explicit On
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks and scores the tiles laid this turn (BCOURANT), already taken into B, A and V by
	''' Affectationcase. Returns 0 for a good move, 1 for a wrong word (score 0, turn lost), 2 for
	''' misplaced tiles or a blank left without its letter (nothing recorded, play again). laid gets
	''' the number of tiles laid. In "libre" the row of the same player's previous move is move - 2,
	''' otherwise move - 1.
	''' </summary>
	Public Function TraitementLettrePosés(ByRef laid As Short, ByVal move As Short, ByVal player As Short) As Short
		Dim x, y, x1, y1, x2, y2, dx, dy, xx, yy, k, nj, pts, prec As Short
		Dim mot, motH, croise, pos, faux, c As String
		Dim premier, touche, mal As Boolean
		Dim jk() As String = {"", "", ""}

		' Tuiles posées : nombre, étendue, contact avec une lettre déjà sur la grille
		laid = 0 : x1 = 16 : y1 = 16 : x2 = 0 : y2 = 0 : premier = True
		For x = 1 To 15
			For y = 1 To 15
				If BCOURANT(x, y) <> "" Then
					laid = laid + 1
					x1 = Math.Min(x1, x) : x2 = Math.Max(x2, x)
					y1 = Math.Min(y1, y) : y2 = Math.Max(y2, y)
					If Ancienne(x - 1, y) Or Ancienne(x + 1, y) Or Ancienne(x, y - 1) Or Ancienne(x, y + 1) Then touche = True
				ElseIf B(x, y) <> "" Then
					premier = False
				End If
			Next y
		Next x
		' Une seule ligne sans trou ; le premier mot couvre la case centrale, les autres touchent la grille.
		mal = (laid = 0) Or (x1 <> x2 And y1 <> y2)
		If Not mal Then
			For x = x1 To x2
				For y = y1 To y2
					If B(x, y) = "" Then mal = True
				Next y
			Next x
			If premier Then mal = mal Or laid < 2 Or BCOURANT(8, 8) = "" Else mal = mal Or Not touche
		End If
		If mal Then
			JouerSons("lettresMalsPlacees")
			If Not JEUORDIAUTO Then MyMsgbox("Lettres mal placées : posez-les sur une seule ligne, sans trou," & sl & "en touchant une lettre de la grille (case centrale au premier coup).", "Torbevel+")
			Return 2
		End If

		' Lettre de chaque joker, dans l'ordre du mot : celle de l'ordinateur (JOK) ou celle que le joueur tape.
		For x = x1 To x2
			For y = y1 To y2
				If BCOURANT(x, y) = "?" Then
					nj = nj + 1
					If JEUORDIAUTO Then
						c = UCase(JOK(nj))
					Else
						Do
							c = UCase(Trim(InputBox("Quelle lettre pour le joker ?", "Torbevel+")))
							If c = "" Then Return 2
						Loop Until c Like "[A-Z]"
					End If
					jk(nj) = c
					B(x, y) = c : A(x, y, move) = c : V(x, y) = 0
					' Le joker montre sa lettre sur la grille.
					For k = 0 To NBJETONTOTAL - 1
						If Rack(k).Tag = "?" And Rack(k).Left = XMINGRILLE + (x - 1) * LARGEURJETON And Rack(k).Top = YMINGRILLE + (y - 1) * HAUTEURJETON Then Rack(k).Image = imageJk(Asc(c) - 64).Image
					Next k
				End If
			Next y
		Next x

		' Mot principal : horizontal si les tuiles sont sur une ligne et forment un mot dans ce sens.
		If y1 = y2 And (laid > 1 Or B(x1 - 1, y1) <> "" Or B(x1 + 1, y1) <> "") Then dx = 1 Else dy = 1
		xx = x1 : yy = y1
		pts = LireMot(xx, yy, dx, dy, mot, motH)
		If dx = 1 Then pos = "H" Else pos = "V"
		pos = pos & Format(xx, "00") & Format(yy, "00")
		faux = ""
		If VERIFICATION AndAlso Not AnaVerif.IsMotexiste(mot) Then faux = mot
		' Mots croisés : un par tuile posée, dans l'autre sens.
		For x = x1 To x2
			For y = y1 To y2
				If BCOURANT(x, y) <> "" Then
					xx = x : yy = y
					k = LireMot(xx, yy, dy, dx, croise, c)
					If Len(croise) > 1 Then
						pts = pts + k
						If VERIFICATION AndAlso Not AnaVerif.IsMotexiste(croise) Then faux = faux & " " & croise
					End If
				End If
			Next y
		Next x
		' Sept tuiles posées : le total est triplé, comme ClsGrille le compte.
		If laid = 7 Then pts = pts * 3

		If faux <> "" Then
			JouerSons("motFaux")
			If Not JEUORDIAUTO Then MyMsgbox("Mot non valide : " & Trim(faux), "Torbevel+")
			pts = 0 : pos = "" : motH = "" : jk(1) = "" : jk(2) = ""
			TraitementLettrePosés = 1
		End If
		If MODEJEU = "libre" Then k = 2 Else k = 1
		If move >= k Then prec = SCORECUMULE(move - k, player)
		SCORE(move, player) = pts
		SCORECUMULE(move, player) = prec + pts
		HISTORIQUE(2, move, player) = pos
		HISTORIQUE(3, move, player) = motH
		HISTORIQUE(4, move, player) = jk(1)
		HISTORIQUE(5, move, player) = jk(2)
		HISTORIQUE(6, move, player) = CStr(pts)
		HISTORIQUE(7, move, player) = CStr(prec + pts)
		' En "libre" les coups impairs sont ceux du joueur 1.
		If MODEJEU = "libre" And move Mod 2 = 0 Then k = 2 Else k = player
		Label1(k).Text = CStr(prec + pts)
	End Function

	''' <summary>
	''' True when (x, y) holds a letter of an earlier move.
	''' </summary>
	Private Function Ancienne(ByVal x As Short, ByVal y As Short) As Boolean
		Return B(x, y) <> "" And BCOURANT(x, y) = ""
	End Function

	''' <summary>
	''' Reads the word through (x, y) in the direction (dx, dy): mot its letters, motH the same with
	''' "?" for a blank laid this turn, (x, y) its first square. Returns its points: letter values
	''' (blanks 0), with the l and M squares counted under this turn's tiles only.
	''' </summary>
	Private Function LireMot(ByRef x As Short, ByRef y As Short, ByVal dx As Short, ByVal dy As Short, ByRef mot As String, ByRef motH As String) As Short
		Dim xx, yy, pts, mult, val1 As Short
		Do While B(x - dx, y - dy) <> ""
			x = x - dx : y = y - dy
		Loop
		xx = x : yy = y : mot = "" : motH = "" : mult = 1
		Do While B(xx, yy) <> ""
			mot = mot & B(xx, yy)
			If BCOURANT(xx, yy) = "?" Then motH = motH & "?" Else motH = motH & B(xx, yy)
			If V(xx, yy) = "0" Then val1 = 0 Else val1 = ValeurLettre(B(xx, yy))
			If BCOURANT(xx, yy) <> "" Then
				val1 = val1 * Math.Max(Val(l(xx, yy)), 1)
				mult = mult * Math.Max(Val(M(xx, yy)), 1)
			End If
			pts = pts + val1
			xx = xx + dx : yy = yy + dy
		Loop
		Return pts * mult
	End Function

	''' <summary>
	''' The computer's move in a normal game: the move found is played through MLibre; with none it
	''' changes its letters, or passes when they can't be changed.
	''' </summary>
	Public Sub JeuOrdi_Libre()
		If CoupOrdi() Then Exit Sub
		If ChangerLettre(True) = "OK" Then
			LancerChrono()
			ChangerTrait((N))
		Else
			passer()
		End If
	End Sub

	''' <summary>
	''' The computer's move in a duplicate round, played through MDuplicate; with none it passes.
	''' </summary>
	Public Sub JeuOrdi_Duplicate()
		If Not CoupOrdi() Then passer()
	End Sub

	''' <summary>
	''' Searches the current rack on the board with GrilleDuJeu (as G) and plays the move of level
	''' NIVEAUJEU with PlacerMot. False when no move was found; True when one was played or when
	''' ABORT_IA stopped the search (a new game started meanwhile: nothing is played).
	''' </summary>
	Private Function CoupOrdi() As Boolean
		Dim let_rack(7) As String
		Dim n_place(7) As Short
		Dim lettres As String = ""
		Dim ms As ClsMotScrabble = Nothing
		ABORT_IA = False
		G = GrilleDuJeu(lettres, let_rack, n_place)
		' Les mots peu usités sont interdits à Ordi si l'option le demande, sauf au niveau champion.
		G.DicoSimplifie = CHOIXDICOSIMPLIFIE And NIVEAUJEU <> 5
		If G.TrouveSolution(lettres) > 0 Then ms = G.GetSolution(NIVEAUJEU)
		If ABORT_IA Then Return True
		If ms Is Nothing Then Return False
		JouerSons("OrdiJoue")
		Return PlacerMot(ms, Len(lettres), let_rack, n_place)
	End Function

	''' <summary>
	''' A ClsGrille filled from the board (plain letters lower case, blanks upper case), first move
	''' when the board is empty. The current rack (HAUTDURACK) goes to lettres (lower case), and its
	''' tiles from index 1 to let_rack (letters) and n_place (Rack indexes), as PlacerMot reads them.
	''' </summary>
	Private Function GrilleDuJeu(ByRef lettres As String, ByVal let_rack() As String, ByVal n_place() As Short) As ClsGrille
		Dim x, y As Short
		Dim Grille As New ClsGrille
		For x = 1 To 15
			For y = 1 To 15
				If B(x, y) <> "" Then
					If V(x, y) = "0" Then Grille(x - 1, y - 1) = UCase(B(x, y)) Else Grille(x - 1, y - 1) = LCase(B(x, y))
					Grille.IsPremierMot = False
				End If
			Next y
		Next x
		lettres = ""
		For x = 0 To NBJETONTOTAL - 1
			If TESTJETONSURRACK(x, HAUTDURACK) Then
				lettres = lettres & LCase(Rack(x).Tag)
				let_rack(Len(lettres)) = Rack(x).Tag
				n_place(Len(lettres)) = x
			End If
		Next x
		Return Grille
	End Function
End Class
