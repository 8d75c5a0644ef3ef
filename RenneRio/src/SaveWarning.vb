''' <summary>
''' Warns, before filing, that the data goes into the consultation already open in Vision.
''' </summary>
Public Class SaveWarning

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
        Main.NoSaveWarning = ChkNoWarning.Checked
        Me.Close()
    End Sub

End Class
