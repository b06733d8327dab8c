Imports System
Imports System.IO
Imports System.Net.Mail
Imports System.Net.Mail.Attachment
Imports System.Net.Mime.MediaTypeNames

Namespace CALDATOR
Public Class ClassEmail

    ''' <summary>
    ''' Sends a separate HTML message to each recipient in email_empf through emailsmtp on port 25
    ''' with the given credentials, and returns True only if every send succeeds. An exception for
    ''' any recipient ends the loop, is logged and returns False, but messages already sent to
    ''' earlier recipients are not recalled.
    ''' </summary>
    Public Function Send_Log_Mail(ByVal vBody As String, ByVal vBetreff As String, ByVal emailfrom As String, ByVal emailsmtp As String, ByVal emailuser As String, ByVal emailpw As String, ByVal email_empf As String, Optional ByVal test As Boolean = False, Optional ByVal Log As Boolean = False)
        Try
            Dim Empfänger() As String
            ' Recipients are separated by semicolons. An empty entry, such as one after a trailing
            ' semicolon, makes the MailMessage constructor throw when that recipient is reached.
            If email_empf.Contains(";") Then
                Empfänger = email_empf.Split(";")
            Else
                ReDim Preserve Empfänger(0)
                Empfänger(0) = email_empf
            End If

            For Each empf In Empfänger
                'Create the msg object to be sent
                Dim mymail As New MailMessage(emailfrom, empf, vBetreff & " - Domain: " & System.Environment.UserDomainName, "<font face=""Arial"">" & vBody & "<br>" & ">> Version: " & My.Application.Info.Version.ToString & "<br>" & ">> Maschine: " & System.Environment.MachineName & "<br><br>" & ">> Domain-Name: " & System.Environment.UserDomainName & "<br><br>" & ">> Gesendet am: " & My.Computer.Clock.LocalTime.ToShortDateString & " " & My.Computer.Clock.LocalTime.ToLongTimeString & "</font>")

                Dim smtp As SmtpClient
                Dim cred As System.Net.NetworkCredential

                ' The current log file is attached only when test is False and Log is True. A
                ' doubled backslash in its path is collapsed first, and if the file does not exist
                ' the mail is sent without an attachment.
                If test = False Then
                    If Log = True Then
                        Dim Logdat = ClassLogger.logDateiname
                        If Logdat.Contains("\\") Then Logdat = Logdat.Replace("\\", "\")
                        If IO.File.Exists(Logdat) Then
                            Dim logfile As New Attachment(Logdat)
                            mymail.Attachments.Add(logfile)
                        End If
                    End If
                End If

                With mymail
                    .IsBodyHtml = True
                    .Priority = MailPriority.High
                End With

                'The email relay address
                smtp = New SmtpClient(emailsmtp)
                cred = New System.Net.NetworkCredential(emailuser, emailpw)
                smtp.UseDefaultCredentials = False
                smtp.Credentials = cred

                smtp.Port = 25
                'Other ports could also work keep in mind
                'This method will send the email to the address specified on the SmtpClient
                Try
                    smtp.Send(mymail)
                Finally
                    ' Releases the attached log file, so the logger can write to it again (Mono's Dispose of the
                    ' message leaves its attachments open).
                    mymail.Attachments.Dispose()
                    mymail.Dispose()
                End Try

                ' Both confirmations sit inside the recipient loop, so three addresses give three
                ' dialogs.
                If test Then MsgBox("Die Test-Email wurde erfolgreich versendet!", MsgBoxStyle.Information, "Erfolgsmeldung:")

                If Log Then MsgBox("Die Support-Email wurde erfolgreich versendet!", MsgBoxStyle.Information, "Erfolgsmeldung:")


            Next

            Return True
        Catch ex As Exception
            ClassLogger.Add("### Fehler im Mailversand: " & ex.Message, True)
            Return False
        End Try
    End Function

End Class
End Namespace
