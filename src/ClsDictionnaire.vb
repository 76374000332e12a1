Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
''' <summary>
''' Letter tree: node 0 is the root, nodes 1 to 26 are the first letters A to Z, and new nodes are
''' numbered from 28.
''' </summary>
Friend Class ClsDictionnaire
	
	'module de traitement du dictionnaire
	
	Private Dictionnaire() As String
	''' <summary>
	''' TabFils(i) is the child for letter i (A = 1), where 0 means none. MotExite(i) marks a word
	''' that ends with letter i at this node.
	''' </summary>
	Private Noeud(26) As TNoeud
	Private PtrArbre As Integer 'Numéro de la première libre dans tabarbre
	Private maxnoeud As Integer
	'--------------------------------------------------------------------------
	Function InitDictionnaire(ByRef StrNom As String) As Boolean
		
		Dim IntPremiereLettre As Integer
		Dim I As Integer
		Dim StrMot As String
		
        LONGUEURMAXIMOT = 9

		System.Windows.Forms.Application.DoEvents()
		
		Dim TabDico() As Byte
		Select Case StrNom
			Case "ODS"
				MAXNOEUD = 288671
                TabDico = My.Resources.ResourcesODS9.DICO_101
                MAXMOTS = 171036
				' MAXNOEUD must cover every node the word list creates, or AjouteArbre indexes
				' past the array.
				ReDim Noeud(MaxNoeud)
			Case "SIM"
				MAXNOEUD = 131598
                TabDico = My.Resources.ResourcesSIMP.DICO_102
                MAXMOTS = 78398
                ReDim Noeud(MaxNoeud)
			Case Else
                MsgBox("Le dictionnaire '" & StrNom & "' n'est pas géré !" & vbNewLine & vbNewLine & "Le dictionnaire par défaut va être chargé.", MsgBoxStyle.Critical)
				Return False
		End Select
		
        POINTSDELETTRE = {1, 2, 2, 2, 1, 2, 2, 2, 1, 10, 10, 2, 2, 2, 1, 2, 10, 2, 1, 2, 1, 2, 10, 10, 10, 10}
	
		
		' Words must be uppercase A to Z with at least two letters. Splitting on CR alone leaves
		' one leading character on every later line, which is removed below.
		Dictionnaire = System.Text.Encoding.ASCII.GetString(TabDico).Split(Chr(13))
		
		'Passage de l'ensemble à une représentation arborescente
		PtrArbre = 27 'Première libre
		
        System.Windows.Forms.Application.DoEvents()
		
		'Initialisation des arbres
		For I = 0 To MaxNoeud
			Noeud(I).Initialize()
		Next 
		'Initialisation de l'ABR
		For I = 1 To 26
			Noeud(0).TabFils(I) = I
		Next 
		
		'Ajoute l'ensemble des mots
		
		'Ajouter le premier mot
		StrMot = Dictionnaire(0)
		IntPremiereLettre = Asc(Left(StrMot, 1)) - 64
		AjouteArbre(IntPremiereLettre, Right(StrMot, StrMot.Length - 1))
		
		'Continuer avec les autres
		For I = 1 To UBound(Dictionnaire) - 1
			Dictionnaire(I) = Right(Dictionnaire(I), Dictionnaire(I).Length - 1)
			'Récupère le mot du tableau Dictionnaire
			StrMot = Dictionnaire(I)
			'Ajoute le mot au dictionnaire
			IntPremiereLettre = Asc(Left(StrMot, 1)) - 64
			AjouteArbre(IntPremiereLettre, Right(StrMot, StrMot.Length - 1))
		Next 
		System.Windows.Forms.Application.DoEvents()
		InitDictionnaire = True
		
		Dictionnaire = Nothing
		
		
	End Function
	
	''' <summary>
	''' For CHAT, this starts at node 3 with HAT, adds children H and A, and sets MotExite for T on
	''' A's node. The remainder passed in must not be empty.
	''' </summary>
	Private Sub AjouteArbre(ByRef LngPere As Integer, ByRef LettresRestantes As String)
		
		'Traitement récursif d'ajout dans l'arbre
		'Si le mot finit alors on marque la lettre comme étant la dernière
		'à l'aide du tableau boolean en cours
		
		Dim LngFils As Integer
		Dim IntIdxLettre As Short
		
		'Première lettre
		IntIdxLettre = Asc(Left(LettresRestantes, 1)) - 64
		'Récupérer le fils correspondant à la lettre
		LngFils = Noeud(LngPere).TabFils(IntIdxLettre)
		'Si le fils n'existe pas alors on le cree
		If LngFils = 0 Then
			'En creer un prochain
			PtrArbre = PtrArbre + 1
			LngFils = PtrArbre
		End If
		Noeud(LngPere).TabFils(IntIdxLettre) = LngFils
		
		LettresRestantes = Right(LettresRestantes, LettresRestantes.Length - 1)
		If LettresRestantes <> "" Then
			AjouteArbre(LngFils, LettresRestantes)
		Else 'Fin du mot
			Noeud(LngPere).MotExite(IntIdxLettre) = True
		End If
		
	End Sub
	
	Public Function MotExisteByNoeud(ByRef LngPere As Object, ByRef IntIdx As Short) As Boolean
        Select Case Noeud(LngPere).MotExite(IntIdx)
            Case True : Return True
            Case False
        End Select
	End Function
	
    Public Function GetNoeud(ByRef LngPere As Integer, ByRef IntIdx As Short) As Integer
        Return Noeud(LngPere).TabFils(IntIdx)
	End Function
	
	Private Structure TNoeud
		Dim TabFils() As Integer
		Dim MotExite() As Boolean
		Public Sub Initialize()
			ReDim TabFils(26)
			ReDim MotExite(26)
		End Sub
	End Structure
End Class
