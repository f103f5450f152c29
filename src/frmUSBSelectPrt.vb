Public Class frmUSBSelectPrt

    ''' <summary>
    ''' Stays False until OK or Cancel is clicked, so FormClosing refuses closing by the title bar
    ''' or Alt+F4.
    ''' </summary>
    Private CanCancel As Boolean = False

    Private Sub frmUSBSelectPrt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
        Me.Icon = My.Resources.Icon_Company

        'populate the usb dgv with the info from the other forms data set
        USBPrintersBindingSource.DataSource = frmConfigUtil.ds
        ' Rebinds to the main form's data set in place of the designer's own dsSTPrinter; the grid
        ' columns expect PrinterName and PrtUSBHandle.
        USBPrintersBindingSource.DataMember = frmConfigUtil.ds.Tables("USBPrinters").ToString

        dgvUSBPrinters.Focus()
    End Sub

    Private Sub frmUSBSelectPrt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed on close, so each showing needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub frmUSBSelectPrt_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CanCancel = False Then
            'don't let user close form until they click ok button
            MessageBox.Show("Please select a printer and click the ""OK"" button.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            e.Cancel = True
        End If
    End Sub

    Private Sub btnUSBSelectPrtOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUSBSelectPrtOK.Click
        'get selection to send to ST Config Form
        frmConfigUtil.strUSBSelectedPrinterHandle = CStr(dgvUSBPrinters.Rows(dgvUSBPrinters.CurrentCell.RowIndex).Cells(1).Value)

        ' Set after the value is stored so the Close below is not cancelled.
        CanCancel = True

        'close once selection has been made
        Me.Close()
    End Sub

    Private Sub btnUSBSelectPrtCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUSBSelectPrtCancel.Click
        ' Cancel leaves an empty string rather than any earlier selection.
        frmConfigUtil.strUSBSelectedPrinterHandle = ""
        CanCancel = True
        Me.Close()
    End Sub
End Class
