Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'after the menu has loaded, as it shows the account panel while no mac address is stored
        BeginInvoke(New MethodInvoker(AddressOf GetMacAddress))
    End Sub

    Private Sub GetMacAddress()
        'mac address of this computer, saved with the account settings
        For Each nic As Net.NetworkInformation.NetworkInterface In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            Dim mac As Byte() = nic.GetPhysicalAddress().GetAddressBytes()
            If nic.NetworkInterfaceType <> Net.NetworkInformation.NetworkInterfaceType.Loopback And mac.Length = 6 Then
                macTxT.Text = String.Join(":", Array.ConvertAll(mac, Function(b) b.ToString("X2")))
                Exit For
            End If
        Next
        MainForm.macAddressTxT.Text = macTxT.Text
        MainForm.SaveTimer.Enabled = True
    End Sub
End Class
