<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers of the tests: a settings file in a new working folder, the main window
' as the program's default instance, a client on port 5688 and a wait that lets timers tick.
Module Harness
    ReadOnly Names() As String = {"In1", "In2", "In3", "In4", "In5", "In6", "In7", "In8", "Out1", "Out2", "Out3", "Out4", "Out5", "Out6", "Out7", "Out8"}

    ' flags: lines 19 to 26 (server, minimised, startcommand, notifications, output used, input used, input data, write-back); none: no file.
    Sub Settings(ParamArray flags() As Boolean)
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        IO.Directory.SetCurrentDirectory(folder)
        If flags.Length > 0 Then
            IO.File.WriteAllLines("Imprcsrv.txt", Names.Concat({"888", "889"}).Concat(flags.Select(Function(flag) flag.ToString)))
        End If
    End Sub

    Function LoadLine(outputUsed As Boolean, inputUsed As Boolean, inputData As Boolean) As String
        Return "load," & String.Join(",", Names) & "," & outputUsed & "," & inputUsed & "," & inputData & ",0,0"
    End Function

    Function Open() As gestionelab.Form1
        Dim form = gestionelab.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    Sub Quit(form As gestionelab.Form1)
        form.Listener.Stop()
        form.Close()
    End Sub

    Function Until(condition As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim limit = Date.Now.AddSeconds(seconds)
        Do Until condition() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    Function Connect() As TcpClient
        Return New TcpClient("127.0.0.1", 5688)
    End Function

    Sub Send(client As TcpClient, command As String)
        Dim bytes = Text.Encoding.ASCII.GetBytes(command)
        client.GetStream.Write(bytes, 0, bytes.Length)
    End Sub

    Function Ask(client As TcpClient, command As String) As String
        Send(client, command)
        Assert.True(Until(Function() client.Available > 0))
        Dim buffer(client.Available - 1) As Byte
        client.GetStream.Read(buffer, 0, buffer.Length)
        Return Text.Encoding.ASCII.GetString(buffer)
    End Function
End Module
