Public Class frmSecurityCheck

    ''' <summary>
    ''' The caller sets both fields before showing the form; strPassword is the value the entry must
    ''' equal.
    ''' </summary>
    Public strSecurityType As String
    Public strPassword As String

    Private Sub frmSecurityCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
        Me.Icon = My.Resources.Icon_Company

        'populate the password dialog with relevant PJL password information
        lblSecurityTypeData.Text = strSecurityType

        txtPassword.Focus()
    End Sub

    Private Sub frmSecurityCheck_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Hide()
    End Sub

    Private Sub frmSecurityCheck_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' In VB string comparison Nothing equals "", so an unset strPassword matches an empty
        ' entry.
        If txtPassword.Text = strPassword Then
            'reset global vars
            strSecurityType = Nothing
            strPassword = Nothing
            lblSecurityTypeData.Text = "None"
            txtPassword.Text = ""

            ' Fields and controls are cleared before Close because FormClosed only hides this
            ' instance, so a later showing starts empty. Only a match answers OK.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("We are sorry, but the password entered does not match.", Me.Text)
            txtPassword.Focus()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'reset global vars
        strSecurityType = Nothing
        strPassword = Nothing
        lblSecurityTypeData.Text = "None"
        txtPassword.Text = ""

        Me.Close()
    End Sub
End Class
