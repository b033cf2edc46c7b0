''' <summary>
''' Runs a single-client TCP server on port 5688 that lets a remote client write a byte to a
''' hardware I/O port and read back the output and input port values, all driven by WinForms timers
''' on the UI thread. At startup, impapp loads the settings from Imprcsrv.txt, runs the optional
''' start sequence on the port and may start listening. tmrcontrolconnection then accepts one
''' client, after which tmrgetdata feeds received text to commandrecognition, and connask drops the
''' client unless a keepalive arrived since its last tick. tmrverify polls the ports throughout and
''' shares lptdata, valoutn and valinpn with the command handlers.
''' </summary>
Public Class Form1
    Dim baltext As String
    Public Client As System.Net.Sockets.TcpClient
    Public NetStr As System.Net.Sockets.NetworkStream
    Public Listener As New System.Net.Sockets.TcpListener(5688)
    ''' <summary>
    ''' stsend holds the fixed "load,..." reply prefix that impapp builds; received is the keepalive
    ''' flag, set by the okconnected handler and cleared on every connask tick.
    ''' </summary>
    Dim command, data, senddata, received, stsend As String
    Dim lptdata As Byte
    Dim IO As New INOUT32_LIB.INOUT32
    Dim Port, Portin As Short
    ''' <summary>
    ''' True from listen until the Arresta menu item runs; while it is set, the settings form cannot
    ''' be opened.
    ''' </summary>
    Dim lock As Boolean = False
    Dim startcommandvalue, valntf, valoutact, valinact, valchange, valindata As Boolean
    ''' <summary>
    ''' valoutn is the last value read back from or written to the output port, and valinpn is the
    ''' last value read from the input port; both are appended to every reply to the client.
    ''' </summary>
    Dim valinpn, valoutn As Byte
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = DateString & " " & TimeOfDay & "  Server disattivato"
        NotifyIcon1.BalloonTipTitle = "RemoteControl"
        NotifyIcon1.Text = "RemoteControl Server"
        impapp()
    End Sub
    ''' <summary>
    ''' Shows whatever baltext holds, so each caller sets baltext first.
    ''' </summary>
    Public Sub minimize()
        Me.ShowInTaskbar = False
        Me.Visible = False
        NotifyIcon1.BalloonTipText = baltext
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.ShowBalloonTip(2000)
    End Sub
    Private Sub Form1_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' With the start command enabled, tmrverify is stopped first so it cannot rewrite the port
        ' mid-sequence: 255 then 0 to Port, eight 1/0 pulses on Port+2, then 255 and 0 again.
        ' Otherwise only 0 is written to Port.
        If startcommandvalue = True Then
            tmrverify.Stop()
            Dim li As Byte = 0
            IO.Out(Port, 255)
            IO.Out(Port, 0)
            For li = 0 To 7
                IO.Out(Port + 2, 1)
                IO.Out(Port + 2, 0)
            Next
            IO.Out(Port, 255)
            IO.Out(Port, 0)
        Else : IO.Out(Port, 0)
        End If
    End Sub
    Private Sub InforToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InforToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Me.Close()
    End Sub
    Sub writelpt()
        IO.Out(Port, lptdata)
    End Sub
    Private Sub ImpostazioniToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImpostazioniToolStripMenuItem.Click
        If lock = True Then
            MsgBox("Non è possibile modificare le impostazioni quando il server è attivo.", MsgBoxStyle.Information)
        Else
            Imposta.Show()
        End If
    End Sub
    Sub impapp()
        Dim li As Byte = 0
        Dim stin(8) As String
        Dim ide As Byte = 0
        Dim stout(8) As String
        Try
            ' Relative path, so the file is looked up in the current directory. Expected layout:
            ' eight lines, eight more lines, Port, Portin, an auto-start flag, a start-minimized
            ' flag, then six flags in the order read below.
            Dim apr As New System.IO.StreamReader("Imprcsrv.txt")
            stsend = "load"
            For ide = 0 To 7
                stin(ide) = apr.ReadLine
                stsend = stsend & "," & stin(ide)
            Next
            For li = 0 To 7
                stout(li) = apr.ReadLine
                stsend = stsend & "," & stout(li)
            Next
            ' Implicit string-to-Short conversion; only a missing file is caught below, so a
            ' non-numeric line or a bad flag makes the exception leave this method.
            Port = apr.ReadLine
            Portin = apr.ReadLine
            If CBool(apr.ReadLine) = True Then
                TextBox1.Text = DateString & " " & TimeOfDay & " Server attivato"
                listen()
                AttivaToolStripMenuItem.Enabled = False
                ArrestaToolStripMenuItem.Enabled = True
                lock = True
            End If
            If CBool(apr.ReadLine) = True Then
                baltext = "Clicca sull'icona per aprire la finestra di controllo"
                ' Queued with BeginInvoke so hiding runs after Load has finished and the form has
                ' been shown, instead of being undone by the first show.
                Me.BeginInvoke(New MethodInvoker(AddressOf minimize))
            End If
            startcommandvalue = CBool(apr.ReadLine)
            valntf = CBool(apr.ReadLine)
            valoutact = CBool(apr.ReadLine)
            valinact = CBool(apr.ReadLine)
            valindata = CBool(apr.ReadLine)
            valchange = CBool(apr.ReadLine)
            ' Booleans concatenate as "True"/"False", which is what the client receives.
            stsend = stsend & "," & valoutact & "," & valinact & "," & valindata
            apr.Close()
            Dim lii As Byte
            ' Same sequence as on close but with ten pulses on Port+2. Both branches end with 0 on
            ' the output port and tmrverify running.
            If startcommandvalue = True Then
                RiattivaStartcommandToolStripMenuItem.Visible = True
                lii = 0
                IO.Out(Port, 255)
                IO.Out(Port, 0)
                For lii = 0 To 9
                    IO.Out(Port + 2, 1)
                    IO.Out(Port + 2, 0)
                Next
                IO.Out(Port, 255)
                lptdata = 0
                writelpt()
                tmrverify.Start()
            Else : RiattivaStartcommandToolStripMenuItem.Visible = False
                tmrverify.Start()
                lptdata = 0
                writelpt()
            End If
            If valoutact = True Then
                labout.Text = Port
                labvalout.Text = 0
            Else : labout.Text = "non usato"
                labvalout.Text = "non usata"
            End If
            If valinact = True Then
                labinp.Text = Portin
                labvalinp.Text = 0
            Else : labinp.Text = "non usato"
                labvalinp.Text = "non usata"
            End If
        Catch ioex As System.IO.FileNotFoundException
            ' Without a settings file, the settings form is opened and driven programmatically,
            ' and two of its buttons are disabled.
            Imposta.Show()
            Imposta.Button3.PerformClick()
            Imposta.Button1.Enabled = False
            Imposta.Button3.Enabled = False
        End Try
    End Sub
    Private Sub ConfigurazioneLibreriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurazioneLibreriaToolStripMenuItem.Click
        Dialog1.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        baltext = "Clicca sull'icona per aprire la finestra di controllo"
        minimize()
    End Sub
    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        Me.ShowInTaskbar = True
        Me.Visible = True
        Me.Focus()
    End Sub
    Sub listen()
        Try
            AttivaToolStripMenuItem.Enabled = False
            ArrestaToolStripMenuItem.Enabled = True
            lock = True
            ' Start throws if the port is already bound, e.g. by a second instance; the bare Catch
            ' treats any failure that way and closes the form.
            Listener.Start()
            tmrcontrolconnection.Start()
        Catch : MsgBox("Non è possibile avviare più server RemoteControl contemporaneamente.", MsgBoxStyle.Critical)
            Me.Close()
        End Try
    End Sub
    Private Sub tmrcontrolconnection_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrcontrolconnection.Tick
        ' Polling Pending keeps the UI thread from blocking, because AcceptTcpClient then returns
        ' immediately.
        If Listener.Pending Then
            Client = Listener.AcceptTcpClient()
            NetStr = Client.GetStream
            tmrcontrolconnection.Stop()
            ' Stopping the listener refuses further clients until connask restarts it after a
            ' disconnect.
            Listener.Stop()
            tmrgetdata.Start()
            connask.Start()
            TextBox1.Text = DateString & " " & TimeOfDay & "  Client connesso"
            If Me.ShowInTaskbar = False And valntf = True Then
                baltext = "Client connesso"
                minimize()
            End If
        End If
    End Sub
    Private Sub connask_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles connask.Tick
        ' The client must send "okconnected" (or "writedata") within every connask interval;
        ' otherwise the client is closed and listening resumes.
        If Client.Connected And received = "OK" Then
            received = ""
        Else
            TextBox1.Text = DateString & " " & TimeOfDay & "  Client disconnesso"
            tmrgetdata.Stop()
            Client.Close()
            Listener.Start()
            tmrcontrolconnection.Start()
            connask.Stop()
            If Me.ShowInTaskbar = False And valntf = True Then
                baltext = "Client disconnesso"
                minimize()
            End If
        End If
    End Sub
    Sub send()
        If Client.Connected AndAlso NetStr.CanWrite Then
            ' Plain ASCII with no terminator, so the client must tell messages apart on its own.
            Dim m As Byte() = System.Text.Encoding.ASCII.GetBytes(senddata)
            NetStr.Write(m, 0, m.Length)
        End If
    End Sub
    Private Sub tmrgetdata_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrgetdata.Tick
        If Client.Connected AndAlso (Client.Available > 0 And NetStr.CanRead) Then
            ' A VB array bound gives ReceiveBufferSize+1 elements. Each Read is treated as one
            ' whole command, so text split across reads or two commands in one read are handled as
            ' a single string.
            Dim m As Byte() = New Byte(Client.ReceiveBufferSize) {}
            Dim n As Integer = NetStr.Read(m, 0, Client.ReceiveBufferSize)
            data = System.Text.Encoding.ASCII.GetString(m, 0, n)
            command = data
            commandrecognition()
        End If
    End Sub
    Sub commandrecognition()
        Try
            Dim split() As String
            ' Matching is by substring and case-sensitive. The first match among dataload,
            ' okconnected and writedata wins, and the handler exits.
            If command.Contains("dataload") Then
                senddata = stsend & "," & valoutn & "," & valinpn
                send()
                TextBox2.Text = DateString & " " & TimeOfDay & "  Richiesta dati client"
                Exit Sub
            End If
            ' Also reached by GoTo from writedata, so a write counts as a keepalive and is
            ' answered like "okserverconnected,12,0".
            If command.Contains("okconnected") Then
10:             senddata = "okserverconnected," & valoutn & "," & valinpn
                received = "OK"
                send()
                Exit Sub
            End If
            If command.Contains("writedata") Then
                ' For "writedata,12", split(0) is "writedata" and split(1) is "12".
                split = data.Split(",")
                TextBox2.Text = DateString & " " & TimeOfDay & " " & split(0) & " " & split(1)
                If Me.ShowInTaskbar = False And valntf = True Then
                    baltext = "Ricevuto comando " & split(0) & " " & split(1)
                    minimize()
                End If
                ' Converting to Byte throws for a missing field, non-numeric text or a value above
                ' 255. The Catch then shows "Attendere..." and nothing is written or sent.
                lptdata = split(1)
                valoutn = lptdata
                writelpt()
                GoTo 10
            End If
        Catch
            TextBox2.Text = "Attendere..."
        End Try
    End Sub
    Private Sub AttivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AttivaToolStripMenuItem.Click
        listen()
        TextBox1.Text = DateString & " " & TimeOfDay & " Server attivato"
    End Sub
    Private Sub ArrestaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrestaToolStripMenuItem.Click
        Listener.Stop()
        tmrcontrolconnection.Stop()
        tmrgetdata.Stop()
        connask.Stop()
        If Client IsNot Nothing Then Client.Close()
        TextBox1.Text = DateString & " " & TimeOfDay & "  Server disattivato"
        AttivaToolStripMenuItem.Enabled = True
        ArrestaToolStripMenuItem.Enabled = False
        lock = False
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub RiattivaStartcommandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RiattivaStartcommandToolStripMenuItem.Click
        ' Repeats the startup sequence with ten pulses, then restores the current lptdata instead
        ' of 0.
        tmrverify.Stop()
        Dim li As Byte = 0
        IO.Out(Port, 255)
        IO.Out(Port, 0)
        For li = 0 To 9
            IO.Out(Port + 2, 1)
            IO.Out(Port + 2, 0)
        Next
        IO.Out(Port, 255)
        IO.Out(Port, 0)
        writelpt()
        tmrverify.Start()
    End Sub
    Private Sub tmrverify_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrverify.Tick
        If valoutact = True Then
            valoutn = IO.Inp(Port)
            labvalout.Text = valoutn
            ' A read-back that differs from lptdata is either adopted as the new lptdata
            ' (valchange False) or overwritten by rewriting lptdata (valchange True).
            If valoutn <> lptdata Then
                If valchange = False Then
                    lptdata = valoutn
                Else : writelpt()
                End If
            End If
        Else : valoutn = 0
        End If
        ' With input disabled, valinpn stays 0, so replies report 0 for the input port.
        If valinact = True Then
            valinpn = IO.Inp(Portin)
            labvalinp.Text = valinpn
        Else : valinpn = 0
        End If
    End Sub
End Class
