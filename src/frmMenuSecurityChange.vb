''' <summary>
''' Asks the user to re-enter a password and checks it against strPassword, which the caller sets
''' before showing the form. A match clears both values and closes with DialogResult OK. A mismatch
''' shows a message and leaves the form open for another try. Cancel clears both values and closes.
''' </summary>
Public Class frmMenuSecurityChange
    Public strPassword As String

    Private Sub frmMenuSecurityChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
        Me.Icon = My.Resources.Icon_Company
        txtPassword.Focus()
    End Sub

    Private Sub frmMenuSecurityChange_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub frmMenuSecurityChange_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' If strPassword was never set, VB string equality treats Nothing as an empty string, so
        ' an empty box matches.
        If txtPassword.Text = strPassword Then
            strPassword = Nothing
            txtPassword.Text = ""
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("We are sorry, but the password entered does not match.", Me.Text)
            txtPassword.Text = ""
            txtPassword.Focus()
        End If
    End Sub

    ''' <summary>
    ''' DialogResult is not set here, so a caller that checks for OK will not see success.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        strPassword = Nothing
        txtPassword.Text = ""
        Me.Close()
    End Sub
End Class
