Option Strict Off
Option Explicit On
' The move log: RemplirCarnet writes the lines of Text1 in columns, hence the fixed-width font.
Public Class Form4
	Inherits System.Windows.Forms.Form
End Class
