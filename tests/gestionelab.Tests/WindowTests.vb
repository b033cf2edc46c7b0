''' <summary>
''' Checks the main window and the forms it opens, driving them through menu items and buttons after
''' each test writes its own settings file. Port tests use the INOUT32 table, which this process
''' shares with the program, so a value written here is the one the program reads, and the reverse
''' holds too. Calling Settings() with no flags leaves no file, which is the first-run case.
''' </summary>
Public Class WindowTests
    <Fact>
    Sub UnusedPortsAreShownAsNotUsed()
        ' With every flag False, the server stays off and both ports are unused.
        Settings(False, False, False, False, False, False, False, False)
        Dim form = Open()
        Try
            Assert.EndsWith("Server disattivato", form.TextBox1.Text)
            Assert.Equal("non usato", form.labout.Text)
            Assert.Equal("non usato", form.labinp.Text)
            Assert.Equal("non usata", form.labvalout.Text)
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub FirstRunOpensTheSettingsWithDefaultsAndSaveIsTaken()
        ' With no settings file, the program opens Imposta at startup, filled with its defaults.
        Settings()
        Dim form = Open()
        Dim imposta = gestionelab.My.MyProject.Forms.Imposta
        Try
            Assert.True(imposta.Visible)
            ' On a first run both the close button and the defaults button are disabled, so saving
            ' is the only way on.
            Assert.False(imposta.Button1.Enabled)
            Assert.False(imposta.Button3.Enabled)
            Assert.Equal("Ingresso 1", imposta.TextBox1.Text)
            Assert.Equal("Uscita 8", imposta.TextBox16.Text)
            imposta.Button2.PerformClick()
            Assert.True(imposta.IsDisposed)
            Dim lines = IO.File.ReadAllLines("Imprcsrv.txt")
            ' There are 26 lines: 16 names, 888, 889 and eight flags; skipping the 16 names leaves
            ' the last ten to compare.
            Assert.Equal(26, lines.Length)
            Assert.Equal({"888", "889", "False", "False", "False", "True", "True", "True", "True", "False"}, lines.Skip(16))
            Assert.Equal("888", form.labout.Text)
            Assert.Equal("889", form.labinp.Text)
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub SettingsMenuLoadsTheSavedFile()
        ' These flags are read back into opzioni in the same order.
        Settings(False, False, True, False, True, False, True, True)
        Dim form = Open()
        Try
            form.ImpostazioniToolStripMenuItem.PerformClick()
            Dim imposta = gestionelab.My.MyProject.Forms.Imposta
            Assert.True(imposta.Visible)
            Assert.Equal("In1", imposta.TextBox1.Text)
            Assert.Equal("Out8", imposta.TextBox16.Text)
            ' The D suffix is needed because NumericUpDown.Value is Decimal.
            Assert.Equal(888D, imposta.NumericUpDown1.Value)
            Assert.Equal(889D, imposta.NumericUpDown2.Value)
            Assert.Equal({False, False, True, False, True, False, True, True}, imposta.opzioni().Select(Function(opzione) opzione.Checked))
            imposta.Button1.PerformClick()
            Assert.True(imposta.IsDisposed)
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub MonitorTakesOrWritesBackAnOutsideChange()
        Dim port As New INOUT32_LIB.INOUT32
        For Each writeBack In {False, True}
            ' Output and input are both used, input data is off, and only the write-back flag
            ' changes between the two rounds.
            Settings(False, False, False, False, True, True, False, writeBack)
            Dim form = Open()
            Try
                ' A 100 ms tmrverify period makes the monitor run many times within the waits
                ' below.
                form.tmrverify.Interval = 100
                ' The values 7 at 888 and 5 at 889 stand for changes made outside the program.
                port.Out(888, 7)
                port.Out(889, 5)
                Assert.True(Until(Function() form.labvalinp.Text = "5"))
                ' This always waits a full second so that the monitor reacts to the outside value
                ' at 888.
                Until(Function() False, 1)
                ' With write-back the program puts its own output value 0 back on port 888;
                ' without it, the program takes 7 and shows it.
                Assert.Equal(If(writeBack, 0, 7), port.Inp(888))
                Assert.Equal(If(writeBack, "0", "7"), form.labvalout.Text)
            Finally
                Quit(form)
            End Try
        Next
    End Sub

    <Fact>
    Sub StartcommandPulsesTheControlPortOtherwiseCloseOnlyClearsTheOutput()
        Dim port As New INOUT32_LIB.INOUT32
        For Each startcommand In {True, False}
            ' Port 890 is set to 5 before startup, so the check can tell whether the start pulse
            ' cleared it.
            Settings(False, False, startcommand, False, True, True, False, False)
            port.Out(890, 5)
            Dim form = Open()
            Assert.Equal(startcommand, form.RiattivaStartcommandToolStripMenuItem.Available)
            ' Only with startcommand is port 890 left at 0 after startup.
            Assert.Equal(If(startcommand, 0, 5), port.Inp(890))
            If startcommand Then
                port.Out(890, 5)
                form.RiattivaStartcommandToolStripMenuItem.PerformClick()
                Assert.Equal(0, port.Inp(890))
            End If
            port.Out(888, 9)
            ' Closing always clears output port 888 to 0, but port 890 keeps whatever it held.
            Quit(form)
            Assert.Equal(0, port.Inp(888))
            Assert.Equal(If(startcommand, 0, 5), port.Inp(890))
        Next
    End Sub

    <Fact>
    Sub TrayHidesAndShowsTheWindowWithBalloons()
        Settings(True, True, False, True, True, True, True, False)
        Dim form = Open()
        Try
            Assert.True(Until(Function() Not form.Visible))
            ' NotifyIcon offers no public way to raise a click, so its protected OnMouseClick is
            ' invoked by reflection with a left-button click.
            GetType(NotifyIcon).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(form.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            Assert.True(form.Visible)
            form.Button1.PerformClick()
            Assert.False(form.Visible)
            ' Hiding the window through Button1 sets this balloon text.
            Assert.Equal("Clicca sull'icona per aprire la finestra di controllo", form.NotifyIcon1.BalloonTipText)
            Using client = Connect()
                Assert.True(Until(Function() form.NotifyIcon1.BalloonTipText = "Client connesso"))
            End Using
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub EsciClosesTheWindowFromMenuAndButton()
        Settings(False, False, False, False, True, True, False, False)
        Dim form = Open()
        ' No Try is needed here because each close disposes the form, and Open then gets a new
        ' default instance.
        form.EsciToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
        form = Open()
        form.Button3.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Sub AboutBoxOpensFromItsMenuAndClosesWithOk()
        Settings(False, False, False, False, True, True, False, False)
        Dim form = Open()
        Try
            form.InforToolStripMenuItem.PerformClick()
            Dim about = gestionelab.My.MyProject.Forms.AboutBox1
            Assert.True(about.Visible)
            ' Label1 shows the assembly title, which is "gestionelab".
            Assert.Equal("gestionelab", about.Label1.Text)
            about.OKButton.PerformClick()
            Assert.True(about.IsDisposed)
        Finally
            Quit(form)
        End Try
    End Sub

    <Fact>
    Sub LibraryDialogOpensFromItsMenuAndClosesWithEitherButton()
        Settings(False, False, False, False, True, True, False, False)
        Dim form = Open()
        Try
            ' After each close the default Dialog1 instance is disposed, so every round opens a
            ' new one from the menu.
            For Each closeWithOk In {True, False}
                form.ConfigurazioneLibreriaToolStripMenuItem.PerformClick()
                Dim dialog = gestionelab.My.MyProject.Forms.Dialog1
                Assert.True(dialog.Visible)
                Assert.Contains("INOUT32", dialog.TextBox1.Text)
                If closeWithOk Then dialog.OK_Button.PerformClick() Else dialog.Cancel_Button.PerformClick()
                Assert.True(dialog.IsDisposed)
            Next
        Finally
            Quit(form)
        End Try
    End Sub
End Class
