' Handles the person table's ColumnChanging event, raised before a new column value is stored, and
' checks which column is changing.
Partial Class DataSet8
    Partial Class personDataTable

        Private Sub personDataTable_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Columns are matched by ColumnName, so only a change to adColumn's column enters this
            ' branch.
            If (e.Column.ColumnName = Me.adColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
