''' <summary>
''' Form whose load handler is empty, so loading runs no code of its own.
''' </summary>
Public Class History

    Private Sub History_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub
End Class
