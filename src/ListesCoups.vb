Option Strict Off
Option Explicit On
' The moves found by ClsGrille: Solution adds one row per move (word, position, points).
Public Class ListesCoups
	Inherits System.Windows.Forms.Form
End Class
