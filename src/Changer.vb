' Shows the tiles currently on the main form's rack so the player can pick one letter to exchange,
' or reject the whole draw. The choice goes back through FormA.LETTRESREMPLACEMENT: the clicked
' tile's tag, every copied tag joined together, or an empty string on cancel.
Option Strict Off
Option Explicit On
Public Class Changer
	Inherits System.Windows.Forms.Form
	
	Public RRACK As String
	Private Sub Changer_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim II As Short

        Me.Left = CInt(FormA.Left + FormA.Width / 3.2)
        Me.Top = CInt(FormA.Top + FormA.Height * 0.05)

		II = 0
		' RRACK accumulates the copied tiles' tags so that rejecting the whole draw can hand them
		' all back at once.
		RRACK = ""
		For I = 0 To FormA.NBJETONTOTAL - 1
			If FormA.TESTJETONSURRACK(I, FormA.HAUTDURACK) = True Then
				RRACK = RRACK & FormA.Rack(I).Tag
				Rack(II).Image = FormA.Rack(I).Image
				Rack(II).Size = FormA.Rack(I).Size
				Rack(II).SizeMode = PictureBoxSizeMode.StretchImage
				' Centres a row sized for seven tiles, e.g. form width 400 and tile width 40 gives
				' (400-280)/2 = 60, so the third tile sits at 140.
				Rack(II).Left = ((Me.Width - 7 * FormA.Rack(0).Width) / 2) + II * FormA.Rack(I).Width
				Rack(II).Tag = FormA.Rack(I).Tag
				II = II + 1
			End If
			
			' At most seven tiles are copied.
			If II = 7 Then Exit For
		Next I
	End Sub
	
	Private Sub Rack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Rack.Click
        Dim Index As Short = Rack.GetIndex(eventSender)
        If MsgBox("Confirmez-vous le remplacement de la lettre " & Rack(Index).Tag & " ?", MsgBoxStyle.YesNo, "Changement d'une lettre") = MsgBoxResult.Yes Then
            FormA.LETTRESREMPLACEMENT = Rack(Index).Tag
            Me.Close()
        End If
        System.Threading.Thread.Sleep(500)
	End Sub
	
	Private Sub Label1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label1.Click
        If MsgBox("Confirmez-vous le changement du tirage complet ?", MsgBoxStyle.YesNo, "Rejet du tirage") = MsgBoxResult.Yes Then
            FormA.LETTRESREMPLACEMENT = RRACK
            Me.Close()
        End If
        System.Threading.Thread.Sleep(500)
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' The empty string signals that no letter is exchanged.
		FormA.LETTRESREMPLACEMENT = ""
		Me.Close()
	End Sub
End Class
