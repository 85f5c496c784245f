Imports System.Reflection
Imports System.Threading

''' <summary>
''' Answers the program's modal windows as a user would: once a window of the given type shows,
''' the action runs on it, on that window's own thread.
''' </summary>
Public Module Dialogs
    Public Sub WhenShown(Of T As Form)(Act As Action(Of T))
        WhenShown(GetType(T).Name, Sub(F) Act(DirectCast(F, T)))
    End Sub

    ''' <summary>
    ''' Notes the next message box as "Caption: Text" in Said, then closes it. Under Mono with a
    ''' window manager, Close can miss a modal window that has just been shown; DialogResult ends it.
    ''' </summary>
    Public Sub WhenMessage(Said As List(Of String))
        WhenShown("MessageBoxForm", Sub(F)
                                         Said.Add(F.Text & ": " & F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F))
                                         F.DialogResult = DialogResult.OK
                                     End Sub)
    End Sub

    Public Sub WhenShown(Name As String, Act As Action(Of Form))
        Dim Deadline As Date = Date.Now.AddSeconds(60)
        Dim Done As Integer = 0
        Dim Poll As Timer = Nothing
        Poll = New Timer(Sub()
                             Try
                                 For Each F As Form In Application.OpenForms
                                     If F.GetType().Name = Name AndAlso F.Visible AndAlso F.IsHandleCreated AndAlso Interlocked.Exchange(Done, 1) = 0 Then
                                         Poll.Dispose()
                                         F.BeginInvoke(Act, F)
                                     End If
                                 Next
                             Catch ex As InvalidOperationException
                                 ' The list of open forms changed while it was read; the next tick reads it again.
                             End Try
                             If Date.Now > Deadline Then Poll.Dispose()
                         End Sub, Nothing, 10, 10)
    End Sub

    ''' <summary>
    ''' Presses a button that shows the progress dialog. A dialog still up after ten seconds is
    ''' closed; the answer tells whether it had to be.
    ''' </summary>
    Public Function StuckAfterPressing(Button As Button) As Boolean
        Dim Stuck As Boolean = False
        Using Deadline As New Windows.Forms.Timer With {.Interval = 10000}
            AddHandler Deadline.Tick, Sub()
                                          Deadline.Stop()
                                          Stuck = True
                                          For Each D As ProgressDialog In Application.OpenForms.OfType(Of ProgressDialog).ToList()
                                              D.DialogResult = DialogResult.Cancel
                                              D.Hide()
                                          Next
                                      End Sub
            Deadline.Start()
            Button.PerformClick()
        End Using
        Return Stuck
    End Function

    ''' <summary>
    ''' Runs the program's queued work until Done holds or a minute has passed.
    ''' </summary>
    Public Sub WaitFor(Done As Func(Of Boolean))
        Dim Deadline As Date = Date.Now.AddMinutes(1)
        Do Until Done() OrElse Date.Now > Deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub
End Module
