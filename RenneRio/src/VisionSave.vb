''' <summary>
''' Handles its own Load event with an empty body, so loading adds no behaviour.
''' </summary>
Public Class VisionSave

    Private Sub VisionSave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
