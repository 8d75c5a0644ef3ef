' Extends the prescription data table with a handler that runs before any of its column values
' change.
Partial Public Class Clinicaldata
    Partial Public Class PrescriptionDataDataTable

        Private Sub PrescriptionDataDataTable_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Columns are matched by name, so only changes to the Date column enter this branch.
            If (e.Column.ColumnName = Me.DateColumn.ColumnName) Then
            End If

        End Sub
    End Class
End Class
