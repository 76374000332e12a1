' Declares the form's own state and its controls: a per-letter counter table, a grid of
' availability flags, one button and 78 picture boxes whose names pair a group number with an
' index. The constructor has to run InitializeComponent before any of these controls are used.
' Dispose releases the component container only on an explicit dispose, then always hands off to
' the base form.
Partial Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' 104 slots (0 to 103), so a letter's code, Asc("A") = 65 to Asc("Z") = 90, serves directly
    ''' as its index. Short caps a count at 32767, and Visual Basic checks overflow by default, so
    ''' going past that raises an OverflowException rather than wrapping.
    ''' </summary>
    Dim NBTIRES(0 To 103) As Short	 'tuiles de chaque lettre sorties du sac
    ''' <summary>
    ''' A 28 by 15 grid (420 flags). Booleans start as False, so every slot reads as not available
    ''' until code sets it. The two ranges are wide enough for each group and index pair in the
    ''' picture box names below, the largest being group 27 and index 13.
    ''' </summary>
    Dim DISPO(0 To 27, 0 To 14) As Boolean	' OBJET DISPONIBLE OU PAS ?

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor and treat it as framework
    ''' code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only when Dispose is called directly. On the finalizer path it is
        ' False, and other managed objects must not be touched then, because they may already have
        ' been finalized.
        If Disposing Then
            ' This guard covers a form whose container was never created, so disposing it does not
            ' throw a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call sits outside both Ifs, so it runs on both the explicit and the finalizer
        ' path and releases the form's window handle.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' WithEvents means any handler declared with a Handles clause on this field is attached
    ''' automatically when the field is assigned. It is detached again if the field is set to
    ''' another object. Being Public, the field can also be reached from outside the form.
    ''' </summary>
    Public WithEvents Command1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each picture box is named _Image plus a group number and an index, such as _Image19_6.
    ''' Declaration order is not numeric: _Image9_7 comes before _Image9_8, and _Image19_0 appears
    ''' far below _Image19_1.
    ''' </summary>
    Public WithEvents _Image19_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Image19_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image19_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image19_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image19_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image19_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image12_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image12_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image12_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_7 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_8 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Group 5 runs from index 1 to 13 and has no _Image5_0. Any loop that builds these names from
    ''' 0 would find no control at index 0.
    ''' </summary>
    Public WithEvents _Image5_13 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_12 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_11 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_10 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_9 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_8 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_7 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' From here down, groups 27 to 6 mostly appear in descending order with index 0 included.
    ''' Groups such as 27, 21, 20 and 18 hold several indices each.
    ''' </summary>
    Public WithEvents _Image27_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image27_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image26_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image25_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image24_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image23_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image22_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image21_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image21_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image21_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image21_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image21_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image20_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image20_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image20_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image20_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image20_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image20_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image19_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image18_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image18_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image18_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image18_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image18_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image18_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image17_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image16_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image16_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image15_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image15_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image15_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image15_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image15_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image14_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image14_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image14_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image14_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image14_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image14_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image13_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image13_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image12_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image11_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image10_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image9_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image8_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image7_0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' _Image6_0 is the only control declared for group 6.
    ''' </summary>
    Public WithEvents _Image6_0 As System.Windows.Forms.PictureBox
End Class
