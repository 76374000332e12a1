Option Strict Off
Option Explicit On
' For a user whose browser did not open: the address of the order page that Form3 opens when
' the sales pages do not answer, to copy into a browser.
Public Class LienAlternatif
	Inherits System.Windows.Forms.Form

	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
	End Sub
End Class
