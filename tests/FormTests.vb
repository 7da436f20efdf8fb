''' <summary>
''' Tests Form1 in two ways: the address tests run it on a worker thread moved into a fresh network
''' namespace, so only addresses the test adds exist, while the About test inspects AboutForm from a
''' queued callback.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' P/Invoke into libc unshare, where a zero return means success.
    ''' </summary>
    Private Declare Function unshare Lib "libc" (ByVal flags As Integer) As Integer

    ' Opens Form1 on a thread moved into a new network namespace (root only), set up by the given ip commands, and returns what it shows.
    Private Shared Function ShownInNewNetwork(ByVal ParamArray ipCommands As String()) As String
        Dim shown As String = Nothing
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    ' The namespace change applies to the calling thread, hence the dedicated
                    ' worker; a nonzero result fails here and is rethrown by the caller.
                    Assert.Equal(0, unshare(&H40000000)) ' CLONE_NEWNET
                    For Each command As String In ipCommands
                        ' Each command is awaited so the namespace is ready before Form1_Load
                        ' enumerates interfaces.
                        Process.Start(New ProcessStartInfo("ip", command) With {.UseShellExecute = False}).WaitForExit()
                    Next
                    Using form As New Form1()
                        form.Show()
                        ' Show raises Load, so TextBox1 is already filled here.
                        shown = form.Controls("TextBox1").Text
                    End Using
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception("Form1 in a new network namespace failed", failure)
        Return shown
    End Function

    <Fact>
    Public Sub Form1ShowsEveryIPv4AddressButLoopback()
        Assert.Equal("198.51.100.7" & vbCrLf & "203.0.113.9", ShownInNewNetwork("link set lo up", "addr add 198.51.100.7/24 dev lo", "addr add 203.0.113.9/24 dev lo", "addr add 2001:db8::1/64 dev lo"))
    End Sub

    <Fact>
    Public Sub Form1SaysSoWhereOnlyLoopbackExists()
        Assert.Equal("IPv4アドレスが見つかりません。", ShownInNewNetwork("link set lo up"))
    End Sub

    <Fact>
    Public Sub VersionButtonOpensAboutFormAndConfirmClosesOnlyIt()
        Using form As New Form1()
            form.Show()
            Dim about As AboutForm = Nothing
            Dim seen As String = Nothing
            ' BeginInvoke defers this until ShowDialog's modal loop pumps messages, so AboutForm
            ' is open when it runs.
            form.BeginInvoke(New MethodInvoker(
                Sub()
                    about = Application.OpenForms.OfType(Of AboutForm)().Single()
                    seen = String.Join("|", about.Text, about.Controls("Label2").Text, about.Controls("Label3").Text, about.Icon.Width)
                    CType(about.Controls("Button1"), Button).PerformClick()
                    ' Runs only while AboutForm is still modal, so a broken 確認 fails instead of hanging.
                    form.BeginInvoke(New MethodInvoker(Sub() If about.Visible Then seen = "確認 left AboutForm open" : about.Hide()))
                End Sub))
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal("バージョン情報|IP Geter! 4|Version 10.00|32", seen)
            Assert.False(about.Visible)
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
