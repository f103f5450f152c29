''' <summary>
''' A time zone as the printer's date and time settings name it.
''' </summary>
Public Class clsTimeZoneInfo

    Public ReadOnly Property Id As String

    Public Sub New(ByVal strId As String)
        Id = strId
    End Sub

End Class
