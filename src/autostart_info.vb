''' <summary>
''' Informational window that closes itself when MetroButton1 is clicked.
''' </summary>
Public Class autostart_info

    Private Sub MetroButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetroButton1.Click
        Me.Close()
    End Sub
End Class
