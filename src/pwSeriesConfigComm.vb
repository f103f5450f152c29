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

End Module
