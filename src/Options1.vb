' Declares, as one part of a partial Windows Forms class, the controls of an options dialog and
' the fields that hold its chosen settings. The controls include grouped radio buttons, check
' boxes, a track bar, picture boxes, text boxes, tab pages, buttons, and colour and file dialogs.
' Option Strict Off allows late binding and implicit narrowing conversions in this part of the
' class.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Options1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Unlike the other controls, this one is Public, so code outside the assembly's friend scope
	''' can reach it through a form instance.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods of this class handle this control's events through Handles clauses.
	''' The reference can be reassigned without rewiring those handlers.
	''' </summary>
	Friend WithEvents _Option4_6 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option4_5 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option4_4 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option4_3 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option4_2 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option4_1 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option4_0 As System.Windows.Forms.RadioButton
	Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
	Friend WithEvents _Option2_1 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option2_0 As System.Windows.Forms.RadioButton
	Friend WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents _Option1_2 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option1_1 As System.Windows.Forms.RadioButton
	Friend WithEvents _Option1_0 As System.Windows.Forms.RadioButton
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
	Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
	Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	''' <summary>
	''' The VB6 compatibility RadioButtonArray treats a set of radio buttons as one indexed control
	''' array. Its events report which member raised them, so one handler can serve every button in
	''' the set.
	''' </summary>
	Friend WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Friend WithEvents Option4 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Button3 As System.Windows.Forms.Button
	Friend WithEvents Button4 As System.Windows.Forms.Button
	''' <summary>
	''' A TrackBar holds an integer position between its Minimum and Maximum, and any value read
	''' from it falls in that range.
	''' </summary>
	Friend WithEvents TrackBarNiveau As System.Windows.Forms.TrackBar
    Friend WithEvents CBJeuContreOrdi As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PlateauDefaut As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Carrefour As System.Windows.Forms.PictureBox
    Friend WithEvents Classique As System.Windows.Forms.PictureBox
    Friend WithEvents Grille As System.Windows.Forms.PictureBox
    Friend WithEvents TextCouleurFond As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Picturefond_blanc As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRef As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonJetonsModernes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonJetonsClassiques As System.Windows.Forms.RadioButton
    Friend WithEvents _Image1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageM_1 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxFondPerso As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The ColorDialog only returns a chosen colour after ShowDialog returns OK. Callers must check
    ''' that result before reading its Color.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TextCouleurTexte As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckCouleurTexte As System.Windows.Forms.CheckBox
    Friend WithEvents BtRevers As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
#End Region
	''' <summary>
	''' These setting fields are Public Short (16-bit) values, so other forms can read them directly
	''' from the form instance.
	''' </summary>
	Public CHOIXMODEJEU As Short
	Public CHOIXMODETIRAGE As Short
	Public TYPEPLATEAU As Short
	''' <summary>
	''' This setting is held as a String, not a Short like its neighbours, so comparisons on it are
	''' text comparisons.
	''' </summary>
	Public CHOIXMODEGRILLE As String
	''' <summary>
	''' A Dim at class level is Private, so this field and the others declared with Dim are visible
	''' only inside this class.
	''' </summary>
	Dim PARTIECHANGEE As Boolean
	Dim CHOIXSON As String
	Dim DICOSIMPL As String
	Public AUTORISATIONEFFACERGRILLE As Boolean
	Public CHOIXCOULEUR_FG As Short
	Public STYLEJETONS As Short
	Public LOADENCOURS As Boolean
	''' <summary>
	''' This field is Private and Boolean, so it defaults to False until code in this class sets it.
	''' </summary>
	Dim IOK As Boolean
End Class
