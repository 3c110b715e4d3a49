' Hooks the diary entry table's column-changing event to single out edits to the weather column.
Partial Class DiaryDS
    Partial Class DiaryEntryDataTable

        Private Sub DiaryEntryDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Matches by column name, and runs before the proposed value is stored in the row.
            If (e.Column.ColumnName = Me.WeatherColumn.ColumnName) Then
            End If

        End Sub

    End Class

End Class
