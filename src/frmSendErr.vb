' Builds an error report from the OS name, the OS version and the text in txtErr, then mails it
' through a fixed SMTP host to a fixed mailbox. Failures while sending are shown in a message box
' and are not raised to the caller.
Imports System.Net.Mail
Public Class frmSendErr

    ''' <summary>
    ''' Always returns Nothing, and btnSendErr_Click ignores the result.
    ''' </summary>
    Function inviaEmail()

        Try
            Dim corpoEmail As String = "Sistema Operativo: " & My.Computer.Info.OSFullName & vbCrLf
            corpoEmail = corpoEmail & My.Computer.Info.OSVersion
            corpoEmail = corpoEmail & vbCrLf & vbCrLf & txtErr.Text

            Dim smtp As New SmtpClient
            Dim msg As New MailMessage

            smtp.Credentials = New Net.NetworkCredential("errorsender", "SMTP_PASSWORD_PLACEHOLDER")
            smtp.Host = "smtp.reports.example"
            smtp.DeliveryMethod = SmtpDeliveryMethod.Network
            msg = New MailMessage
            msg.From = New MailAddress("errorsender@reports.example")
            msg.To.Add("errorsender@reports.example")
            msg.Subject = "Error Reporting - getFolder"
            msg.Body = corpoEmail
            ' Send blocks the UI thread until the server replies or the attempt fails.
            smtp.Send(msg)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Return Nothing
    End Function

    Private Sub frmSendErr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCloseErr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseErr.Click
        Me.Close()
    End Sub

    Private Sub btnSendErr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendErr.Click
        inviaEmail()
        ' Runs even when sending failed, because inviaEmail handles its own exceptions.
        Me.Close()
    End Sub
End Class
