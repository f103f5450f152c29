''' <summary>
''' What every command sent to the printer shares.
''' </summary>
Public Module pwSeriesConfigComm

    ''' <summary>
    ''' The Universal Exit Language sequence that opens and closes each PJL job.
    ''' </summary>
    Public Const strUEL As String = ChrW(27) & "%-12345X"

    ''' <summary>
    ''' The job that asks the printer for one category of its values; it answers
    ''' "@PJL INFO &lt;CATEGORY&gt;", CR LF and the category's NAME=value; pairs.
    ''' </summary>
    Public Function PJLInfoQuery(ByVal strCategory As String) As String
        Return strUEL & "@PJL JOB " & vbCrLf & "@PJL INFO " & strCategory & vbCrLf & strUEL
    End Function

    ''' <summary>
    ''' Reads the printer's answer on tcpPrinter's connection. An answer may arrive in several TCP
    ''' segments, so after the first Read, which waits up to the ReceiveTimeout, each further Read
    ''' takes what follows within 100 ms.
    ''' </summary>
    Public Function ReadPrinterReply(ByVal tcpPrinter As System.Net.Sockets.TcpClient) As String
        Dim bytesToReceive(tcpPrinter.ReceiveBufferSize - 1) As Byte
        Dim sbReceived As New System.Text.StringBuilder
        Dim intBytesRead As Integer
        Do
            intBytesRead = tcpPrinter.GetStream().Read(bytesToReceive, 0, bytesToReceive.Length)
            sbReceived.Append(System.Text.Encoding.ASCII.GetString(bytesToReceive, 0, intBytesRead))
        Loop While intBytesRead > 0 AndAlso tcpPrinter.Client.Poll(100000, System.Net.Sockets.SelectMode.SelectRead)
        Return sbReceived.ToString()
    End Function

End Module
