Option Strict Off
Option Explicit On
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

	Public Sub DetailPartie_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DetailPartie.Click
		RemplirCarnet()
		Form4.Show()
		Form4.Activate()
	End Sub

	''' <summary>
	''' Les aides : les jetons posés ce tour reviennent sur le rack, puis un ClsGrille rempli comme
	''' celui de l'ordinateur cherche tous les coups du rack sur la grille, avec le dictionnaire
	''' complet. Rend la grille après la recherche, ou Nothing (et le dit) quand il n'y a aucun coup.
	''' </summary>
	Private Function ChercheCoups() As ClsGrille
		Dim lettres As String = ""
		Dim Grille As ClsGrille
		RangerSurRack()
		Grille = GrilleDuJeu(lettres, New String(7) {}, New Short(7) {})
		If Grille.TrouveSolution(lettres) > 0 Then Return Grille
		MyMsgbox("Aucun coup possible avec ce tirage.", "Torbevel+")
		Return Nothing
	End Function

	Public Sub MeilleurCoupToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MeilleurCoupToolStripMenuItem.Click
		Dim Grille As ClsGrille = ChercheCoups()
		' InverserCase montre les jokers en minuscule, comme la liste des coups.
		If Grille IsNot Nothing Then MyMsgbox("Meilleur coup : " & Grille.InverserCase(Grille.GetSolution(5).Mot), "Torbevel+")
	End Sub

	Public Sub ValeurDuTopToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ValeurDuTopToolStripMenuItem.Click
		Dim Grille As ClsGrille = ChercheCoups()
		If Grille IsNot Nothing Then MyMsgbox("Valeur du meilleur coup : " & Grille.GetSolution(5).Pts & " points", "Torbevel+")
	End Sub

	Public Sub PositionDuTopToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PositionDuTopToolStripMenuItem.Click
		Dim Grille As ClsGrille = ChercheCoups()
		If Grille IsNot Nothing Then MyMsgbox("Position du meilleur coup : " & Grille.GetSolution(5).Pos, "Torbevel+")
	End Sub

	Public Sub CoupsJouablesToolStripMenuItem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CoupsJouablesToolStripMenuItem.Click
		Dim Grille As ClsGrille = ChercheCoups()
		If Grille Is Nothing Then Exit Sub
		' Solution ajoute ses lignes à la liste : celle du tirage précédent est d'abord vidée.
		ListesCoups.ListView1.Items.Clear()
		Grille.Solution()
		ListesCoups.Show()
		ListesCoups.Activate()
	End Sub

	Public Sub contact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles contact.Click
		ContacterAuteur()
	End Sub

	Public Sub remain1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles remain1.Click
		Dim Fdebloquer As New deve
		Fdebloquer.ShowDialog(Me)
	End Sub
End Class
