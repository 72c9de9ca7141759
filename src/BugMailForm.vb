' Sends a bug report by SMTP with the chosen area, reply address, report text and program version,
' and refuses blank reports with a message. Loading the form calls the main form's OpenFormFunc
' and sets the window title.
Imports System.Net
Imports System.Net.Mail
Imports System.Net.Sockets

Public Class BugMailForm

    Private Sub SendReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendReport.Click
        If BugBox.Text <> "" Then
            ' Disabled so a second click cannot send a duplicate while Send blocks; it is enabled
            ' again after both success and failure.
            SendReport.Enabled = False
            Try
                ' The login, like the host and port, is read from App.config's mailSettings.
                Using SmtpMail As New SmtpClient, MailMsg As New MailMessage
                    SmtpMail.EnableSsl = True
                    MailMsg.From = New MailAddress("report-sender@mail.example")
                    MailMsg.To.Add("report-inbox@mail.example")
                    MailMsg.Subject = "Bugreport"
                    MailMsg.Body = "Area: " & ChooseArea.Text & vbCrLf & "Reply: " & ReplyEmail.Text & vbCrLf & vbCrLf & "__________" & vbCrLf & BugBox.Text & vbCrLf & "__________" & vbCrLf & vbCrLf & "User Version: " & Application.ProductVersion
                    SmtpMail.Send(MailMsg)
                End Using
                MsgBox("Report sent")
            Catch ex As System.Exception
                MsgBox(ex.ToString)
            End Try
            SendReport.Enabled = True
        End If
        ' BugBox is not changed by sending, so only a blank report reaches this message.
        If BugBox.Text = "" Then
            MsgBox("Message cannot be blank")
        End If
    End Sub

    Private Sub BugMailForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MainFRM.OpenFormFunc()
        Me.Text = My.Application.Info.Title & " v" & Application.ProductVersion & " - Bugreport"
    End Sub

    Private Sub ReplyEmail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ReplyEmail.Click
        ' Only the color changes here; whatever text the box holds is sent unchanged in the report
        ' body.
        ReplyEmail.ForeColor = Color.Black
    End Sub
End Class
