' Declares the fields of a Windows Forms form: a component container, a public tooltip and eleven
' picture boxes, none of which are created here.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form2

  Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods with Handles clauses receive these picture boxes' events, and
	''' assigning a new control to a field moves those handlers to it.
	''' </summary>
	Friend WithEvents _Image22_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image21_5 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image15_5 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image13_2 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image12_4 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image8_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image7_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image6_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image5_14 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image2_1 As System.Windows.Forms.PictureBox
	Friend WithEvents _Image1_8 As PictureBox

End Class
