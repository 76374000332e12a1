Option Strict Off
Option Explicit On
Public Class FrmMsgbox2
	Inherits System.Windows.Forms.Form

	' MyMsgbox fills Lb and the title, then shows the box modally; OK closes it.
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
	End Sub
End Class
