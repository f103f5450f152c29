' Stand-in for the mail client behind SendEmailTo.MAPI. Instead of opening a mail window it
' writes each message, with a copy of its attachments, to a folder of its own in the outbox
' folder: PW_OUTBOX when that is set, else "outbox" beside the program.
Imports System.IO

Namespace SendEmailTo

    Public Class MAPI

        Private ReadOnly lstAttachments As New List(Of String)
        Private ReadOnly lstRecipientsTo As New List(Of String)

        Public Sub AddAttachment(ByVal strAttachmentFileName As String)
            lstAttachments.Add(strAttachmentFileName)
        End Sub

        Public Sub AddRecipientTo(ByVal strEmailAddress As String)
            lstRecipientsTo.Add(strEmailAddress)
        End Sub

        ''' <summary>
        ''' Writes message.txt (To, Subject and body) and the attachments; returns the folder.
        ''' </summary>
        Public Function SendMailPopup(ByVal strSubject As String, ByVal strBody As String) As String
            Dim strOutbox As String = If(Environment.GetEnvironmentVariable("PW_OUTBOX"), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "outbox"))
            Dim strMessage As String = Path.Combine(strOutbox, DateTime.Now.ToString("yyyyMMddHHmmssfff"))
            Directory.CreateDirectory(strMessage)
            File.WriteAllText(Path.Combine(strMessage, "message.txt"), "To: " & String.Join("; ", lstRecipientsTo) & vbCrLf & "Subject: " & strSubject & vbCrLf & vbCrLf & strBody & vbCrLf)
            For Each strFile As String In lstAttachments
                File.Copy(strFile, Path.Combine(strMessage, Path.GetFileName(strFile.Replace("\"c, "/"c))))
            Next
            Return strMessage
        End Function

    End Class

End Namespace
