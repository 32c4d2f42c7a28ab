''' <summary>
''' Runs a mail chain of stunnel in front of aiosmtpd writing to a Maildir, exports articles with
''' one rejection and sends the log from the error window. It then checks the stored message. Both
''' processes are started first, and the test waits until the Maildir exists and port 25 accepts
''' connections. Finally kills both processes whatever the outcome.
''' </summary>
Public Class InvioLogTests

    <Fact>
    Public Sub Invia_log_per_analisi_spedisce_il_log_al_server_di_posta()
        ' The mail server on 127.0.0.1:25, named smtp.mail.example in /etc/hosts, as the start command
        ' runs it: stunnel, which takes the mail only after STARTTLS, before aiosmtpd.
        Dim cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "posta-" & Guid.NewGuid().ToString("N"))
        ' aiosmtpd listens on 2525 and stores each message in a Maildir under a fresh folder;
        ' stunnel takes its settings from stubs/posta.
        Dim posta As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:2525 -c aiosmtpd.handlers.Mailbox " & cartella) With {.UseShellExecute = False})
        Dim tls As Process = Process.Start(New ProcessStartInfo("stunnel", IO.Path.Combine(Radice(), "stubs/posta/stunnel.conf")) With {.UseShellExecute = False, .RedirectStandardError = True})
        Try
            Dim attesa As Stopwatch = Stopwatch.StartNew()
            ' Both conditions must hold; the loop polls every 100 ms and gives up after 20
            ' seconds, about 200 tries.
            Do Until IO.Directory.Exists(IO.Path.Combine(cartella, "new")) AndAlso Ascolta()
                If attesa.Elapsed.TotalSeconds > 20 Then Throw New TimeoutException("aiosmtpd")
                Threading.Thread.Sleep(100)
            Loop

            Dim principale As Form1 = Avvia()
            SuUI(Sub() Solleva(principale, "Activated"))
            ' Export the articles (answering Yes), then in "Errori riscontrati" choose "Invia log per analisi".
            Dim testi As List(Of String) = Rispondendo(Sub()
                                                           principale.chkarticoli.Checked = True
                                                           principale.Button1.PerformClick()
                                                       End Sub,
                                                       DialogResult.Yes, Nothing,
                                                       New Action(Of Form)(Sub(f)
                                                                               CType(f, log_errori).InviaLogPerAnalisiToolStripMenuItem.PerformClick()
                                                                               f.Close()
                                                                           End Sub))
            Dim riga As String = "Articolo '' (IDArticolo 4): rifiutato da Bman (risposta 0)"
            Assert.Equal({"Importazione eseguita!", riga & vbNewLine}, testi.Skip(1))

            ' Single() fails unless exactly one message arrived in the Maildir.
            Dim mail As String = IO.File.ReadAllText(IO.Directory.GetFiles(IO.Path.Combine(cartella, "new")).Single())
            ' The subject carries the entry assembly's version and ends with a bare LF.
            Assert.Contains("Subject: Errore DaneaToBman Versione " & Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString() & vbLf, mail)
            ' The Maildir keeps each line with LF alone; X-RcptTo lists the Bcc addresses as well.
            For Each parte As String In {riga, "Chaive API: chiave-attiva", "Versione Danea: " & vbLf & "N", "Danea: " & vbLf & Archivio,
                                         "X-RcptTo: assistenza@helpdesk.example, developer@mail.example, info@vendor.example"}
                ' Each part must appear verbatim, including the rejected line, the key, version N
                ' and the archive path, each label followed by a line break.
                Assert.Contains(parte, mail)
            Next
        Finally
            posta.Kill()
            tls.Kill()
        End Try
    End Sub

    Private Shared Function Ascolta() As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("127.0.0.1", 25)
                Return True
            End Using
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function
End Class
