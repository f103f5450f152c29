<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUSBSelectPrt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnUSBSelectPrtOK = New System.Windows.Forms.Button
        Me.lblUSBPrinterTitle = New System.Windows.Forms.Label
        Me.dgvUSBPrinters = New System.Windows.Forms.DataGridView
        Me.PrinterNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrtUSBHandleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.USBPrintersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSTPrinter = New pwSeriesConfigurationUtility.dsSTPrinter
        Me.btnUSBSelectPrtCancel = New System.Windows.Forms.Button
        CType(Me.dgvUSBPrinters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USBPrintersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSTPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUSBSelectPrtOK
        '
        Me.btnUSBSelectPrtOK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUSBSelectPrtOK.Location = New System.Drawing.Point(120, 214)
        Me.btnUSBSelectPrtOK.Name = "btnUSBSelectPrtOK"
        Me.btnUSBSelectPrtOK.Size = New System.Drawing.Size(67, 23)
        Me.btnUSBSelectPrtOK.TabIndex = 1
        Me.btnUSBSelectPrtOK.Text = "OK"
        Me.btnUSBSelectPrtOK.UseVisualStyleBackColor = True
        '
        'lblUSBPrinterTitle
        '
        Me.lblUSBPrinterTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblUSBPrinterTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUSBPrinterTitle.ForeColor = System.Drawing.Color.White
        Me.lblUSBPrinterTitle.Location = New System.Drawing.Point(78, 21)
        Me.lblUSBPrinterTitle.Name = "lblUSBPrinterTitle"
        Me.lblUSBPrinterTitle.Size = New System.Drawing.Size(226, 38)
        Me.lblUSBPrinterTitle.TabIndex = 2
        Me.lblUSBPrinterTitle.Text = "Please select the USB printer that you would like to connect to."
        Me.lblUSBPrinterTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgvUSBPrinters
        '
        Me.dgvUSBPrinters.AllowUserToAddRows = False
        Me.dgvUSBPrinters.AllowUserToDeleteRows = False
        Me.dgvUSBPrinters.AutoGenerateColumns = False
        Me.dgvUSBPrinters.BackgroundColor = System.Drawing.Color.White
        Me.dgvUSBPrinters.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUSBPrinters.ColumnHeadersVisible = False
        Me.dgvUSBPrinters.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrinterNameDataGridViewTextBoxColumn, Me.PrtUSBHandleDataGridViewTextBoxColumn})
        Me.dgvUSBPrinters.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dgvUSBPrinters.DataSource = Me.USBPrintersBindingSource
        Me.dgvUSBPrinters.Location = New System.Drawing.Point(81, 87)
        Me.dgvUSBPrinters.MultiSelect = False
        Me.dgvUSBPrinters.Name = "dgvUSBPrinters"
        Me.dgvUSBPrinters.ReadOnly = True
        Me.dgvUSBPrinters.RowHeadersVisible = False
        Me.dgvUSBPrinters.RowHeadersWidth = 10
        Me.dgvUSBPrinters.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvUSBPrinters.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.Color.White
        Me.dgvUSBPrinters.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvUSBPrinters.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgvUSBPrinters.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.OliveDrab
        Me.dgvUSBPrinters.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvUSBPrinters.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvUSBPrinters.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvUSBPrinters.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvUSBPrinters.Size = New System.Drawing.Size(223, 91)
        Me.dgvUSBPrinters.StandardTab = True
        Me.dgvUSBPrinters.TabIndex = 4
        '
        'PrinterNameDataGridViewTextBoxColumn
        '
        Me.PrinterNameDataGridViewTextBoxColumn.DataPropertyName = "PrinterName"
        Me.PrinterNameDataGridViewTextBoxColumn.HeaderText = "PrinterName"
        Me.PrinterNameDataGridViewTextBoxColumn.Name = "PrinterNameDataGridViewTextBoxColumn"
        Me.PrinterNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrinterNameDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrinterNameDataGridViewTextBoxColumn.Width = 225
        '
        'PrtUSBHandleDataGridViewTextBoxColumn
        '
        Me.PrtUSBHandleDataGridViewTextBoxColumn.DataPropertyName = "PrtUSBHandle"
        Me.PrtUSBHandleDataGridViewTextBoxColumn.HeaderText = "PrtUSBHandle"
        Me.PrtUSBHandleDataGridViewTextBoxColumn.Name = "PrtUSBHandleDataGridViewTextBoxColumn"
        Me.PrtUSBHandleDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrtUSBHandleDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrtUSBHandleDataGridViewTextBoxColumn.Visible = False
        '
        'USBPrintersBindingSource
        '
        Me.USBPrintersBindingSource.AllowNew = False
        Me.USBPrintersBindingSource.DataMember = "USBPrinters"
        Me.USBPrintersBindingSource.DataSource = Me.DsSTPrinter
        '
        'DsSTPrinter
        '
        Me.DsSTPrinter.DataSetName = "dsSTPrinter"
        Me.DsSTPrinter.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnUSBSelectPrtCancel
        '
        Me.btnUSBSelectPrtCancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUSBSelectPrtCancel.Location = New System.Drawing.Point(198, 214)
        Me.btnUSBSelectPrtCancel.Name = "btnUSBSelectPrtCancel"
        Me.btnUSBSelectPrtCancel.Size = New System.Drawing.Size(67, 23)
        Me.btnUSBSelectPrtCancel.TabIndex = 5
        Me.btnUSBSelectPrtCancel.Text = "Cancel"
        Me.btnUSBSelectPrtCancel.UseVisualStyleBackColor = True
        '
        'frmUSBSelectPrt
        '
        Me.AcceptButton = Me.btnUSBSelectPrtOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(384, 262)
        Me.Controls.Add(Me.btnUSBSelectPrtCancel)
        Me.Controls.Add(Me.dgvUSBPrinters)
        Me.Controls.Add(Me.lblUSBPrinterTitle)
        Me.Controls.Add(Me.btnUSBSelectPrtOK)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUSBSelectPrt"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.dgvUSBPrinters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USBPrintersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSTPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnUSBSelectPrtOK As System.Windows.Forms.Button
    Friend WithEvents lblUSBPrinterTitle As System.Windows.Forms.Label
    Friend WithEvents dgvUSBPrinters As System.Windows.Forms.DataGridView
    Friend WithEvents DsSTPrinter As pwSeriesConfigurationUtility.dsSTPrinter
    Friend WithEvents USBPrintersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnUSBSelectPrtCancel As System.Windows.Forms.Button
    Friend WithEvents PrinterNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrtUSBHandleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
