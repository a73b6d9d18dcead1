''' <summary>
''' Shows the live download and upload rates of one network adapter. Load applies the saved font and
''' colours, then takes a first reading of the adapter's IPv4 byte counters into received and sent
''' before it starts the timer. Each tick shows the growth since that reading and then replaces it.
''' A setting can turn a close by the user into minimizing.
''' </summary>
Public Class Form1
    ' The adapter at the stored position, read once at start; options asks for a restart when it changes.
    Dim nic As Net.NetworkInformation.NetworkInterface = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(My.Settings.NIC)
    ''' <summary>
    ''' These hold the previous reading. They start at 0, but Load overwrites them before the first
    ''' tick, so that tick doesn't report the adapter's whole running total.
    ''' </summary>
    Dim received As Long = Nothing
    Dim sent As Long = Nothing

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.ProductName
        Call ChangeFontsColors()
        Dim ipv4i = nic.GetIPv4Statistics()
        received = ipv4i.BytesReceived
        sent = ipv4i.BytesSent
        Call Timer1.Start()
    End Sub

    ' Timer1 ticks once a second, so the bytes counted since the previous reading are the rate.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim ipv4i = nic.GetIPv4Statistics()
        ' For example, 5000 bytes at the previous reading and 6500 now show "Download: 1500 B/s".
        lblDown.Text = "Download: " & (ipv4i.BytesReceived - received) & " B/s"
        lblUp.Text = "Upload: " & (ipv4i.BytesSent - sent) & " B/s"
        received = ipv4i.BytesReceived
        sent = ipv4i.BytesSent
    End Sub

    Public Sub ChangeFontsColors()
        lblDown.Font = My.Settings.font
        lblUp.Font = My.Settings.font
        lblDown.ForeColor = My.Settings.color
        lblUp.ForeColor = My.Settings.color
        Me.BackColor = My.Settings.backcolor
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Application.Exit closes the form with a different CloseReason, so Exit from the menu
        ' still quits when minimize is on.
        If My.Settings.minimize And e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Call options.ShowDialog()
    End Sub

    Private Sub AnalogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalogToolStripMenuItem.Click
        Call analog.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Call Application.Exit()
    End Sub
End Class
