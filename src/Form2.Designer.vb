Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _Image5_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image4_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image4_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image4_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image3_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image3_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image2_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_7 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_6 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image10 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image11 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image12 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image13 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image14 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image15 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image16 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image17 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image18 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image19 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image2 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image20 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image21 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image22 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image23 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image24 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image25 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image26 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image27 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image3 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image4 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image5 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image6 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image7 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image8 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image9 As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
#End Region 
End Class
