Option Strict Off
Option Explicit On
' The same box as FrmMsgbox, under the name that MyMsgbox2 uses.
Public Class FrmMsgbox2
	Inherits FrmMsgbox
End Class
