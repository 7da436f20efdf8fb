''' <summary>
''' On load, fills TextBox1 with the machine's non-loopback IPv4 addresses, one per line, or a
''' fallback message when there are none; Button1 opens AboutForm modally.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every IPv4 address of this computer's network interfaces, loopback (127.0.0.0/8) left out.
        Dim addresses As New List(Of String)
        For Each nic As System.Net.NetworkInformation.NetworkInterface In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            For Each unicast As System.Net.NetworkInformation.UnicastIPAddressInformation In nic.GetIPProperties().UnicastAddresses
                ' The family check drops IPv6 entries, so an address such as 2001:db8::1 is
                ' skipped.
                If unicast.Address.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork AndAlso Not System.Net.IPAddress.IsLoopback(unicast.Address) Then
                    addresses.Add(unicast.Address.ToString())
                End If
            Next
        Next
        If addresses.Count = 0 Then
            TextBox1.Text = "IPv4アドレスが見つかりません。"
        Else
            ' Joined with CRLF and no trailing break, so two addresses give exactly two lines.
            TextBox1.Text = String.Join(vbCrLf, addresses.ToArray())
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ShowDialog on the class name uses VB's default instance and blocks until AboutForm
        ' closes.
        AboutForm.ShowDialog()
    End Sub
End Class
