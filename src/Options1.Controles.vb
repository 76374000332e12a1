Option Strict Off
Option Explicit On
Partial Friend Class Options1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' Some fields are Public and others Friend, but the class itself is Friend, so both kinds can
    ''' be reached only from inside this assembly.
    ''' </summary>
    Public WithEvents Lbniv5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each WithEvents field starts as Nothing, so reading a property on it before an instance is
    ''' assigned throws a NullReferenceException.
    ''' </summary>
    Public WithEvents Lbniv4 As System.Windows.Forms.Label
    Public WithEvents Lbniv2 As System.Windows.Forms.Label
    Public WithEvents Lbniv3 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets a method subscribe with a Handles clause, and assigning a new instance moves
    ''' those handlers to it on its own.
    ''' </summary>
    Public WithEvents CheckBoxSons As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A GroupBox is a container: controls added to its Controls collection move, hide and disable
    ''' along with it.
    ''' </summary>
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Declaration order does not set tab order or drawing order, which come from TabIndex and the
    ''' order in a Controls collection.
    ''' </summary>
    Public WithEvents Lbniv1 As System.Windows.Forms.Label
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents CheckDicoSimp As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The numbered fields are separate variables rather than an array, so any code that touches
    ''' all of them must name each one.
    ''' </summary>
    Public WithEvents LigneEpaisse3 As System.Windows.Forms.Label
    Public WithEvents LigneEpaisse2 As System.Windows.Forms.Label
    Public WithEvents LigneEpaisse4 As System.Windows.Forms.Label
    Public WithEvents LigneEpaisse1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nothing in these declarations sets size, position or colour, so no layout rule between these
    ''' labels is fixed here.
    ''' </summary>
    Public WithEvents LigneFine13 As System.Windows.Forms.Label
    Public WithEvents LigneFine12 As System.Windows.Forms.Label
    Public WithEvents LigneFine11 As System.Windows.Forms.Label
    Public WithEvents LigneFine10 As System.Windows.Forms.Label
    Public WithEvents LigneFine9 As System.Windows.Forms.Label
    Public WithEvents LigneFine8 As System.Windows.Forms.Label
    Public WithEvents LigneFine7 As System.Windows.Forms.Label
    Public WithEvents LigneFine6 As System.Windows.Forms.Label
    Public WithEvents LigneFine5 As System.Windows.Forms.Label
    Public WithEvents LigneFine4 As System.Windows.Forms.Label
    Public WithEvents LigneFine3 As System.Windows.Forms.Label
    Public WithEvents LigneFine2 As System.Windows.Forms.Label
    Public WithEvents LigneFine1 As System.Windows.Forms.Label
    Public WithEvents LigneFine14 As System.Windows.Forms.Label
    ''' <summary>
    ''' The names with H form a second numbered series beside the one above, from 1 to 14 again.
    ''' </summary>
    Public WithEvents LigneFineH12 As System.Windows.Forms.Label
    Public WithEvents LigneFineH14 As System.Windows.Forms.Label
    Public WithEvents LigneFineH13 As System.Windows.Forms.Label
    Public WithEvents LigneFineH11 As System.Windows.Forms.Label
    Public WithEvents LigneFineH10 As System.Windows.Forms.Label
    Public WithEvents LigneFineH9 As System.Windows.Forms.Label
    Public WithEvents LigneFineH8 As System.Windows.Forms.Label
    Public WithEvents LigneFineH7 As System.Windows.Forms.Label
    Public WithEvents LigneFineH6 As System.Windows.Forms.Label
    Public WithEvents LigneFineH5 As System.Windows.Forms.Label
    Public WithEvents LigneFineH4 As System.Windows.Forms.Label
    Public WithEvents LigneFineH3 As System.Windows.Forms.Label
    Public WithEvents LigneFineH2 As System.Windows.Forms.Label
    Public WithEvents LigneFineH1 As System.Windows.Forms.Label
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Windows Forms makes radio buttons in the same parent container mutually exclusive, so which
    ''' buttons exclude these two depends on where each is added.
    ''' </summary>
    Public WithEvents RadioFondg2 As System.Windows.Forms.RadioButton
    Public WithEvents RadioFondg1 As System.Windows.Forms.RadioButton
#End Region
End Class
