' Loads and saves the BroadcastMessage table of this typed dataset through a
' BroadcastMessageTableAdapter, with each method creating its own adapter. The Get and Fill
' methods pass the table to the adapter's GetBroadcastMessages query, and only the Get methods
' return the dataset. The Display method uses the adapter's DisplayBroadcastMessages query
' instead. Both Save methods send pending changes in two passes, deletions first and then
' additions and edits.
Partial Class BroadcastMessageDataset
    Public Function GetBroadcastMessages() As DataSet
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        taBroadcastMessages.GetBroadcastMessages(Me.BroadcastMessage)
        ' Returns this same instance rather than a copy, so the returned DataSet and the caller's
        ' object share one table.
        Return Me
    End Function
    Public Sub FillBroadcastMessages()
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        taBroadcastMessages.GetBroadcastMessages(Me.BroadcastMessage)
    End Sub
    Public Function GetBroadcastMessageDataset() As DataSet
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        taBroadcastMessages.GetBroadcastMessages(Me.BroadcastMessage)
        Return Me
    End Function
    Public Sub FillBroadcastMessageDataset()
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        taBroadcastMessages.GetBroadcastMessages(Me.BroadcastMessage)
    End Sub
    Public Sub DisplayBroadcastMessageDataset()
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        taBroadcastMessages.DisplayBroadcastMessages(Me.BroadcastMessage)
    End Sub
    Public Overridable Sub SaveBroadcastMessageDataset()
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        ' DataViewRowState.Deleted selects only rows marked for deletion, so removals reach the
        ' database before any insert or update from the second pass.
        Dim rows() As DataRow = Me.BroadcastMessage.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taBroadcastMessages.Update(rows)
        ' Added Or ModifiedCurrent takes new rows and the current values of edited rows, and
        ' leaves unchanged rows out.
        rows = Me.BroadcastMessage.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taBroadcastMessages.Update(rows)
    End Sub
    Public Overridable Sub SaveBroadcastMessages()
        Dim taBroadcastMessages As New BroadcastMessageDatasetTableAdapters.BroadcastMessageTableAdapter
        ' Keeps the same order as SaveBroadcastMessageDataset: deletes go out before inserts and
        ' updates.
        Dim rows() As DataRow = Me.BroadcastMessage.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taBroadcastMessages.Update(rows)
        rows = Me.BroadcastMessage.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taBroadcastMessages.Update(rows)
    End Sub

    Partial Public Class BroadcastMessageRow

    End Class

    Partial Class BroadcastMessageDataTable

        Private Sub BroadcastMessageDataTable_ColumnChanging(sender As System.Object, e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.StartDtTmColumn.ColumnName) Then
            End If

        End Sub

    End Class



End Class
