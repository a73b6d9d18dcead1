' Samples the first network adapter's IPv4 byte counters. Each refresh moves the last reading into
' received2 and sent2 before storing the new one, so each pair of fields holds two consecutive
' samples.
Imports System.Net.NetworkInformation

Public Class analog
    Dim networkInterfaceList() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces()
    Dim received As Long = Nothing
    Dim received2 As Long = Nothing
    Dim sent As Long = Nothing
    Dim sent2 As Long = Nothing
    Public sub refresh()
        ' The adapter list is re-read on every call, and index 0 throws if the machine reports no
        ' adapters.
        dim ipv4i = NetworkInterface.GetAllNetworkInterfaces()(0).GetIPv4Statistics()
        received2 = received
        sent2 = sent
        received = ipv4i.BytesReceived
        sent = ipv4i.BytesSent
    End Sub
    ''' <summary>
    ''' Also handles Load, so a first sample is taken without waiting for a tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick, MyBase.Load
        Call refresh()
    End Sub

    Private Sub analog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = My.Application.Info.ProductName
        Call Timer1.Start()
        ' The first reading comes from the first adapter, the one refresh reads.
        For Each item In networkInterfaceList.Take(1)
            Dim ipv4i As IPv4InterfaceStatistics = item.GetIPv4Statistics()
            received2 = ipv4i.BytesReceived
            sent2 = ipv4i.BytesSent
        Next
    End Sub

    Private Sub analog_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            Dim AboutBox As New AboutBox()
            Call AboutBox.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            Call AboutBox.Dispose()
        End If
    End Sub
End Class
