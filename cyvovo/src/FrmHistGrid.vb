''' <summary>
''' Shows the history tables that a history button puts in Drugmisuse.HistArray, one row per
''' entry: date, description and comments.
''' </summary>
Public Class FrmHistGrid

    Private Sub FrmHistGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temparray As String(,)
        For Each temparray In Drugmisuse.HistArray
            ' Rows with an empty first column are skipped.
            For I As Integer = 0 To UBound(temparray, 1)
                If temparray(I, 0) <> "" Then DataGridView1.Rows.Add(temparray(I, 0), temparray(I, 1), temparray(I, 2))
            Next
        Next
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

End Class
