Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every letter's pictures from FormA.ImageGLOBAL when the form opens. ImageGLOBAL must
    ''' already hold its pictures by then, or the boxes show whatever it holds at that moment. Slot
    ''' n of ImageGLOBAL always feeds array ImageN, so the numbers must stay matched.
    ''' </summary>
    Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Only Left is set, so the designer's Top stays in place. Centring uses the full bounds of
        ' the primary screen, not its working area or the screen the owner is on. Example: a
        ' 1920-wide screen and a 500-wide form give Left = 710. CInt rounds a .5 result to the
        ' even integer.
        Me.Left = CInt((Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2)

        'A
        For i = 0 To 7
            ' The loop bound sets how many pictures this letter gets. 0 To 7 fills eight boxes,
            ' so each bound must stay within the boxes the array actually has.
            Image1(i).Image = FormA.ImageGLOBAL(1).Image
            ' Every box gets the same 42 by 43 size so the bag view lines up whatever size the source
            ' picture is.
            Image1(i).Size = New Size(42, 43)
            ' StretchImage scales the picture to exactly fill the box, so a source that is not
            ' 42:43 is distorted rather than cropped or letterboxed.
            Image1(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'B
        Image2(0).Image = FormA.ImageGLOBAL(2).Image
        ' Single-picture letters fill only index 0, so their arrays need no more than one box.
        Image2(0).Size = New Size(42, 43)
        Image2(0).SizeMode = PictureBoxSizeMode.StretchImage

        'C
        For i = 0 To 1
            Image3(i).Image = FormA.ImageGLOBAL(3).Image
            Image3(i).Size = New Size(42, 43)
            Image3(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'D
        For i = 0 To 2
            Image4(i).Image = FormA.ImageGLOBAL(4).Image
            Image4(i).Size = New Size(42, 43)
            Image4(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'E
        For i = 0 To 13
            ' At fourteen entries, 0 To 13, this is the largest group in the bag.
            Image5(i).Image = FormA.ImageGLOBAL(5).Image
            Image5(i).Size = New Size(42, 43)
            Image5(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'F
        Image6(0).Image = FormA.ImageGLOBAL(6).Image
        Image6(0).Size = New Size(42, 43)
        Image6(0).SizeMode = PictureBoxSizeMode.StretchImage

        'G
        Image7(0).Image = FormA.ImageGLOBAL(7).Image
        Image7(0).Size = New Size(42, 43)
        Image7(0).SizeMode = PictureBoxSizeMode.StretchImage

        'H
        Image8(0).Image = FormA.ImageGLOBAL(8).Image
        Image8(0).Size = New Size(42, 43)
        Image8(0).SizeMode = PictureBoxSizeMode.StretchImage

        'I
        For i = 0 To 8
            ' This loop fills nine boxes, indexes 0 to 8.
            Image9(i).Image = FormA.ImageGLOBAL(9).Image
            Image9(i).Size = New Size(42, 43)
            Image9(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'J
        Image10(0).Image = FormA.ImageGLOBAL(10).Image
        Image10(0).Size = New Size(42, 43)
        Image10(0).SizeMode = PictureBoxSizeMode.StretchImage

        'K
        Image11(0).Image = FormA.ImageGLOBAL(11).Image
        Image11(0).Size = New Size(42, 43)
        Image11(0).SizeMode = PictureBoxSizeMode.StretchImage

        'L
        For i = 0 To 3
            Image12(i).Image = FormA.ImageGLOBAL(12).Image
            Image12(i).Size = New Size(42, 43)
            Image12(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'M
        For i = 0 To 1
            Image13(i).Image = FormA.ImageGLOBAL(13).Image
            Image13(i).Size = New Size(42, 43)
            Image13(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'N
        For i = 0 To 5
            Image14(i).Image = FormA.ImageGLOBAL(14).Image
            Image14(i).Size = New Size(42, 43)
            Image14(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i


        'O
        For i = 0 To 4
            Image15(i).Image = FormA.ImageGLOBAL(15).Image
            Image15(i).Size = New Size(42, 43)
            Image15(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'P
        For i = 0 To 1
            Image16(i).Image = FormA.ImageGLOBAL(16).Image
            Image16(i).Size = New Size(42, 43)
            Image16(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'Q
        Image17(0).Image = FormA.ImageGLOBAL(17).Image
        Image17(0).Size = New Size(42, 43)
        Image17(0).SizeMode = PictureBoxSizeMode.StretchImage

        'R
        For i = 0 To 5
            Image18(i).Image = FormA.ImageGLOBAL(18).Image
            Image18(i).Size = New Size(42, 43)
            Image18(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'S
        For i = 0 To 6
            Image19(i).Image = FormA.ImageGLOBAL(19).Image
            Image19(i).Size = New Size(42, 43)
            Image19(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'T
        For i = 0 To 5
            Image20(i).Image = FormA.ImageGLOBAL(20).Image
            Image20(i).Size = New Size(42, 43)
            Image20(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'U
        For i = 0 To 4
            Image21(i).Image = FormA.ImageGLOBAL(21).Image
            Image21(i).Size = New Size(42, 43)
            Image21(i).SizeMode = PictureBoxSizeMode.StretchImage
        Next i

        'V
        Image22(0).Image = FormA.ImageGLOBAL(22).Image
        Image22(0).Size = New Size(42, 43)
        Image22(0).SizeMode = PictureBoxSizeMode.StretchImage

        'W
        Image23(0).Image = FormA.ImageGLOBAL(23).Image
        Image23(0).Size = New Size(42, 43)
        Image23(0).SizeMode = PictureBoxSizeMode.StretchImage

        'X
        Image24(0).Image = FormA.ImageGLOBAL(24).Image
        Image24(0).Size = New Size(42, 43)
        Image24(0).SizeMode = PictureBoxSizeMode.StretchImage

        'Y
        Image25(0).Image = FormA.ImageGLOBAL(25).Image
        Image25(0).Size = New Size(42, 43)
        Image25(0).SizeMode = PictureBoxSizeMode.StretchImage

        'Z
        Image26(0).Image = FormA.ImageGLOBAL(26).Image
        Image26(0).Size = New Size(42, 43)
        Image26(0).SizeMode = PictureBoxSizeMode.StretchImage

    End Sub
    Private Sub Form2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Private Sub _Image3_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Image3_0.Click

    End Sub
End Class
