' Extends the typed dataset with a method that passes its BatchLogResult table, a batch code and
' optional start and end dates and times to the table adapter's GetBatchLogResult query.
Partial Class BatchLogResultDataset

    Public Sub GetBatchLogResult(batchCd As String, startdt As Date?, startTime As Date?, endDt As Date?, endtime As Date?)
        ' A fresh adapter is created for each call and not kept, so calls share no adapter state;
        ' the nullable dates and times are passed through unchanged.
        Call New BatchLogResultDatasetTableAdapters.BatchLogResultTableAdapter().GetBatchLogResult(BatchLogResult, batchCd, startdt, startTime, endDt, endtime)
    End Sub

    Partial Class BatchLogResultDataTable

        Private Sub BatchLogResultDataTable_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.DetailColumn.ColumnName) Then

            End If
        End Sub

    End Class
End Class
