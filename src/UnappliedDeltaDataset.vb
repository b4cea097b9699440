' Fills the LaptopDiffgram table with unapplied deltas for a named dataset, and writes its pending
' changes back through a table adapter. Each method makes its own adapter, then closes and
' disposes it.
Partial Class UnappliedDeltaDataset

  Partial Class LaptopDiffgramDataTable
  End Class

  Public Sub GetUnappliedDeltas(ByVal datasetName As String)

    Dim adapter As New UnappliedDeltaDatasetTableAdapters.LaptopDiffgramTableAdapter

    adapter.GetUnappliedDeltas(Me.LaptopDiffgram, datasetName)

    adapter.Connection.Close()
    adapter.Dispose()

  End Sub

  Public Overridable Sub SaveUnappliedDeltaDataset()

    Dim adapter As New UnappliedDeltaDatasetTableAdapters.LaptopDiffgramTableAdapter

    Dim rows() As Data.DataRow

    'Deleted rows. 
    rows = Me.LaptopDiffgram.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
    ' Deletions go in their own Update call, ahead of additions and edits.
    adapter.Update(rows)

    'New and modified rows
    rows = Me.LaptopDiffgram.Select(Nothing, Nothing, Data.DataViewRowState.Added Or Data.DataViewRowState.ModifiedCurrent)
    adapter.Update(rows)

    adapter.Connection.Close()
    adapter.Dispose()

  End Sub

End Class
