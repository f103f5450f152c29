''' <summary>
''' The operating system this program runs on, as the error log records it.
''' </summary>
Public NotInheritable Class OSVersionInfo

    Public Enum SoftwareArchitecture
        Bit32
        Bit64
    End Enum

    Public Shared ReadOnly Property Name As String
        Get
            ' Gives the name of the platform enum value, not a product name of the system. Edition
            ' gives the fuller text that includes the version.
            Return Environment.OSVersion.Platform.ToString
        End Get
    End Property

    Public Shared ReadOnly Property Edition As String
        Get
            Return Environment.OSVersion.VersionString
        End Get
    End Property

    Public Shared ReadOnly Property OSBits As SoftwareArchitecture
        Get
            ' Asks about the operating system, not this process, so a 32-bit build running on
            ' 64-bit Windows still reports Bit64.
            Return If(Environment.Is64BitOperatingSystem, SoftwareArchitecture.Bit64, SoftwareArchitecture.Bit32)
        End Get
    End Property

    Public Shared ReadOnly Property VersionString As String
        Get
            Return Environment.OSVersion.Version.ToString
        End Get
    End Property

    Public Shared ReadOnly Property ServicePack As String
        Get
            Return Environment.OSVersion.ServicePack
        End Get
    End Property

End Class
