Imports System.Drawing.Image
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging


Partial Friend Class FormA
#Region "VARIABLES GLOBALES"
    Inherits System.Windows.Forms.Form

    'tableau de la grille de jeu
    Dim B(16, 16), A(16, 16, 102), V(16, 16), l(16, 16), M(16, 16), BCOURANT(16, 16) As String
    'classement 2D, 4 joueurs par défaut
    '( rang, numéro du joueur), le premier joueur est indicé 0
    '1er tour positionnement de chaque joueur (Rang,joueur), joueur n°1 est en (0,0)
    '2ème utilisation, pour le premier tour
    'PLACE(0,0) contient pour la manche le joueur (n°) ayant la lettre la plus proche de A ici le joueur n°1
    'PLACE(0,1) contient pour la manche l'ordre du joueur
    'PLACE(0,2) contient la lettre tirée par le joueur
    Dim PLACE(7, 2) As Short

    'score 2D (pas encore classé), 4 joueurs par défaut, score max de 100
    Dim SCORE(99, 10), SCORECUMULE(99, 10) As Short
    'les 10 dernières occurence possible, le dernier corresponds à un décalage du tableau des scores
    Dim HISTORIQUE(20, 99, 2) As String 'index difficile
    ''' <summary>
    ''' VB gives the upper bound, not the length, so JOK has three slots, indices 0 to 2.
    ''' </summary>
    Dim JOK(2) As String
    Public AR As String = "" 'anciennes coordonnées
    ''' <summary>
    ''' A Short counter. VB checks integer overflow by default, so going past 32767 throws
    ''' OverflowException instead of wrapping.
    ''' </summary>
    Dim NBENVOI As Short = 0
    'GLOBALES PARTIE
    Dim VCOMP As Boolean = False
    Public NBJETONTOTAL As Short = 91 '+1 dans le rack
    Public VERSION_COURANTE As String = "5.30"
    'On sauvegarde la position des mots dans un tableau
    Dim CONTROLE_PLANE As Boolean = False

    'windows state for this form
    Dim LUNCH As Boolean = False
    Public IMAGE_FOND As String = ""
#End Region

    ''' <summary>
    ''' Visual styles apply only to controls created after this call, so it must stay ahead of
    ''' InitializeComponent; moved later, the controls already built keep the classic look. DoEvents
    ''' then handles any pending window messages before the controls are created.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        Application.EnableVisualStyles()
        Application.DoEvents()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Owned components are released only when Disposing is True, that is on an explicit Dispose
    ''' and not from the finalizer, where they may already have been collected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' components stays Nothing when the designer added no component, so this check avoids
            ' a NullReferenceException.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths, so its window handle is always freed.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new object to one of
    ''' these fields moves the handlers to the new object and detaches them from the old one.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Command5 As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents _imageJk_26 As System.Windows.Forms.PictureBox
    Public WithEvents _Rack_102 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_26 As System.Windows.Forms.PictureBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Line36 As System.Windows.Forms.Label
    Public WithEvents Line35 As System.Windows.Forms.Label
    Public WithEvents Line34 As System.Windows.Forms.Label
    Public WithEvents _Mask2_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask2_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask2_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask2_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask2_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask2_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask2_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Mask1_0 As System.Windows.Forms.PictureBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents _Label8_29 As System.Windows.Forms.Label
    Public WithEvents _Label8_28 As System.Windows.Forms.Label
    Public WithEvents _Label8_27 As System.Windows.Forms.Label
    Public WithEvents _Label8_26 As System.Windows.Forms.Label
    Public WithEvents _Label8_25 As System.Windows.Forms.Label
    Public WithEvents _Label8_24 As System.Windows.Forms.Label
    Public WithEvents _Label8_23 As System.Windows.Forms.Label
    Public WithEvents _Label8_22 As System.Windows.Forms.Label
    Public WithEvents _Label8_21 As System.Windows.Forms.Label
    Public WithEvents _Label8_20 As System.Windows.Forms.Label
    Public WithEvents _Label8_19 As System.Windows.Forms.Label
    Public WithEvents _Label8_18 As System.Windows.Forms.Label
    Public WithEvents _Label8_17 As System.Windows.Forms.Label
    Public WithEvents _Label8_16 As System.Windows.Forms.Label
    Public WithEvents _Label8_15 As System.Windows.Forms.Label
    Public WithEvents _Label8_14 As System.Windows.Forms.Label
    Public WithEvents _Label8_13 As System.Windows.Forms.Label
    Public WithEvents _Label8_12 As System.Windows.Forms.Label
    Public WithEvents _Label8_11 As System.Windows.Forms.Label
    Public WithEvents _Label8_10 As System.Windows.Forms.Label
    Public WithEvents _Label8_9 As System.Windows.Forms.Label
    Public WithEvents _Label8_8 As System.Windows.Forms.Label
    Public WithEvents _Label8_7 As System.Windows.Forms.Label
    Public WithEvents _Label8_6 As System.Windows.Forms.Label
    Public WithEvents _Label8_5 As System.Windows.Forms.Label
    Public WithEvents _Label8_4 As System.Windows.Forms.Label
    Public WithEvents _Label8_3 As System.Windows.Forms.Label
    Public WithEvents _Label8_2 As System.Windows.Forms.Label
    Public WithEvents _Label8_1 As System.Windows.Forms.Label
    Public WithEvents _Label8_0 As System.Windows.Forms.Label
    Public WithEvents _Njoueur_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Njoueur_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _imageJk_25 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_24 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_23 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_22 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_21 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_20 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_19 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_18 As System.Windows.Forms.PictureBox
    Public WithEvents _imageJk_17 As System.Windows.Forms.PictureBox
End Class
