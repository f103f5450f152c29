''' <summary>
''' The application's main form. It shows for a moment, then hides and hands on to the product
''' selector. It is hidden, not closed, because the application ends when its main form closes;
''' the later windows end the application themselves with Application.Exit.
''' </summary>
Public Class splscrSTsplash

    Private Sub splscrSTsplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
        Me.Icon = My.Resources.Icon_Company
        lblApplicationTitle.Text = Application.ProductName
        lblVersion.Text = "Version " & Application.ProductVersion
        tmrSplash.Start()
    End Sub

    Private Sub tmrSplash_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
        tmrSplash.Stop()
        Me.Hide()
        frmProductSelector.Show()
    End Sub

End Class
