Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one thread with a message loop, as the program's own forms run, and answers
''' the modal dialogs that the code opens.
''' </summary>
Friend Module Ui
    Private Host As Control
    Private Answered As New List(Of Form)
    Private Waiting As New List(Of System.Windows.Forms.Timer)
    Private AnswerFailure As Exception

    Public Sub Run(ByVal body As Action)
        If Host Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             Host = New Control
                                             Host.CreateControl()
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.IsBackground = True
            loopThread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        AnswerFailure = Nothing
        Dim done As New ManualResetEvent(False)
        Host.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                               Waiting.ForEach(Sub(poll) poll.Dispose())
                                               Waiting.Clear()
                                               done.Set()
                                           End Sub))
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the test's code did not finish; a dialog may still be open")
        failure = If(AnswerFailure, failure)
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Hands the next modal dialog that opens to answer, which closes it. Call it before the code
    ''' that opens the dialog. Should answer fail, the dialog is closed and Run throws that failure.
    ''' </summary>
    Public Sub OnNextDialog(ByVal answer As Action(Of Form))
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 100}
        Waiting.Add(poll)
        AddHandler poll.Tick, Sub()
                                  Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(open) open.Modal AndAlso open.Visible AndAlso Not Answered.Contains(open))
                                  If dialog IsNot Nothing Then
                                      poll.Dispose()
                                      Waiting.Remove(poll)
                                      Answered.Add(dialog)
                                      Try
                                          answer(dialog)
                                      Catch ex As Exception
                                          AnswerFailure = ex
                                          dialog.Close()
                                      End Try
                                  End If
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>
    ''' The text of a dialog and of every control on it; Mono's message box draws its message
    ''' from a field of its own.
    ''' </summary>
    Public Function TextOf(ByVal dialog As Control) As String
        Dim text As String = dialog.Text
        For Each field As Reflection.FieldInfo In dialog.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly)
            If field.FieldType Is GetType(String) Then text &= vbLf & CStr(field.GetValue(dialog))
        Next
        For Each child As Control In dialog.Controls
            text &= vbLf & TextOf(child)
        Next
        Return text
    End Function

    ''' <summary>
    ''' Types text into a field as the user does, with the focus in it.
    ''' </summary>
    Public Sub Type(ByVal field As Control, ByVal text As String)
        field.Focus()
        field.Text = text
    End Sub

    ''' <summary>
    ''' Clicks a button as the mouse does: focus moves to it first, which validates the field
    ''' that had it and so writes that field to its listing.
    ''' </summary>
    Public Sub Click(ByVal button As Button)
        button.Focus()
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' The control on a dialog, at any depth, whose text is text.
    ''' </summary>
    Public Function Find(ByVal parent As Control, ByVal text As String) As Control
        For Each child As Control In parent.Controls
            Dim found As Control = If(child.Text = text, child, Find(child, text))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Shows a new main window, loaded from the database, for the test.
    ''' </summary>
    Public Sub WithMain(ByVal test As Action(Of main))
        Run(Sub()
                Using form As New main
                    form.Show()
                    Application.DoEvents()
                    test(form)
                End Using
            End Sub)
    End Sub
End Module
