''' <summary>
''' Drives the program's TCP server on port 5688. Each test writes its own settings file, opens
''' Form1's default instance, connects a client, and checks the replies and log boxes. Replies start
''' with "okserverconnected," followed by the output and input port values. The tests run one at a
''' time because they share the port, the working folder and the process-wide port table.
''' </summary>
Public Class ServerTests
    <Fact>
    Sub ProgramStartsWithTheServerActiveFromTheSettings()
        ' The first flag set to True makes the program start its server by itself, with no menu
        ' click.
        Settings(True, False, False, True, True, True, True, False)
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "gestionelab.exe")
        ' The child process is started without shell execution, so it inherits the fresh working
        ' folder and reads the settings file just written there.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim client As TcpClient = Nothing
                ' Refused connections are swallowed while the process starts, and retries go on
                ' for up to 30 seconds.
                Assert.True(Until(Function()
                                      Try
                                          If client Is Nothing Then client = Connect()
                                      Catch ex As SocketException
                                      End Try
                                      Return client IsNot Nothing
                                  End Function, 30))
                Using client
                    Assert.Equal("okserverconnected,0,0", Ask(client, "okconnected"))
                End Using
            Finally
                ' Killing the process in Finally means a failed assertion never leaves a process
                ' holding port 5688.
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Sub ServerMenuStartsAndStopsListening()
        Settings(False, False, False, True, True, True, True, False)
        Dim form = Open()
        Try
            form.AttivaToolStripMenuItem.PerformClick()
            Assert.EndsWith("Server attivato", form.TextBox1.Text)
            Assert.False(form.AttivaToolStripMenuItem.Enabled)
            ' Connecting and closing at once only proves that the listener is accepting.
            Connect().Close()
            form.ArrestaToolStripMenuItem.PerformClick()
            Assert.EndsWith("Server disattivato", form.TextBox1.Text)
            Assert.True(form.AttivaToolStripMenuItem.Enabled)
            ' Once the server is stopped, a new connection is refused.
            Assert.Throws(Of SocketException)(Function() Connect())
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub ClientWithoutOkconnectedInAPeriodIsDroppedAndTheServerListensAgain()
        Settings(True, False, False, True, True, True, True, False)
        Dim form = Open()
        Try
            ' A one-second period lets the test watch a client being dropped within a few seconds.
            form.connask.Interval = 1000
            Using client = Connect()
                Dim connected = Date.Now
                Assert.True(Until(Function() form.TextBox1.Text.EndsWith("Client connesso")))
                Assert.Equal("okserverconnected,0,0", Ask(client, "okconnected"))
                ' The okconnected reply keeps the client through the next check, so 1.5 seconds
                ' after connecting it is still connected; with no further okconnected it is
                ' dropped later.
                Until(Function() Date.Now > connected.AddSeconds(1.5))
                Assert.EndsWith("Client connesso", form.TextBox1.Text)
                Assert.True(Until(Function() form.TextBox1.Text.EndsWith("Client disconnesso")))
            End Using
            Using client = Connect()
                Assert.True(Until(Function() form.TextBox1.Text.EndsWith("Client connesso")))
                ' A linger time of zero makes disposing the client reset the connection at once,
                ' right after dataload is sent.
                client.LingerState = New LingerOption(True, 0)
                Send(client, "dataload")
            End Using
            Assert.True(Until(Function() form.TextBox1.Text.EndsWith("Client disconnesso")))
            ' A third connection is accepted, which shows that the server went back to listening
            ' after each drop.
            Using client = Connect()
                Assert.True(Until(Function() form.TextBox1.Text.EndsWith("Client connesso")))
            End Using
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub DataloadSendsNamesFlagsAndPortValues()
        ' Output used is True, input used is False and input data is True, which matches
        ' LoadLine(True, False, True).
        Settings(True, False, False, True, True, False, True, False)
        Dim form = Open()
        Try
            Using client = Connect()
                Assert.Equal(LoadLine(True, False, True), Ask(client, "dataload"))
                Assert.EndsWith("Richiesta dati client", form.TextBox2.Text)
            End Using
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub WritedataReachesTheOutputPortAndAMalformedOneWaits()
        Settings(True, False, False, True, True, True, True, False)
        Dim form = Open()
        Try
            Using client = Connect()
                Assert.Equal("okserverconnected,42,0", Ask(client, "writedata,42"))
                ' The value 42 reached address 888 in the shared port table and is read back here.
                Assert.Equal(42, New INOUT32_LIB.INOUT32().Inp(888))
                Assert.Contains("writedata 42", form.TextBox2.Text)
                ' A writedata with no value gets no reply, and the log shows only "Attendere...".
                Send(client, "writedata")
                Assert.True(Until(Function() form.TextBox2.Text = "Attendere..."))
            End Using
        Finally
            Quit(form)
        End Try
    End Sub
End Class
