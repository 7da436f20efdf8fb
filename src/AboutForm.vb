Public Class AboutForm

    ''' <summary>
    ''' Handles Button1's click by closing this form; sender and e go unused.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
