Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.IO.Ports
Imports System.Security.Cryptography


Partial Public Class frmConfigUtil
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


End Class
