Option Strict Off
Option Explicit On
' Shown by Sub Main while the dictionaries load; Main closes it.
Public Class SplashScreen2
	Inherits System.Windows.Forms.Form
End Class
