''' <summary>
''' Shows seven model radio buttons labelled from resource strings and stores the checked model's
''' short name with its periods removed. Checking any button enables submit. Submitting hands that
''' name to frmConfigUtil's strSelectedPrinterModel, shows that form and closes this one. The
''' blExitApp flag ties submit and close together: it starts True, so closing through Exit or the
''' window ends the application, and submit clears it so FormClosed only disposes this form. Submit
''' errors are shown in a message box and passed to clsErrorLogger.
''' </summary>
Public Class frmProductSelector

    ''' <summary>
    ''' Stays Nothing until a model is checked; the CheckedChanged handler is the only code here
    ''' that sets it and enables the submit button.
    ''' </summary>
    Dim strProductModel As String = Nothing
    ''' <summary>
    ''' FormClosed reads this, so submit must clear it before calling Close.
    ''' </summary>
    Dim blExitApp As Boolean = True

    Private Sub frmProductFamily_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Application.ProductName
        Me.Icon = My.Resources.Icon_Company

        ' These same resource strings later feed strProductModel, so a label and its submitted
        ' name differ only by periods.
        Me.rbPerformanceSTp1115.Text = My.Resources.strPrt1ProductNameShort
        Me.rbPerformanceSTp1115s.Text = My.Resources.strPrt2ProductNameShort
        Me.rbPerformanceSTp1120n.Text = My.Resources.strPrt3ProductNameShort
        Me.rbPerformanceSTp1125.Text = My.Resources.strPrt4ProductNameShort
        Me.rbPerformanceSTp1725.Text = My.Resources.strPrt5ProductNameShort
        Me.rbWorkstationSTw1110.Text = My.Resources.strPrt6ProductNameShort
        Me.rbPerformanceH8308p.Text = My.Resources.strPrt7ProductNameShort

        Me.lblProductFamilySelection.Text = "Please select the " & My.Resources.strProductModelSeries & " product model that you would like to work with."


    End Sub

    Private Sub frmProductFamily_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If blExitApp Then
            Application.Exit()
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub frmProductFamily_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handler fires for both the button being unchecked and the one being checked, and the
    ''' ElseIf chain picks whichever is now checked. For example, a name such as "X1.0" is stored as
    ''' "X10". If none is checked, the earlier name and button state are kept.
    ''' </summary>
    Private Sub ProductModelSelection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPerformanceSTp1115.CheckedChanged, _
            rbPerformanceSTp1115s.CheckedChanged, rbPerformanceSTp1120n.CheckedChanged, rbPerformanceSTp1125.CheckedChanged, _
            rbPerformanceSTp1725.CheckedChanged, rbWorkstationSTw1110.CheckedChanged, rbPerformanceH8308p.CheckedChanged
        If Me.rbPerformanceSTp1115.Checked = True Then
            strProductModel = My.Resources.strPrt1ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        ElseIf Me.rbPerformanceSTp1115s.Checked = True Then
            strProductModel = My.Resources.strPrt2ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        ElseIf Me.rbPerformanceSTp1120n.Checked = True Then
            strProductModel = My.Resources.strPrt3ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        ElseIf Me.rbPerformanceSTp1125.Checked = True Then
            strProductModel = My.Resources.strPrt4ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        ElseIf Me.rbPerformanceSTp1725.Checked = True Then
            strProductModel = My.Resources.strPrt5ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        ElseIf Me.rbWorkstationSTw1110.Checked = True Then
            strProductModel = My.Resources.strPrt6ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        ElseIf Me.rbPerformanceH8308p.Checked = True Then
            strProductModel = My.Resources.strPrt7ProductNameShort.Replace(".", "")
            Me.btnSubmitSelection.Enabled = True
        End If
    End Sub

    Private Sub btnSubmitSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmitSelection.Click
        Try
            ' The model is assigned before Show, so it is already set when that form opens.
            frmConfigUtil.strSelectedPrinterModel = strProductModel
            frmConfigUtil.Show()
            ' Cleared after Show and before Close so FormClosed disposes this form instead of
            ' calling Application.Exit, which would also close the form just shown.
            blExitApp = False
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("ProductModelSubmit: " & ex.Message, Me.Text)
            WriteMessage("Error", "ProductModelSubmit: " & ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub WriteMessage(ByVal TitleType As String, ByVal Message As String, ByVal StackTrace As String)
        ' A failure while logging is only written to debug output, so it never escapes to the
        ' caller.
        Try
            Dim objErrorLogger As New clsErrorLogger
            objErrorLogger.WriteToErrorLog(TitleType, Message, StackTrace, "")
        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine("WriteMessage: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' rbPerformanceH8308p's CheckedChanged also runs this empty handler, in addition to the shared
    ''' one above.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPerformanceH8308p.CheckedChanged

    End Sub
End Class
