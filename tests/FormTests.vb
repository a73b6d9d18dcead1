<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each use of the program, through its forms as the program opens them (its default instances).
Public Class FormTests
    ''' <summary>
    ''' Setting a form here to Nothing disposes the current instance, and the next access builds a
    ''' new one.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.Netstat.My.MyProject.MyForms = Global.Netstat.My.MyProject.Forms
    ''' <summary>
    ''' This is the shared default settings object, so a value one test writes is still there for
    ''' the next; each test sets what it relies on first.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.Netstat.My.MySettings = Global.Netstat.My.MySettings.Default

    ' A fresh main window, as at a start: it reads the tracked adapter once, when it is made.
    Private Shared Function StartMain() As Global.Netstat.Form1
        ' The old window is disposed, so the new Form1 reads Settings.NIC again when it is
        ' constructed.
        Forms.Form1 = Nothing
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    ''' <summary>
    ''' Timer ticks and clicks only run while this thread handles messages, so waiting must pump
    ''' them rather than just sleep.
    ''' </summary>
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Clicks button, and OK on the modal window whose title starts with title once it is up.
    Private Shared Sub ClickAndAnswer(ByVal button As Button, ByVal title As String)
        ' PerformClick blocks inside the modal dialog's own message loop. This timer, on the same
        ' thread, ticks inside that loop, finds the dialog and clicks its OK, which lets
        ' PerformClick return. First throws if that window has no button labelled OK.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Text.StartsWith(title) Then
                                           ' The timer is stopped before clicking so that a later
                                           ' tick doesn't answer again.
                                           timer.Stop()
                                           f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
    End Sub

    <Fact>
    Public Sub MainWindow_ShowsTheRatesOfTheTrackedAdapter()
        ' The loopback adapter is tracked so that the local TCP transfer below shows on it.
        ' FindIndex gives -1 when there is none, and the window then fails to construct.
        Settings.NIC = Array.FindIndex(NetworkInterface.GetAllNetworkInterfaces(), Function(n) n.NetworkInterfaceType = NetworkInterfaceType.Loopback)
        Dim main = StartMain()
        Assert.Equal("Netstat", main.Text)
        Assert.Equal({"Options", "Analog", "Exit"}, main.ContextMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))

        ' Port 0 lets the system pick a free port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Using client As New TcpClient("localhost", CType(listener.LocalEndpoint, IPEndPoint).Port), server = listener.AcceptTcpClient()
            client.GetStream().Write(New Byte(999999) {}, 0, 1000000)
            Dim buffer(65535) As Byte, read = 0
            ' The test reads until the whole megabyte has arrived, so the transfer is over before
            ' any tick can run.
            While read < 1000000
                read += server.GetStream().Read(buffer, 0, buffer.Length)
            End While
        End Using
        listener.Stop()
        ' No tick fires during the transfer because no messages were pumped, so a single reading's
        ' difference covers the whole megabyte; the upper bound leaves room for protocol overhead.
        Pump(1300)
        Assert.InRange(CLng(main.lblDown.Text.Split(" "c)(1)), 1000000, 2000000)
        Assert.InRange(CLng(main.lblUp.Text.Split(" "c)(1)), 1000000, 2000000)
        ' The next second counts only what passed since the previous reading.
        Pump(1000)
        Assert.InRange(CLng(main.lblDown.Text.Split(" "c)(1)), 0, 999999)
        main.Close()
    End Sub

    <Fact>
    Public Sub MinimizeOnClose_IsSavedOnOK_KeptOnCancel_AndFollowedOnClose()
        Settings.minimize = True
        ' The options form is shown without being modal, so the test can set its controls and
        ' press its buttons directly.
        Forms.options.Show()
        Forms.options.chkMinimize.Checked = False
        Forms.options.Cancel_Button.PerformClick()
        Assert.True(Settings.minimize)
        Forms.options.Show()
        ' Reopening shows the saved value, not the unchecked box that Cancel discarded.
        Assert.True(Forms.options.chkMinimize.Checked)
        Forms.options.chkMinimize.Checked = False
        Forms.options.OK_Button.PerformClick()
        Assert.False(Settings.minimize)
        Forms.options.Show()
        Assert.False(Forms.options.chkMinimize.Checked)
        Forms.options.Cancel_Button.PerformClick()

        Dim main = StartMain()
        main.Close()
        ' With minimize off, closing a shown form disposes it.
        Assert.True(main.IsDisposed)
        Settings.minimize = True
        main = StartMain()
        main.Close()
        ' Minimized, which shows only where a window manager runs (none under xvfb-run).
        Assert.True(main.Visible)
        ' The window left open is disposed so that later tests start without it.
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub FontAndColours_AreSavedAndShownAtOnce_AndResetPutsBackTheResetValues()
        Dim main = StartMain()
        Forms.options.Show()
        ' The font dialog starts from this font, so answering OK accepts it unchanged.
        Forms.options.fntText.Font = New Font(FontFamily.GenericMonospace, 14, FontStyle.Bold)
        ClickAndAnswer(Forms.options.btnTextFont, "Font")
        ' OK in the dialog is expected to store the choice and restyle the already open main
        ' window without reopening it.
        Assert.Equal(Forms.options.fntText.Font, Settings.font)
        Assert.Equal(Settings.font, main.lblDown.Font)
        Forms.options.clrText.Color = Color.Red
        ClickAndAnswer(Forms.options.btnTextColor, "Color")
        Assert.Equal(Color.Red, Settings.color)
        Assert.Equal(Color.Red, main.lblUp.ForeColor)
        Forms.options.clrBackground.Color = Color.Yellow
        ClickAndAnswer(Forms.options.btnBackColor, "Color")
        Assert.Equal(Color.Yellow, Settings.backcolor)
        Assert.Equal(Color.Yellow, main.BackColor)

        ' Resetting the text puts back the reset font and colour but leaves the background alone;
        ' the background has its own reset.
        Forms.options.btnResetText.PerformClick()
        Assert.Equal(Settings.ResetFont, main.lblUp.Font)
        Assert.Equal(Settings.ResetColor, main.lblDown.ForeColor)
        Assert.Equal(Color.Yellow, main.BackColor)
        Forms.options.btnResetBack.PerformClick()
        Assert.Equal(Settings.ResetBackcolor, Settings.backcolor)
        Assert.Equal(Settings.ResetBackcolor, main.BackColor)
        Forms.options.Cancel_Button.PerformClick()
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub NetworkCards_AreListedByNumber_AndAChangedChoiceIsSavedWithARestartNotice()
        Dim adapters = NetworkInterface.GetAllNetworkInterfaces()
        Settings.NIC = 0
        Forms.options.Show()
        Dim tree = Forms.options.TreeView1
        ' One top node for each adapter, in the same order as the index that Form1 looks up.
        Assert.Equal(adapters.Length, tree.Nodes.Count)
        For i = 0 To adapters.Length - 1
            Assert.Equal(CStr(i), tree.Nodes(i).Text)
            Assert.Equal(adapters(i).Description, tree.Nodes(i).Nodes(0).Text)
            ' Each adapter node holds its description, and the description holds its operational
            ' status.
            Assert.Equal(adapters(i).OperationalStatus.ToString, tree.Nodes(i).Nodes(0).Nodes(0).Text)
        Next
        Assert.Equal(0, Forms.options.cmbNIC.SelectedItem)
        Forms.options.cmbNIC.SelectedIndex = adapters.Length - 1
        ' Picking another adapter and pressing OK brings up a window whose title starts with
        ' "Restart", since the main window only reads the adapter when it is built.
        ClickAndAnswer(Forms.options.OK_Button, "Restart")
        Assert.Equal(adapters.Length - 1, Settings.NIC)
    End Sub

    <Fact>
    Public Sub Analog_OpensFromTheMainWindowWithItsImages()
        Dim main = StartMain()
        main.AnalogToolStripMenuItem.PerformClick()
        Assert.True(Forms.analog.Visible)
        Assert.Equal("Netstat", Forms.analog.Text)
        Assert.NotNull(Forms.analog.BackgroundImage)
        Assert.NotNull(Forms.analog.downNeedle.Image)
        ' A reading keeps the one before it, so what passed in between is their difference.
        Dim reading = Function(name As String) CLng(GetType(Global.Netstat.analog).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Forms.analog))
        Using udp As New UdpClient()
            ' A UDP send needs no listener, so the datagram counts as sent even when nothing takes
            ' it.
            udp.Send(New Byte(999) {}, 1000, New IPEndPoint(IPAddress.Loopback, 9))
        End Using
        Forms.analog.refresh()
        ' The difference must cover at least the 1000 payload bytes, and there is no upper limit.
        Assert.InRange(reading("sent") - reading("sent2"), 1000, Long.MaxValue)
        Forms.analog.Close()
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub AboutBox_ShowsNameAndVersion_AndOKClosesIt()
        Dim box As New Global.Netstat.AboutBox()
        box.Show()
        Assert.Equal("About Netstat", box.Text)
        Assert.Equal("Netstat", box.LabelProductName.Text)
        ' Version.ToString gives all four parts of the assembly version.
        Assert.Equal("Version 1.0.0.0", box.LabelVersion.Text)
        box.OK_Button.PerformClick()
        Assert.True(box.IsDisposed)
    End Sub

    <Fact>
    Public Sub Settings_LastThroughASaveAndALoad()
        Settings.font = New Font(FontFamily.GenericSerif, 12, FontStyle.Italic)
        Settings.backcolor = Color.Teal
        Settings.minimize = False
        Settings.Save()
        ' A new settings object loads from the store, so matching values show they went through
        ' Save.
        Dim loaded As New Global.Netstat.My.MySettings()
        Assert.Equal(Settings.font, loaded.font)
        Assert.Equal(Color.Teal, loaded.backcolor)
        Assert.False(loaded.minimize)
    End Sub
End Class
