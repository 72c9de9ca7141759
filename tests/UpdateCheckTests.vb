Public Class UpdateCheckTests

    ''' <summary>
    ''' Answers one proxied GET with the given version, as the update server would, and returns the
    ''' address asked for.
    ''' </summary>
    Private Shared Function ServeVersion(ByVal version As String) As Func(Of String)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim asked As String = Nothing
        Dim serve As New Thread(
            Sub()
                Using client = listener.AcceptTcpClient(), stream = client.GetStream(), reader As New StreamReader(stream)
                    asked = reader.ReadLine().Split(" "c)(1)
                    Do While reader.ReadLine() <> ""
                    Loop
                    Dim answer = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & version.Length & vbCrLf & vbCrLf & version)
                    stream.Write(answer, 0, answer.Length)
                End Using
                listener.Stop()
            End Sub)
        serve.Start()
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
                Assert.Equal("http://updates.example/gw2calcupdatefolder/version.txt", asked())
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
                Assert.Equal({"GW2Calc version 9.9.9 is available! Redirecting.."}, Ui.LastShown)
                asked()
            End Sub)
    End Sub

End Class
