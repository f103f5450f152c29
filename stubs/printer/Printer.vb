' Stand-in for the label printer (a device), for the program's TCP/IP port 9100 and, through the
' USB stand-in, its USB path. It listens on 127.0.0.1 and keeps a table of PJL variables, read
' from table.txt: "@PJL INFO <CATEGORY>" is answered with "@PJL INFO <CATEGORY>", CR LF and the
' category's NAME=value; pairs, "@PJL SET NAME=value" changes the table (VARIABLES first),
' "@PJL INITIALIZE" returns it to the file's factory values, FSDOWNLOAD and FSDELETE add and
' remove downloaded fonts, and every other job
' (labels, reports, printed files, feed, reboot, calibrate) is written to the jobs folder.
' Usage: printer [port] [jobs folder] [table file]; defaults 9100, ./jobs, table.txt beside it.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

Module Printer

    ReadOnly UEL As String = ChrW(27) & "%-12345X"
    ReadOnly Table As New List(Of KeyValuePair(Of String, List(Of String)))
    Dim strJobs As String
    Dim strTableFile As String
    Dim intJob As Integer

    Sub Main(ByVal args() As String)
        Dim intPort As Integer = If(args.Length > 0, CInt(args(0)), 9100)
        strJobs = If(args.Length > 1, args(1), "jobs")
        strTableFile = If(args.Length > 2, args(2), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "table.txt"))
        LoadTable(strTableFile)
        Directory.CreateDirectory(strJobs)

        Dim listener As New TcpListener(IPAddress.Loopback, intPort)
        listener.Start()
        Console.WriteLine("printer: listening on 127.0.0.1:" & intPort)
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client)
                Catch ex As IOException
                    ' The program closed or timed out the connection; nothing to answer.
                End Try
            End Using
        Loop
    End Sub

    Sub LoadTable(ByVal strFile As String)
        For Each strLine As String In File.ReadAllLines(strFile)
            If strLine.StartsWith("#") OrElse strLine.Trim = "" Then Continue For
            If strLine.StartsWith("[") Then
                Table.Add(New KeyValuePair(Of String, List(Of String))(strLine.Trim("["c, "]"c), New List(Of String)))
            Else
                Table(Table.Count - 1).Value.Add(strLine)
            End If
        Next
    End Sub

    Function Category(ByVal strName As String) As List(Of String)
        Return Table.FirstOrDefault(Function(c) c.Key = strName).Value
    End Function

    ''' <summary>
    ''' Reads jobs until the program closes the connection. A job framed by the UEL is handled as
    ''' soon as its closing UEL arrives, so a query is answered while the program waits.
    ''' </summary>
    Sub Serve(ByVal client As TcpClient)
        client.ReceiveTimeout = 10000
        Dim stream As NetworkStream = client.GetStream()
        Dim buffer(65535) As Byte
        Dim strData As String = ""
        Do
            Dim intRead As Integer = stream.Read(buffer, 0, buffer.Length)
            If intRead = 0 Then Exit Do
            strData &= Encoding.ASCII.GetString(buffer, 0, intRead)
            Do
                Dim intStart As Integer = strData.IndexOf(UEL)
                Dim intEnd As Integer = If(intStart < 0, -1, strData.IndexOf(UEL, intStart + UEL.Length))
                If intEnd < 0 Then Exit Do
                Dim strReply As String = HandleJob(strData.Substring(0, intEnd + UEL.Length))
                strData = strData.Substring(intEnd + UEL.Length)
                If strReply <> "" Then
                    Dim bReply As Byte() = Encoding.ASCII.GetBytes(strReply)
                    stream.Write(bReply, 0, bReply.Length)
                End If
            Loop
        Loop
        If strData.Replace(UEL, "").Trim <> "" Then HandleJob(strData)
    End Sub

    ''' <summary>
    ''' Answers the job's INFO queries and applies its SET lines; a job with anything else is
    ''' recorded. Returns the replies.
    ''' </summary>
    Function HandleJob(ByVal strJob As String) As String
        Dim sbReply As New StringBuilder
        Dim blOther As Boolean = False

        ' A font download or delete names the font as "0:<name>=<typeface id>.ttf"; a download's
        ' font bytes follow its line. The font joins, or leaves, the font files and resident fonts.
        Dim mtFont As Match = Regex.Match(strJob, "@PJL FS(DOWNLOAD|DELETE) [^\r\n]*NAME=""0:([^=""]+)=([^.""]+)\.ttf""")
        If mtFont.Success Then
            Dim strName As String = mtFont.Groups(2).Value
            Dim strId As String = mtFont.Groups(3).Value
            Category("FONTFILES").RemoveAll(Function(v) v.EndsWith("=" & strId & ".ttf"))
            Category("RESIDENTFONTS").RemoveAll(Function(v) v.StartsWith(strId & ","))
            If mtFont.Groups(1).Value = "DOWNLOAD" Then
                Category("FONTFILES").Add(strName & "=" & strId & ".ttf")
                Category("RESIDENTFONTS").Add(strId & "," & strName)
            End If
            Return ""
        End If
        For Each strLine As String In strJob.Replace(UEL, vbLf).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim strCommand As String = strLine.Trim
            If strCommand.StartsWith("@PJL INFO ") Then
                Dim strName As String = strCommand.Substring(10).Trim.ToUpper
                Dim lstValues As List(Of String) = Category(strName)
                sbReply.Append("@PJL INFO " & strName & vbCrLf)
                ' The font lists answer one font a line.
                If lstValues IsNot Nothing Then sbReply.Append(String.Join(If(strName.Contains("FONT"), vbCrLf, ""), lstValues.Select(Function(v) v & ";")))
            ElseIf strCommand = "@PJL INITIALIZE" Then
                ' Back to the factory values: the table as the file holds it.
                Table.Clear()
                LoadTable(strTableFile)
            ElseIf strCommand.StartsWith("@PJL SET ") AndAlso strCommand.Contains("=") Then
                SetValue(strCommand.Substring(9, strCommand.IndexOf("=") - 9).Trim.ToUpper, strCommand.Substring(strCommand.IndexOf("=") + 1).Trim)
            ElseIf Not (strCommand = "@PJL" OrElse strCommand.StartsWith("@PJL JOB") OrElse strCommand.StartsWith("@PJL EOJ")) Then
                blOther = True
            End If
        Next
        If blOther Then
            intJob += 1
            File.WriteAllText(Path.Combine(strJobs, String.Format("job{0:D4}.prn", intJob)), strJob)
        End If
        Return sbReply.ToString
    End Function

    Sub SetValue(ByVal strName As String, ByVal strValue As String)
        ' The settings come first: MODELINFO names the same hardware (REWINDER, say) as 0 or 1.
        For Each c As KeyValuePair(Of String, List(Of String)) In Table.OrderBy(Function(t) t.Key <> "VARIABLES")
            Dim i As Integer = c.Value.FindIndex(Function(v) v.StartsWith(strName & "="))
            If i >= 0 Then
                c.Value(i) = strName & "=" & strValue
                Return
            End If
        Next
        Category("VARIABLES").Add(strName & "=" & strValue)
    End Sub

End Module
