''' <summary>
''' Help dialog whose only code closes it when Close is clicked.
''' </summary>
Public Class help

    Private Sub cmd_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Close.Click
        Me.Close()
    End Sub
End Class
