''' <summary>
''' Tests the main window's update check against a local server that acts as both the proxy and the
''' update site. ServeVersion makes a certificate, points the default web proxy at a listener on a
''' free port, and serves one request on its own thread. That thread answers CONNECT, completes TLS
''' in the tunnel and returns the given version as the body. The function ServeVersion returns waits
''' for that thread and gives the host and path the request asked for, and the tests compare the
''' message box texts with the version served.
''' </summary>
Public Class UpdateCheckTests

    ''' <summary>Reads one request's line and headers; returns its target.</summary>
    Private Shared Function ReadTarget(ByVal reader As TextReader) As String
        ' The target is the second space-separated token of the request line: host:port for
        ' CONNECT, the path for the GET inside the tunnel.
        Dim target = reader.ReadLine().Split(" "c)(1)
        ' Skips the headers up to the blank line; at the end of the stream ReadLine gives Nothing,
        ' which VB compares equal to "", so the loop ends there too.
        Do While reader.ReadLine() <> ""
        Loop
        Return target
    End Function

    ''' <summary>
    ''' Answers one proxied HTTPS GET (CONNECT, then TLS with a certificate made here) with the given
    ''' version, as the update server would, and returns the host and path asked for.
    ''' </summary>
    Private Shared Function ServeVersion(ByVal version As String) As Func(Of String)
        ' The first command makes a one-day self-signed certificate for the update host; the
        ' second packs key and certificate into update.pfx with an empty password and SHA1/3DES
        ' algorithms.
        For Each openssl In {"req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=updates.example -keyout update.key -out update.pem",
                             "pkcs12 -export -inkey update.key -in update.pem -out update.pfx -passout pass: -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1"}
            Process.Start(New ProcessStartInfo("openssl", openssl) With {.UseShellExecute = False, .RedirectStandardError = True}).WaitForExit()
        Next
        Dim certificate As New Security.Cryptography.X509Certificates.X509Certificate2("update.pfx", "")
        ' Only a certificate whose hash matches the one made here passes the client's check.
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(sender, presented, chain, errors) presented.GetCertHashString() = certificate.GetCertHashString()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint below.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim asked As String = Nothing
        Dim serve As New Thread(
            Sub()
                Using client = listener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream)
                    asked = ReadTarget(reader)
                    ' Answering the CONNECT with 200 tells the client the tunnel is open, so the
                    ' next bytes it sends are the TLS handshake.
                    Dim established = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 Connection established" & vbCrLf & vbCrLf)
                    stream.Write(established, 0, established.Length)
                    Using tls As New Net.Security.SslStream(stream)
                        tls.AuthenticateAsServer(certificate)
                        ' Appending the inner target gives host:port followed by the path, the
                        ' string that the first test compares.
                        asked &= ReadTarget(New StreamReader(tls))
                        ' Content-Length is the version's character count, which matches its byte
                        ' count because the text is ASCII.
                        Dim answer = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & version.Length & vbCrLf & vbCrLf & version)
                        tls.Write(answer, 0, answer.Length)
                    End Using
                End Using
                ' Stopping after the one connection means the listener serves a single request.
                listener.Stop()
            End Sub)
        serve.Start()
        ' WebRequest uses this proxy by default, and an HTTPS request through a proxy opens with
        ' CONNECT, which is why the listener reads a CONNECT first.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
        Return Function()
                   serve.Join()
                   Return asked
               End Function
    End Function

    <Fact>
    Public Sub SameVersionIsTheLatest()
        Ui.Run(
            Sub()
                Dim asked = ServeVersion("1.0.0")
                Forms.MainFRM.Show()
                Assert.Equal({"You have the latest version!"}, Ui.Click(Forms.MainFRM.CheckForUpdatesToolStripMenuItem))
                Assert.Equal("updates.example:443/gw2calcupdatefolder/version.txt", asked())
                Assert.True(Forms.MainFRM.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub UnreachableServerIsSaid()
        Ui.Run(
            Sub()
                ' Binding a free port and then stopping the listener leaves a port that nothing
                ' listens on, so connecting to the proxy is refused.
                Dim closed As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
                closed.Start()
                Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", CType(closed.LocalEndpoint, Net.IPEndPoint).Port)
                closed.Stop()
                Forms.MainFRM.Show()
                Assert.StartsWith("Could not check for updates: ", Ui.Click(Forms.MainFRM.CheckForUpdatesToolStripMenuItem).Single())
                Assert.True(Forms.MainFRM.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub OtherVersionSaysSoAndOpensTheUpdate()
        Ui.Run(
            Sub()
                Dim asked = ServeVersion("9.9.9")
                Forms.MainFRM.Show()
                ' Debian's Mono finds no opener for an address (its shell execute never runs
                ' xdg-open), so opening update.exe throws here before the program exits.
                Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Ui.Click(Forms.MainFRM.CheckForUpdatesToolStripMenuItem))
                ' Click threw before returning its list, so the message shown is read from
                ' LastShown.
                Assert.Equal({"GW2Calc version 9.9.9 is available! Redirecting.."}, Ui.LastShown)
                ' Waits for the serving thread, so it has ended before the test does.
                asked()
            End Sub)
    End Sub

End Class
