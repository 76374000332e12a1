Option Strict Off
Option Explicit On
' The same box as FrmMsgbox, under the name that MyMsgbox3 uses.
Public Class FrmMsgbox3
	Inherits FrmMsgbox
End Class
