''' <summary>
''' Saves broadcast messages whose start and end lie some days from now, then checks which ones each
''' loading method brings back. It also checks that edits and deletes reach the database, and that
''' editing a row deleted behind the dataset's back fails.
''' </summary>
Public Class BroadcastMessageDatasetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    ''' <summary>
    ''' Start and end are whole days from one shared instant, so a negative pair such as -10 and -3
    ''' gives a message that has already ended.
    ''' </summary>
    Private Shared Function AddMessage(ds As BroadcastMessageDataset, title As String, startDays As Integer, endDays As Integer) As Guid
        Dim now As DateTimeOffset = DateTimeOffset.Now
        Return ds.BroadcastMessage.AddBroadcastMessageRow(Guid.NewGuid(), title, "Body of " & title, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now, now.AddDays(startDays), now.AddDays(endDays)).ID
    End Function

    <Fact>
    Public Sub LoadsMessagesNotEndedAndDisplaysTheCurrentOnes()
        Dim saved As New BroadcastMessageDataset()
        Dim ended As Guid = AddMessage(saved, "Ended", -10, -3)
        Dim current As Guid = AddMessage(saved, "Current", -1, 1)
        Dim future As Guid = AddMessage(saved, "Future", 5, 10)
        saved.SaveBroadcastMessageDataset()

        Dim loaded As New BroadcastMessageDataset()
        Assert.Same(loaded, loaded.GetBroadcastMessages())
        ' Loading drops the message that has ended but keeps both the current one and the one
        ' still to come.
        Assert.Null(loaded.BroadcastMessage.FindByID(ended))
        Assert.NotNull(loaded.BroadcastMessage.FindByID(current))
        Assert.NotNull(loaded.BroadcastMessage.FindByID(future))

        Dim shown As New BroadcastMessageDataset()
        ' Display keeps only the message running now: -1 to +1 days qualifies, while +5 to +10
        ' does not.
        shown.DisplayBroadcastMessageDataset()
        Assert.NotNull(shown.BroadcastMessage.FindByID(current))
        Assert.Null(shown.BroadcastMessage.FindByID(future))
        Assert.Null(shown.BroadcastMessage.FindByID(ended))
    End Sub

    <Fact>
    Public Sub SavesChangesAndDeletes()
        Dim ds As New BroadcastMessageDataset()
        Dim id As Guid = AddMessage(ds, "Saved", 0, 2)
        ds.SaveBroadcastMessages()
        ' Marks the saved row unchanged, so the title edit below is the only change left for the
        ' next save to send.
        ds.AcceptChanges()
        ds.BroadcastMessage.FindByID(id).Title = "Changed"
        ds.SaveBroadcastMessageDataset()
        ds.AcceptChanges()

        Dim loaded As New BroadcastMessageDataset()
        loaded.FillBroadcastMessages()
        Assert.Equal("Changed", loaded.BroadcastMessage.FindByID(id).Title)
        Assert.Equal(ds.BroadcastMessage.FindByID(id).StartDtTm, loaded.BroadcastMessage.FindByID(id).StartDtTm)

        ds.BroadcastMessage.FindByID(id).Delete()
        ds.SaveBroadcastMessageDataset()
        Assert.Equal(0, Db.Query(Db.Wic, "SELECT ID FROM BroadcastMessage WHERE ID = @p0", id).Rows.Count)
    End Sub

    <Fact>
    Public Sub ChangingARowDeletedMeanwhileIsAConcurrencyError()
        Dim ds As New BroadcastMessageDataset()
        Dim id As Guid = AddMessage(ds, "Gone", 0, 2)
        ds.SaveBroadcastMessageDataset()
        ds.AcceptChanges()
        ' The row goes from the database while the dataset still holds it as unchanged.
        Db.Execute(Db.Wic, "DELETE FROM BroadcastMessage WHERE ID = @p0", id)

        ds.BroadcastMessage.FindByID(id).Title = "Too late"
        Assert.Throws(Of DBConcurrencyException)(Sub() ds.SaveBroadcastMessageDataset())
    End Sub
End Class
