Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, as the program does, and answers its modal boxes from
''' a timer: the text of each box is kept in Boxes, then Answer may handle it, else its accept button
''' is clicked (Options1: OK) or it is closed.
''' </summary>
Friend Module Ui
  Private ReadOnly Work As New BlockingCollection(Of Action)
  Private ReadOnly Worker As New Lazy(Of Thread)(AddressOf StartWorker)
  Private Closer As System.Windows.Forms.Timer
  Public ReadOnly Boxes As New List(Of String)
  Public Answer As Func(Of Form, Boolean)

  Private Function StartWorker() As Thread
    Dim T As New Thread(Sub()
                          For Each Item In Work.GetConsumingEnumerable()
                            Item()
                          Next
                        End Sub)
    T.SetApartmentState(ApartmentState.STA)
    T.IsBackground = True
    T.Start()
    Return T
  End Function

  ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
  Public Sub Run(Action As Action)
    Dim Failure As Exception = Nothing
    Using Done As New ManualResetEventSlim()
      Dim Unused = Worker.Value
      Work.Add(Sub()
                 Try
                   If Closer Is Nothing Then
                     Closer = New System.Windows.Forms.Timer With {.Interval = 150}
                     AddHandler Closer.Tick, AddressOf AnswerBoxes
                     Closer.Start()
                   End If
                   Action()
                 Catch E As Exception
                   Failure = E
                 End Try
                 Done.Set()
               End Sub)
      Done.Wait()
    End Using
    If Failure IsNot Nothing Then Throw New Exception(Failure.ToString(), Failure)
  End Sub

  ''' <summary>
  ''' Starts the program as Sub Main does (dictionaries, start-up, main window; the options dialog is
  ''' answered OK), on new default forms, and returns the main window once the first game is drawn.
  ''' Each start is a first start: the settings and the log file of earlier ones are removed.
  ''' </summary>
  Public Function StartProgram() As FormA
    Dim Main As FormA = Nothing
    Run(Sub()
          Answer = Nothing
          Boxes.Clear()
          Try
            DeleteSetting("Autostat")
          Catch Missing As ArgumentException
          End Try
          Dim LogFolder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "System")
          If IO.Directory.Exists(LogFolder) Then IO.Directory.Delete(LogFolder, True)
          With Global.LorneBex.My.MyProject.Forms
            .FormA = Nothing
            .Form2 = Nothing
            .Options1 = Nothing
            Main = .FormA
          End With
          If Dico Is Nothing Then Main.Init_dico()
          Main.Init_FormALoad()
          Main.Show()
          Pump(1000)
          Main.Activate()
          Pump(1000)
        End Sub)
    Return Main
  End Function

  ''' <summary>Lets the program's messages run for the given time.</summary>
  Public Sub Pump(Optional Milliseconds As Integer = 300)
    Dim Until = Date.Now.AddMilliseconds(Milliseconds)
    Do
      Application.DoEvents()
      Thread.Sleep(10)
    Loop While Date.Now < Until
  End Sub

  Private Sub AnswerBoxes(Sender As Object, E As EventArgs)
    For Each Box As Form In Application.OpenForms.Cast(Of Form)().ToList()
      If Not Box.Modal OrElse Not Box.Visible Then Continue For
      Boxes.Add(BoxText(Box))
      If Answer IsNot Nothing AndAlso Answer(Box) Then Continue For
      If TypeOf Box Is Options1 Then
        DirectCast(Box, Options1).Button1.PerformClick()
      ElseIf TypeOf Box.AcceptButton Is Button Then
        DirectCast(Box.AcceptButton, Button).PerformClick()
      Else
        Box.Close()
      End If
    Next
  End Sub

  ''' <summary>A box's text: Mono's message box keeps it in a field, the program's boxes in labels.</summary>
  Private Function BoxText(Box As Form) As String
    Dim Field = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
    If Field IsNot Nothing Then Return CStr(Field.GetValue(Box))
    Return Box.Text & ": " & String.Join(" | ", Box.Controls.OfType(Of Label)().Select(Function(L) L.Text))
  End Function
End Module
