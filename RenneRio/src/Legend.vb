''' <summary>
''' Form that closes itself when its button is clicked.
''' </summary>
Public Class Legend

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
