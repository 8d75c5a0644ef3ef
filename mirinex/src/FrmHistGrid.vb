Public Class FrmHistGrid
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub FrmHistGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim temparray As String(,)
        For Each temparray In Diabetes.HistArray
            ' Every table must span rows 0 to 40. Rows with an empty first column are skipped.
            For I As Integer = 0 To 40
                If temparray(I, 0) <> "" Then DataGridView1.Rows.Add(temparray(I, 0), temparray(I, 1), temparray(I, 2))
            Next

        Next
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()

    End Sub
End Class
