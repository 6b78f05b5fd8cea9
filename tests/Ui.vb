Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one thread with a message loop, as the program's own forms run, and answers
''' the modal dialogs that the code opens.
''' </summary>
Friend Module Ui
    Private Host As Control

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
        Dim done As New ManualResetEvent(False)
        Host.BeginInvoke(New MethodInvoker(Sub()
                                               Try
                                                   body()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                               done.Set()
                                           End Sub))
        If Not done.WaitOne(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("the test's code did not finish; a dialog may still be open")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Hands the next modal dialog that opens to answer, which closes it. Call it before the code
    ''' that opens the dialog.
    ''' </summary>
    Public Sub OnNextDialog(ByVal answer As Action(Of Form))
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler poll.Tick, Sub()
                                  For Each open As Form In Application.OpenForms
                                      If open.Modal AndAlso open.Visible Then
                                          poll.Dispose()
                                          answer(open)
                                          Exit For
                                      End If
                                  Next
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>
    ''' The text of a dialog and of every control on it, as a message box shows it.
    ''' </summary>
    Public Function TextOf(ByVal dialog As Control) As String
        Dim text As String = dialog.Text
        For Each child As Control In dialog.Controls
            text &= vbLf & TextOf(child)
        Next
        Return text
    End Function
End Module
