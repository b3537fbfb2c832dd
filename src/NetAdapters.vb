Public Class NetAdapters

    Private Sub NetAdapters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each adapter In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            Dim ipv4 = adapter.GetIPProperties().UnicastAddresses.FirstOrDefault(Function(a) a.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork)
            ListBox1.Items.Add(adapter.Name & "   " & adapter.OperationalStatus.ToString() & "   " & ipv4?.Address.ToString())
        Next
    End Sub
End Class
