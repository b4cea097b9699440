''' <summary>
''' Checks the WICEntities object context against the database. The first test seeds message types,
''' message logs, a response, a file sequence and a redemption transaction with raw SQL. It then
''' queries the entity sets, a view that joins a log with its type and response, and the link
''' between a log and its responses. The second test adds, changes and deletes rows with
''' SaveChanges, using a new context each time so every step reads from the database.
''' </summary>
Public Class WICEntitiesTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    <Fact>
    Public Sub QueriesTheEntitySetsTheViewAndTheAssociation()
        Dim log As Guid = Guid.NewGuid(), response As Guid = Guid.NewGuid(), incident As Guid = Guid.NewGuid()
        Dim since As DateTimeOffset = DateTimeOffset.Now.AddHours(-1)
        Db.Execute(Db.Wic, "INSERT INTO EBTMessageTypeCode (ID, EBTMessageTypeCd, EBTMessageTypeDc, MessageQueryIn, MessageResendIn, DisplaySeqNr, Status, InsertStfpID, InsertDt) VALUES " &
                   "(@p0, 'BALQ', 'Balance query', 1, 0, 2, 'A', @p2, GETDATE()), (@p1, 'BENA', 'Benefit add', 0, 1, 1, 'A', @p2, GETDATE()), (@p3, 'OLDX', 'Retired', 0, 0, 0, 'I', @p2, GETDATE())",
                   Guid.NewGuid(), Guid.NewGuid(), Db.Staff, Guid.NewGuid())
        Dim addLog As String = "INSERT INTO EBTMessageLog (ID, Incf_ID, EconomicUnitNr, EBTMessageTypeCd, EBTMessageDt, EBTMessageContentsXML, InsertStfpID, InsertDt) VALUES (@p0, @p1, 9876543210123, 'BENA', @p2, '<add/>', @p3, GETDATE())"
        Db.Execute(Db.Wic, addLog, log, incident, DateTimeOffset.Now, Db.Staff)
        ' Half an hour before "since", though at +14:00 its clock reads later.
        Db.Execute(Db.Wic, addLog, Guid.NewGuid(), incident, since.AddMinutes(-30).ToOffset(TimeSpan.FromHours(14)), Db.Staff)
        ' The response belongs only to the first log.
        Db.Execute(Db.Wic, "INSERT INTO EBTMessageLogResponse (ID, EBTML_ID, DispositionDt, DispositionCd, DispositionText, InsertStfpID, InsertDt) VALUES (@p0, @p1, @p2, 'OK', 'Accepted', @p3, GETDATE())",
                   response, log, DateTimeOffset.Now, Db.Staff)
        Db.Execute(Db.Wic, "INSERT INTO EBTOnlineFileSequence (ID, BatchCd, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, NextID) VALUES (@p0, 'QUERY-BATCH', @p1, GETDATE(), @p1, GETDATE(), 41)", Guid.NewGuid(), Db.Staff)
        Db.Execute(Db.Wic, "INSERT INTO UniqueRedemptionTransaction (ID, IDFromHost, TransactionTypeCd, FileName, InsertStfpID, InsertDt) VALUES (@p0, 'HOST-77', 'RDMP', 'day.txt', @p1, GETDATE())", Guid.NewGuid(), Db.Staff)

        Using context As New WICEntities()
            ' Filtering to these two codes keeps other rows in the shared database out of the
            ' result.
            Assert.Equal({"BENA", "BALQ"}, context.EBTMessageTypeCodes.Where(Function(t) t.Status = "A" AndAlso (t.EBTMessageTypeCd = "BENA" OrElse t.EBTMessageTypeCd = "BALQ")).OrderBy(Function(t) t.DisplaySeqNr).Select(Function(t) t.EBTMessageTypeCd).ToArray())
            Assert.Equal(41, context.EBTOnlineFileSequences.Single(Function(s) s.BatchCd = "QUERY-BATCH").NextID)
            Assert.Equal("day.txt", context.UniqueRedemptionTransactions.Single(Function(t) t.IDFromHost = "HOST-77").FileName)

            Dim view As vw_GetSAEBTMessageLogs = context.vw_GetSAEBTMessageLogs.Single(Function(v) v.ID = log)
            Assert.Equal(response, view.EMLR_ID)
            Assert.Equal("Benefit add", view.EBTMessageTypeDc)
            Assert.Equal(9876543210123L, view.EconomicUnitNr)
            Assert.Equal("Accepted", view.DispositionText)

            ' The second log is earlier than "since" as an instant, so it must not match. If clock
            ' readings were compared instead, Single would find two rows and throw.
            Dim entity As EBTMessageLogEntity = context.EBTMessageLogEntities.Single(Function(l) l.Incf_ID = incident AndAlso l.EBTMessageDt > since)
            Assert.Equal(log, entity.ID)
            Assert.Equal({response}, entity.EBTMessageLogResponses.Select(Function(r) r.ID).ToArray())
            ' The response leads back to the same tracked log instance, not a copy.
            Assert.Same(entity, entity.EBTMessageLogResponses.Single().EBTMessageLog)
        End Using
    End Sub

    <Fact>
    Public Sub AddsChangesAndDeletesThroughSaveChanges()
        Dim log As Guid = Guid.NewGuid(), sequence As Guid = Guid.NewGuid()
        Dim sent As New DateTimeOffset(2026, 6, 1, 10, 30, 0, TimeSpan.FromHours(-5))
        Using context As New WICEntities()
            ' The response is attached through the navigation collection, so adding the log also
            ' adds the response.
            Dim entity As EBTMessageLogEntity = EBTMessageLogEntity.CreateEBTMessageLogEntity(log, Guid.NewGuid(), "BALQ", sent, "<query/>", Db.Staff, DateTime.Now)
            entity.EBTMessageLogResponses.Add(New EBTMessageLogResponseEntity() With {.ID = Guid.NewGuid(), .DispositionDt = sent.AddMinutes(1), .DispositionCd = "OK", .InsertStfpID = Db.Staff, .InsertDt = DateTime.Now})
            context.AddToEBTMessageLogEntities(entity)
            context.AddToEBTOnlineFileSequences(EBTOnlineFileSequence.CreateEBTOnlineFileSequence(sequence, "SAVE-BATCH", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now, 1))
            ' Three rows are saved: the log, its response and the sequence.
            Assert.Equal(3, context.SaveChanges())
        End Using

        Using context As New WICEntities()
            ' Include loads the responses in the same query.
            Dim entity As EBTMessageLogEntity = context.EBTMessageLogEntities.Include("EBTMessageLogResponses").Single(Function(l) l.ID = log)
            ' The -05:00 value must come back as the same instant.
            Assert.Equal(sent, entity.EBTMessageDt)
            Assert.Equal("OK", entity.EBTMessageLogResponses.Single().DispositionCd)
            ' The change and the delete are sent together by one SaveChanges.
            context.EBTOnlineFileSequences.Single(Function(s) s.ID = sequence).NextID = 2
            context.DeleteObject(entity.EBTMessageLogResponses.Single())
            context.SaveChanges()
        End Using

        ' A fresh context reads from the database instead of from tracked objects.
        Using context As New WICEntities()
            Assert.Equal(2, context.EBTOnlineFileSequences.Single(Function(s) s.ID = sequence).NextID)
            Assert.Empty(context.EBTMessageLogResponseEntities.Where(Function(r) r.EBTML_ID = log))
        End Using
    End Sub
End Class
