''' <summary>
''' Closes this window when its OK button is clicked.
''' </summary>
Public Class About

    Private Sub Button_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ok.Click
        Me.Close()
    End Sub

End Class
