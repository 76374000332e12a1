Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FormA
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DesignerGenerated attribute lets the Windows Forms designer own this partial class. It
    ''' rewrites the control declarations whenever the form is edited, so a field added by hand
    ''' among them can be dropped on the next save. The components container holds the non-visual
    ''' components the designer adds, so they are disposed together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The open and save dialogs are separate objects. Each keeps its own FileName, Filter and
    ''' InitialDirectory, so a path chosen in one is not seen by the other. Both are Public without
    ''' WithEvents, so their events can only be caught with AddHandler.
    ''' </summary>
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label_Torbevel As System.Windows.Forms.Label

	''' <summary>
	''' Every Short field in this class holds only -32768 to 32767. With Option Strict Off, an
	''' Integer, Long or Single assigned to one is narrowed at run time. A fractional value is
	''' rounded to the nearest even whole number, so 2.5 becomes 2 and 3.5 becomes 4. A value
	''' outside the range throws an OverflowException rather than wrapping round.
	''' </summary>
	Public XORIGINE As Short '# Valeurs de déplacement du panneau d'affichage.
	''' <summary>
	''' One As clause types the whole list, so CURY, CURX and CURINDEX are all Short, not just
	''' CURINDEX. The same holds for NVSAC and NCSAC further down.
	''' </summary>
	Public CURY, CURX, CURINDEX As Short '# Vairiables déclarées publiques afin de ne pas être affectées à la sortie de la procédure DBLClick.
	'# Valeurs de déplacement du panneau d'affichage.
	Public YORIGINE As Short
	Public sl As String '# sl est une variable publique.
	''' <summary>
	''' String fields start as Nothing, not as an empty string. The = operator and Len treat Nothing
	''' like "", but calling a String method such as Length or Trim on it throws a
	''' NullReferenceException. The same applies to every Public String field below until it is
	''' assigned.
	''' </summary>
	Public MODEJEU As String
	Public TYPEDEPLATEAU As Short
	Public MODETIRAGE As String
	Public TOURSJOUEUR As Short
	Public NUMRACK As Short
	Public JOUEUR1 As String '# Joueur 1
    Public JOUEUR2 As String '# Joueur 2
    Public JOUEURCOURANT As String '# Joueur courant.
	Public JEUCONTREORDI As Boolean '# Si True indique que l'on joue contre l'ordinateur.
	Public N As Short '# Contient le nombre total d'emplacements= 13 en joueur vs joueur et 16 en jueur vs robot.
	Public NBREJETONATIRER As Short
	Public NBJETONRESTANT As Short '# Renferme le nombre de jetons restants dans le sac virtuel en cours de partie.
	Public RANGLETTRE As Short '##### Cette variable prendra tour à tour deux valeurs
	Public NBJETONSPOSES As Short '# Il sert à contrôler le nombre de jetons posés par le joueur courant.
	Public RANGJOK1 As Short '# RANG du jocker dans les tirages
	Public RANGJOK2 As Short
	
	Public NVSAC, NCSAC As Short '# Le sac et le compte rendu définis en variables publiques.
	Public DEBUT As Short
	Public TEMPS As Short
	''' <summary>
	''' This flag is a Single, not a Boolean. Under Option Strict Off, assigning True stores -1 and
	''' False stores 0. Tests should therefore compare against zero, since a check for = 1 never
	''' matches a value that came from True.
	''' </summary>
	Public TIRAGE_ALEATOIRE_OK As Single  '# (Désigne la forme du tirage aléatoire valide:VRAI/FAUX.)
	'#############################################################
	'# DECLARATION DES COORDONNEES DE LA GRILLE DE JEU.
	'# (Dans le cas où plusieurs grilles peuvent être choisies.)
	Public XMINGRILLE As Short
	Public YMINGRILLE As Short
	Public XMAXGRILLE As Short
	Public YMAXGRILLE As Short
	Public HAUTDURACK As Short '# Pointeur sur le rack de jetons.
	Public GAUCHEDURACK As Short '# Colonne de départ pour le placement des jetons dans le rack de jetons.
	'#############################################################
	Public HDR1 As Short
	Public HDR2 As Short
	Public JEUORDIAUTO As Boolean '# Mis à True pendant le temps ou l'ordinateur joue.
	'# <POUR L'ANNULATION : PREP>
	Public BOUTONANNULER As Boolean
	Public DRAGENCOURS As Boolean
	Public ABORT_IA As Boolean '# Mis à True pour arrêter le cycle de l'IA.
	Public LANCERDEBUTJEU As Boolean  '# True lors du lancement d'une nouvelle partie.
	Public FIN_PARTIE As Boolean
	Public MSGCOUPANNULE As Boolean  '# Variable activée pour interdire le message de coup annulé au démarrage.
    '#############################################################################################################
    '# POUR LIMITER LA RÉFLEXION DU ROBOT EN AMELIORANT L'EFFICACITÉ.
    '##################################################
    Public NIVEAUJEU As Short
    '############################################################################################
    '############################################################################################
    '# DÉBUT POUR LA PAUSE DU CHRONOMÈTRE.
    '# Déclaration des Indicateurs de début et de pause du chrono graphique
    '# afin d'effectuer une pause ou destopper le chronométrage de facon graphique en affichant l'heure de bas de l'ecran.
    Private SAUVEPAUSE As Single
    ''' <summary>
    ''' SAUVEPAUSE and DEBUTCHRONO are Single, which keeps about seven significant digits. At 50000
    ''' the step between representable values is about 0.004, and at 1000000 it is 0.0625. A
    ''' difference taken between two large values loses that much precision.
    ''' </summary>
    Private DEBUTCHRONO As Single
    Public CHRONOACTIF As Boolean  '# Variable testant si le chrono est actifque.
    '# FIN POUR LA PAUSE DU CHRONOMÈTRE.
	'############################################################################################
    '# ACTIVATION OU NON DU CONTRÔLE DES MOTS.
    Public VERIFICATION As Boolean
	'############################################################################################
	'# Pour le masquage ou non des mots de l'advesaire.
	Public MASQUERLETTRESECONDJOUEUR As Boolean
	'############################################################################################
	Public MINIVOYELLE As Short
	Public MINICONSONE As Short
	'############################################################################################
	'# PERSONALISATION DES COULEURS DE FOND ET DES TEXTES.
	Public CHOIX_COULEUR_PERSO_FOND As Boolean
	Public CHOIX_COULEUR_PERSO_TEXTE As Boolean
	''' <summary>
	''' A Color field starts as Color.Empty. That value compares unequal to every named colour,
	''' including Black and Transparent, so an unassigned field never matches an equality test
	''' against a named colour.
	''' </summary>
	Public COULEUR_PERSO_FOND As System.Drawing.Color
	Public COULEUR_PERSO_TEXTE As System.Drawing.Color
    '# PARAMÈTRES DES JETONS AGGRANDIS.
	Public LARGEURJETON As Short '# LARGEUR DES JETONS.
	Public HAUTEURJETON As Short '# HAUTEUR DES JETONS.
	'##############################################################
	'## POUR UNE FORME COMPLÈTE.
	Public STATUTLICENCE As Short '# STATUT OF THE VERSION
	'##############################################################
	'# pour la personalisation des couleurs.
	Public FONDACTIF As Integer
	Public COULEURINACTIF As Integer
	Public COULEURACTIF As Integer
	Public FONDINACTIF As Integer
	'###############################
    '# POUR LA FERMETURE DES DIALOGS BOX.
    Public CCANCEL As Boolean
	'##############################################################
	'# POUR L'EFFET DES CELLULES MULTIPLICATRICES.
	Public CASE_MULT_COURANTE As Short
	Public X1MIN As Integer
	Public X1MAX As Integer
	Public Y1MIN As Integer
	Public Y1MAX As Integer
	'######################
	Public LIMITERACK As Integer
	Public BOUTON_VALIDATION As Boolean
	'##################################################################
	'# ÉTALONAGE DES UNITÉS DE DÉPLACEMENT DES JETONS AGGRANDIS.
	Public UNITE_H As Single
	Public UNITE_V As Single
	'##################################################################
	'# LES SONS,MUSIQUE ET VOIX DE SYNTHÈSE.
	Public SONACTIF As Boolean
	'# Sons,Musique et Voix de synthèse intégrés.
	Private Ana As ClsMots
	''' <summary>
	''' AnaVerif and MsDuplicate, like Ana above, start as Nothing. Each must be created before any
	''' of its members is called.
	''' </summary>
	Private AnaVerif As ClsMots
	Private MsDuplicate As ClsMotScrabble
	Private G As ClsGrille
	Public AC As String
	'#####################################
	'# DÉCLARATION DES VARIABLES UTILES POUR LES MODES FACILE ET HARD DE L'IA.
	'  AR contient les strings proposés par l'ordinateur.
	'  AC contient les strings proposés par l'utilisateur.
	'  NBENVOI et NBPASSE contiennent le nombre de mots joués successivement par le joueur et l'ordinateur.
	Public NBPASSE As Integer
	'  VCOMP sert à vérifier l'ordre des mots joués par l'utilisateur.
	'#####################################
	'# CHOIX DU DICTIONAIRE SIMPLIFIE.
	Public CHOIXDICOSIMPLIFIE As Boolean
	'###############################
	'# DÉFNITION CONCERNANT LES TRACES DES JETONS SUR LA GRILLE.
	Public TRACES As String
    '###############################
	'# DÉFNITION DES JETONS REMPLACÉS.
	Public LETTRESREMPLACEMENT As String
	'##### CONTRÔLE DU PLATEAU DE JEU.
	Public GRAND_ECRAN As Boolean
	Public WINDOWS_STATE As Integer
	'# VARIABLE DE CHOIX DE COULEUR.
	Public CHOIXCOULEUR As String
	'# VARIABLE DE NOM DE L'IMAGE DE FOND.
End Class
