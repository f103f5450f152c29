Imports Rebex.Net
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
