' Shows a topmost wait form on its own background STA thread while the caller keeps working.
' Dispose blocks until the form has been shown, then closes it on that thread, which ends the
' modal loop and the thread.
Imports System.Threading

Friend Class PleaseWait
    Implements IDisposable

    Private mProgress As frmPleaseWait
    ''' <summary>
    ''' Set when the form is shown, or when building it fails, so that Dispose does not wait
    ''' forever.
    ''' </summary>
    Private mReady As New ManualResetEvent(False)

    Public Sub New()
        Try
            Dim t As New Thread(AddressOf workerThread)
            t.IsBackground = True
            ' Windows Forms UI needs a single-threaded apartment.
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
        Catch ex As Exception
            MessageBox.Show("PleaseWaitSubNew: " & ex.Message)
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            mReady.WaitOne()
            ' The form belongs to the worker thread, so Close is marshalled there with Invoke.
            mProgress.Invoke(New MethodInvoker(AddressOf stopThread))
        Catch ex As Exception
            MessageBox.Show("PleaseWaitDispose: " & ex.Message)
        End Try
    End Sub

    Private Sub stopThread()
        Try
            mProgress.Close()
        Catch ex As Exception
            MessageBox.Show("PleaseWaitStopThread: " & ex.Message)
        End Try
    End Sub

    Private Sub workerThread()
        Try
            mProgress = New frmPleaseWait
            mProgress.StartPosition = FormStartPosition.CenterScreen
            mProgress.TopMost = True
            AddHandler mProgress.Shown, Sub(s, e) mReady.Set()
            ' ShowDialog runs this thread's message loop until stopThread closes the form.
            mProgress.ShowDialog()
        Catch ex As Exception
            mReady.Set()
            MessageBox.Show("PleaseWaitWorkerThread: " & ex.Message)
        End Try
    End Sub
End Class
