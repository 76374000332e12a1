' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library, which is not
' to be had here): the control arrays that the designers build and VB6.Format, with only the members
' that the program calls. Each element's events are raised by its array with the element as sender.
Imports System.ComponentModel

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

  Public Module Support
    Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
      Return Strings.Format(Expression, Style)
    End Function
  End Module

  Public Class BaseControlArray(Of T As Control)
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly Elements As New Dictionary(Of Short, T)

    ''' <summary>
    ''' Only these seven events, plus CheckedChanged on RadioButtonArray, are passed on from the
    ''' elements, each with the element as sender; the library's control arrays also offer the
    ''' control's other events.
    ''' </summary>
    Public Event Click As EventHandler
    Public Event MouseEnter As EventHandler
    Public Event DragDrop As DragEventHandler
    Public Event DragEnter As DragEventHandler
    Public Event GiveFeedback As GiveFeedbackEventHandler
    Public Event MouseDown As MouseEventHandler
    Public Event MouseUp As MouseEventHandler

    Public Sub New(ByVal Container As IContainer)
      Container.Add(Me)
    End Sub

    Public Sub SetIndex(ByVal Element As T, ByVal Index As Short)
      Elements(Index) = Element
      AddHandler Element.Click, Sub(s, e) RaiseEvent Click(s, e)
      AddHandler Element.MouseEnter, Sub(s, e) RaiseEvent MouseEnter(s, e)
      AddHandler Element.DragDrop, Sub(s, e) RaiseEvent DragDrop(s, e)
      AddHandler Element.DragEnter, Sub(s, e) RaiseEvent DragEnter(s, e)
      AddHandler Element.GiveFeedback, Sub(s, e) RaiseEvent GiveFeedback(s, e)
      AddHandler Element.MouseDown, Sub(s, e) RaiseEvent MouseDown(s, e)
      AddHandler Element.MouseUp, Sub(s, e) RaiseEvent MouseUp(s, e)
    End Sub

    Public Function GetIndex(ByVal Element As T) As Short
      For Each Pair In Elements
        If Pair.Value Is Element Then Return Pair.Key
      Next
      Return -1
    End Function

    Default Public ReadOnly Property Item(ByVal Index As Short) As T
      Get
        Return Elements(Index)
      End Get
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
  End Class

  Public Class PictureBoxArray
    Inherits BaseControlArray(Of PictureBox)
    Public Sub New(ByVal Container As IContainer)
      MyBase.New(Container)
    End Sub
  End Class

  Public Class LabelArray
    Inherits BaseControlArray(Of Label)
    Public Sub New(ByVal Container As IContainer)
      MyBase.New(Container)
    End Sub
  End Class

  Public Class RadioButtonArray
    Inherits BaseControlArray(Of RadioButton)
    Public Event CheckedChanged As EventHandler
    Public Sub New(ByVal Container As IContainer)
      MyBase.New(Container)
    End Sub

    Public Shadows Sub SetIndex(ByVal Element As RadioButton, ByVal Index As Short)
      MyBase.SetIndex(Element, Index)
      AddHandler Element.CheckedChanged, Sub(s, e) RaiseEvent CheckedChanged(s, e)
    End Sub
  End Class

  Public Class TextBoxArray
    Inherits BaseControlArray(Of TextBox)
    Public Sub New(ByVal Container As IContainer)
      MyBase.New(Container)
    End Sub
  End Class

End Namespace
