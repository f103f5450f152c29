''' <summary>
''' The printer data set: the media IDs read from the printer's media files, the wireless
''' networks a scan finds, and the USB printers found on this computer.
''' </summary>
<System.ComponentModel.DesignerCategory("code")> _
Public Class dsSTPrinter
    Inherits DataSet

    Public ReadOnly Property MediaTable As DataTable
    Public ReadOnly Property WirelessCells As DataTable
    Public ReadOnly Property USBPrinters As DataTable

    Public Sub New()
        DataSetName = "dsSTPrinter"
        MediaTable = AddTable("MediaTable", "MediaID", "RibbonID")
        WirelessCells = AddTable("WirelessCells", "SSID", "SignalStrength", "SecurityType")
        USBPrinters = AddTable("USBPrinters", "PrinterName", "PrtUSBHandle")
    End Sub

    ''' <summary>
    ''' Adds a table of text columns; a new row holds "" in each column until a value is set.
    ''' </summary>
    Private Function AddTable(ByVal strTableName As String, ByVal ParamArray strColumnNames() As String) As DataTable
        Dim tbl As DataTable = Tables.Add(strTableName)
        For Each strColumnName As String In strColumnNames
            tbl.Columns.Add(strColumnName, GetType(String)).DefaultValue = ""
        Next
        Return tbl
    End Function

End Class
