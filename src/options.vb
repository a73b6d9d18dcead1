''' <summary>
''' Lets the user edit the minimize flag, the chosen network interface and the text and background
''' appearance. Load copies saved values into the controls and numbers each network interface by its
''' array position; the combo box holds that number, and OK stores it as the NIC setting. Font,
''' color and reset buttons write their setting at once and call Form1.ChangeFontsColors, so those
''' changes remain even if Cancel is pressed afterwards.
''' </summary>
Public Class options
    ''' <summary>
    ''' Holds the NIC setting read at load; assigning Nothing to an Integer gives 0.
    ''' </summary>
    Private gintNIC As Integer = Nothing


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If chkMinimize.Checked Then
            My.Settings.minimize = True
        Else
            My.Settings.minimize = False
        End If
        ' The combo items are the integers 0 to n-1 in order, so each index equals its item. For
        ' example, a saved 0 with the second item picked (index 1) shows the restart notice.
        If cmbNIC.SelectedIndex <> My.Settings.NIC Then
            MessageBox.Show(System.Windows.Forms.Application.ProductName & " must be restarted for the changes to take effect.", "Restart " & System.Windows.Forms.Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        My.Settings.NIC = cmbNIC.SelectedItem
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnTextFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextFont.Click
        With fntText
            If fntText.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Saved and applied to the main form immediately rather than on OK.
                My.Settings.font = fntText.Font
                Form1.ChangeFontsColors()
            End If
        End With
    End Sub

    Private Sub btnTextColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTextColor.Click
        With clrText
            If clrText.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.color = clrText.Color
                Form1.ChangeFontsColors()
            End If
        End With
    End Sub


    Private Sub btnBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackColor.Click
        With clrBackground
            If clrBackground.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.backcolor = clrBackground.Color
                Form1.ChangeFontsColors()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The Reset settings hold the defaults copied back here.
    ''' </summary>
    Private Sub btnResetText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetText.Click
        My.Settings.color = My.Settings.ResetColor
        My.Settings.font = My.Settings.ResetFont
        Form1.ChangeFontsColors()
    End Sub

    Private Sub btnResetBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetBack.Click
        My.Settings.backcolor = My.Settings.ResetBackcolor
        Form1.ChangeFontsColors()
    End Sub

    Private Sub options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Interfaces As Net.NetworkInformation.NetworkInterface()
        Dim counter As Integer
        gintNIC = My.Settings.NIC
        chkMinimize.Checked = My.Settings.minimize
        TreeView1.Nodes.Clear()
        cmbNIC.Items.Clear()
        Interfaces = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
        For counter = 0 To Interfaces.GetUpperBound(0)
            ' Builds three levels per interface: its index, then its description, then its
            ' operational status, for example "0" > description > "Up".
            TreeView1.Nodes.Add(counter)
            TreeView1.Nodes(counter).Nodes.Add(Interfaces(counter).Description)
            TreeView1.Nodes(counter).Nodes(0).Nodes.Add((Interfaces(counter).OperationalStatus).ToString)
            cmbNIC.Items.Add(counter)
        Next
        TreeView1.ExpandAll()
        ' Selecting by value picks the matching index, because the items are 0, 1, 2 and so on.
        cmbNIC.SelectedItem = gintNIC
    End Sub

End Class
