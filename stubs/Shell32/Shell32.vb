' Stand-in for the Windows Shell's COM interop (Shell32), which does not exist off Windows.
' It has only the members the program calls: Shell.Application's NameSpace, a folder's ParseName
' and GetDetailsOf, which gives a font file's title from the font itself.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Shell32

    <ProgId("Shell.Application")> _
    Public Class Shell

        Public Function [NameSpace](ByVal vDir As Object) As Folder
            Return New Folder(CStr(vDir))
        End Function

    End Class

    Public Class Folder

        ' Windows lists a file's title in this detail column.
        Public Const TitleColumn As Integer = 21

        Private ReadOnly strPath As String

        Public Sub New(ByVal strPath As String)
            Me.strPath = strPath
        End Sub

        Public Function ParseName(ByVal bName As String) As FolderItem
            Dim strFile As String = Path.Combine(strPath, bName)
            Return If(File.Exists(strFile), New FolderItem(strFile), Nothing)
        End Function

        ''' <summary>
        ''' The title column of a font file gives "Title: " and its family name; other columns
        ''' and other files give "".
        ''' </summary>
        Public Function GetDetailsOf(ByVal vItem As Object, ByVal iColumn As Integer) As String
            Dim item As FolderItem = TryCast(vItem, FolderItem)
            If item Is Nothing OrElse iColumn <> TitleColumn Then Return ""
            Try
                Using fonts As New System.Drawing.Text.PrivateFontCollection
                    fonts.AddFontFile(item.Path)
                    Return "Title: " & fonts.Families(0).Name
                End Using
            Catch ex As Exception
                Return ""
            End Try
        End Function

    End Class

    Public Class FolderItem

        Public ReadOnly Property Path As String

        Public Sub New(ByVal strPath As String)
            Me.Path = strPath
        End Sub

    End Class

End Namespace
