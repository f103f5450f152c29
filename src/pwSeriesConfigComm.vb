''' <summary>
''' What every command sent to the printer shares.
''' </summary>
Public Module pwSeriesConfigComm

    ''' <summary>
    ''' The Universal Exit Language sequence that opens and closes each PJL job.
    ''' </summary>
    Public Const strUEL As String = ChrW(27) & "%-12345X"

End Module
