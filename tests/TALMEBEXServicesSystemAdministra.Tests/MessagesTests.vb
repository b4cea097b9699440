''' <summary>
''' Round-trips message rows through the Messages dataset's own save and load methods. Rows built by
''' AddMessage are saved, and a fresh dataset loaded with GetMessagesDataset must hold only those
''' not yet expired, with a null expiry counting as never expiring. AcceptChanges after the first
''' save lets the same dataset later send a title change and a delete, which a FillMessagesDataset
''' reload confirms.
''' </summary>
Public Class MessagesTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    ''' <summary>
    ''' Sets every column. ExpirationDt and BusinessServiceCd are set to null through their Set…Null
    ''' methods, and PostedDt is five days back, so only the expiry decides whether a message loads.
    ''' </summary>
    Private Shared Function AddMessage(ds As Messages, title As String, expiresInDays As Integer?) As Messages.MessageRow
        Dim row As Messages.MessageRow = ds.Message.NewMessageRow()
        row.ID = Guid.NewGuid()
        row.Title = title
        row.CategoryCd = "GENL"
        row.HighPriorityIn = False
        row.PostedDt = DateTimeOffset.Now.AddDays(-5)
        If expiresInDays.HasValue Then row.ExpirationDt = DateTimeOffset.Now.AddDays(expiresInDays.Value) Else row.SetExpirationDtNull()
        row.Body = "Body of " & title
        row.SetBusinessServiceCdNull()
        row.InsertStfpID = Db.Staff
        row.InsertDt = DateTime.Now
        row.ModifyStfpID = Db.Staff
        row.ModifyDt = DateTime.Now
        ds.Message.AddMessageRow(row)
        Return row
    End Function

    <Fact>
    Public Sub LoadsUnexpiredMessagesAndSavesChanges()
        Dim ds As New Messages()
        Dim expired As Guid = AddMessage(ds, "Expired", -3).ID
        Dim open As Messages.MessageRow = AddMessage(ds, "Open", 2)
        Dim endless As Guid = AddMessage(ds, "Endless", Nothing).ID
        ' Its clock reads yesterday 01:00, but at +05:00 it expired before yesterday began (+00:00).
        Dim expiredByOffset As Messages.MessageRow = AddMessage(ds, "Expired at +05:00", Nothing)
        ' Worked example: with today 10 March, yesterday's midnight read as UTC minus four hours
        ' is 8 March 20:00 UTC, which shows as 9 March 01:00+05:00.
        expiredByOffset.ExpirationDt = New DateTimeOffset(DateTime.Today.AddDays(-1).Ticks, TimeSpan.Zero).AddHours(-4).ToOffset(TimeSpan.FromHours(5))
        ds.SaveMessagesDataset()
        ds.AcceptChanges()

        Dim loaded As New Messages()
        ' The load fills the dataset it is called on and returns that same instance.
        Assert.Same(loaded, loaded.GetMessagesDataset())
        Assert.Null(loaded.Message.FindByID(expired))
        Assert.Null(loaded.Message.FindByID(expiredByOffset.ID))
        Assert.NotNull(loaded.Message.FindByID(open.ID))
        ' A message with no expiry loads, and its ExpirationDt stays null.
        Assert.True(loaded.Message.FindByID(endless).IsExpirationDtNull())

        open.Title = "Open, changed"
        ds.Message.FindByID(endless).Delete()
        ds.SaveMessagesDataset()

        Dim reloaded As New Messages()
        reloaded.FillMessagesDataset()
        Assert.Equal("Open, changed", reloaded.Message.FindByID(open.ID).Title)
        Assert.Null(reloaded.Message.FindByID(endless))
    End Sub
End Class
