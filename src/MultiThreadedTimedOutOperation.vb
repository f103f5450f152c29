Imports System.Threading

''' <summary>
''' Runs one operation on a worker thread and waits for it no longer than the time out.
''' </summary>
Public Class MultiThreadedTimedOutOperation

    Private ReadOnly Operation As Action
    Private ReadOnly intTimeOut As Integer

    Public Sub New(ByVal Operation As Action, ByVal intTimeOut As Integer)
        Me.Operation = Operation
        Me.intTimeOut = intTimeOut
    End Sub

    ''' <summary>
    ''' True when the operation ended within the time out (in milliseconds) without an exception.
    ''' </summary>
    Public Function Run() As Boolean
        Dim blSucceeded As Boolean = False
        Dim t As New Thread(Sub()
                                Try
                                    Operation()
                                    blSucceeded = True
                                Catch ex As Exception
                                End Try
                            End Sub)
        t.IsBackground = True
        t.Start()
        Return t.Join(intTimeOut) AndAlso blSucceeded
    End Function

End Class
