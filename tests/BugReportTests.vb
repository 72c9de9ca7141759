''' <summary>
''' Sends a bug report through the report form to a local mail server started for the test, and
''' checks what that server received; a second test checks that an empty message is refused.
''' StartMailServer makes a one-day self-signed certificate, starts the server process on port 2526
''' and waits until the port answers. The server then writes one output line for the login and one
''' naming the file it stored the mail in, which the test reads in that order.
''' </summary>
Public Class BugReportTests

    ''' <summary>
    ''' Starts the mail stand-in (stubs/mail.js) on the port of this test's App.config, with a
    ''' certificate of its own for STARTTLS.
    ''' </summary>
    Private Shared Function StartMailServer() As Process
        ' The stubs folder is four levels up from the test's startup folder.
        Dim stubs As String = Path.GetFullPath(Path.Combine(Application.StartupPath, "..", "..", "..", "..", "stubs"))
        Process.Start(New ProcessStartInfo("openssl", "req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=localhost -addext subjectAltName=DNS:localhost -keyout key.pem -out cert.pem") With {.UseShellExecute = False, .RedirectStandardError = True}).WaitForExit()
        Dim server = Process.Start(New ProcessStartInfo("node", Path.Combine(stubs, "mail.js") & " 2526 key.pem cert.pem mail") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Polls up to 100 times, 100 ms apart, so for about ten seconds, until a connection is
        ' accepted; if none is, the loop ends quietly and the send fails later.
        For attempt = 1 To 100
            Try
                Using New Net.Sockets.TcpClient("127.0.0.1", 2526)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Thread.Sleep(100)
            End Try
        Next
        ' Returning True for every certificate lets the self-signed one made above pass the
        ' client's TLS check after STARTTLS.
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(sender, certificate, chain, errors) True
        Return server
    End Function

    <Fact>
    Public Sub ReportIsMailedWithAreaReplyMessageAndVersion()
        Ui.Run(
            Sub()
                Using server = StartMailServer()
                    Try
                        Forms.MainFRM.Show()
                        Forms.MainFRM.ReportABugToolStripMenuItem.PerformClick()
                        Dim form = Forms.BugMailForm
                        form.ChooseArea.Text = "Globcraft"
                        form.ReplyEmail.Text = "me@mail.example"
                        form.BugBox.Text = "Even is wrong"
                        Assert.Equal({"Report sent"}, Ui.Click(form.SendReport))
                        Assert.Equal("login: tester@mail.example", server.StandardOutput.ReadLine())
                        ' The second output line is "mail: " followed by the path of the stored
                        ' message; the prefix is cut off so that file can be read.
                        Dim mail As String = File.ReadAllText(server.StandardOutput.ReadLine().Substring("mail: ".Length))
                        Assert.Contains("Area: Globcraft", mail)
                        Assert.Contains("Reply: me@mail.example", mail)
                        Assert.Contains("Even is wrong", mail)
                        ' The version in the mail is the same 1.0.0 that the main window title
                        ' shows in StartTests.
                        Assert.Contains("User Version: 1.0.0", mail)
                    Finally
                        ' Killed in Finally so the server process ends even when an assertion
                        ' fails.
                        server.Kill()
                    End Try
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub BlankMessageIsNotSent()
        Ui.Run(
            Sub()
                Forms.MainFRM.Show()
                Forms.MainFRM.ReportABugToolStripMenuItem.PerformClick()
                Assert.Equal({"Message cannot be blank"}, Ui.Click(Forms.BugMailForm.SendReport))
            End Sub)
    End Sub

End Class
