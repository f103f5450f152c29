''' <summary>
''' The small "please wait" window that PleaseWait shows on its own thread while a long job runs.
''' </summary>
Public Class frmPleaseWait

    Private Sub frmPleaseWait_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
    End Sub

End Class
