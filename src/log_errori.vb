''' <summary>
''' Shows error text in RichTextBox1 and mails it, together with chiaveapi, versionedanea and
''' percorsodanea, over SMTP with STARTTLS. Any failure while building or sending the message is
''' reported in a message box rather than raised. Closing the form disposes it.
''' </summary>
Public Class log_errori

    Private Sub UscitaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UscitaToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub log_errori_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose(True)
    End Sub

    Private Sub log_errori_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub InviaLogPerAnalisiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InviaLogPerAnalisiToolStripMenuItem.Click

        Try


            ' Reading CurrentDeployment throws when the application is not network-deployed, so in
            ' that case the send ends in the Catch below.
            Using mail As New System.Net.Mail.MailMessage("sender@mail.example", "assistenza@helpdesk.example", "Errore DaneaToBman Versione " & Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString, "Errori: " & RichTextBox1.Text & vbNewLine & vbNewLine & "Dati Aggiuntivi: " & vbNewLine & "Chaive API: " & chiaveapi & vbNewLine & "Versione Danea: " & vbNewLine & versionedanea & vbNewLine & "Danea: " & vbNewLine & percorsodanea)
                mail.Bcc.Add("developer@mail.example")
                mail.Bcc.Add("info@vendor.example")

                Using SmtpMail As New System.Net.Mail.SmtpClient("smtp.mail.example", 25)
                    ' The login password comes from the PasswordSmtp user setting, and the port is
                    ' set again to the same value the constructor received.
                    SmtpMail.Credentials = New System.Net.NetworkCredential("sender@mail.example", My.Settings.PasswordSmtp)
                    SmtpMail.Port = 25
                    ' STARTTLS before the credentials and the log go out.
                    SmtpMail.EnableSsl = True
                    SmtpMail.Send(mail)
                End Using
            End Using

        Catch ex As Exception

            ' ex.Message is shown so that support can see the cause.
            MsgBox("Errore durante l'invio dei Log. Contattare il supporto tecnico e mostrare il seguente codice d'errore: " & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, software_house)

        End Try
    End Sub
End Class
