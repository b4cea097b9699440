''' <summary>
''' Tests three datasets over the synchronization and batch logs. SynchLogResultDataset, filled for
''' a date range, must give each session with its upload duration, sync flag, error count and merged
''' detail rows, plus the clinics open in that range. BatchLogResultDataset filters one batch code
''' by separate date and time-of-day bounds. UnappliedDeltaDataset lists the unprocessed laptop
''' diffgrams of one dataset name and saves an update, a delete and an insert. Sessions come from
''' SystemAdminUtilityDataTests.AddSession and clinics from LocalAgenciesTests.
''' </summary>
Public Class SyncAndBatchLogTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    <Fact>
    Public Sub GivesTheSessionsOfAPeriodWithTheirDetailsAndTheOpenClinics()
        ' Upload runs from 09:00:00 to 09:02:30, so the expected UploadDuration is 150 seconds.
        Dim inside As Guid = SystemAdminUtilityDataTests.AddSession(1501, New DateTime(2025, 2, 10, 9, 0, 0), New DateTime(2025, 2, 10, 9, 2, 30))
        ' No end time, and the start is late on the range's last day. Because it is expected in,
        ' the end date must cover that whole day, while one second past midnight falls outside.
        Dim unfinished As Guid = SystemAdminUtilityDataTests.AddSession(1501, New DateTime(2025, 2, 11, 23, 0, 0))
        Dim outside As Guid = SystemAdminUtilityDataTests.AddSession(1501, New DateTime(2025, 2, 12, 0, 0, 1))
        Db.Execute(Db.WicSync, "INSERT INTO SynchronizationLogDetail (LS_ID, Dt, EventMessage) VALUES (@p0, @p1, 'upload done')", inside, New DateTime(2025, 2, 10, 9, 1, 0))
        Db.Execute(Db.WicSync, "INSERT INTO SynchronizationLogError (LS_ID, Dt, ErrorMessage) VALUES (@p0, @p1, 'timeout')", unfinished, New DateTime(2025, 2, 11, 23, 5, 0))
        Dim agency As Guid = LocalAgenciesTests.AddAgency(1501, "Log agency")
        LocalAgenciesTests.AddClinic(agency, 1501, 150101, "Open clinic", New DateTimeOffset(2024, 1, 1, 0, 0, 0, TimeSpan.Zero))
        ' This clinic's date lies after the range, and only 150101 is expected among the open
        ' clinics.
        LocalAgenciesTests.AddClinic(agency, 1501, 150102, "Later clinic", New DateTimeOffset(2025, 6, 1, 0, 0, 0, TimeSpan.Zero))

        Dim ds As New SynchLogResultDataset()
        ds.GetSynchLogResult(New DateTime(2025, 2, 10), New DateTime(2025, 2, 11))

        ' Filtered to agency 1501 because other tests add sessions to the same log, then keyed by
        ' session ID.
        Dim sessions = ds.SynchLogResult.Where(Function(r) r.FFLocalAgencyID = 1501).ToDictionary(Function(r) r.LS_ID)
        Assert.Equal({inside, unfinished}.OrderBy(Function(g) g), sessions.Keys.OrderBy(Function(g) g))
        Assert.Equal(150, sessions(inside).UploadDuration)
        Assert.Equal("Yes", sessions(inside).Synch)
        Assert.Equal("No", sessions(unfinished).Synch)
        Assert.Equal(1, sessions(unfinished).NbrOfErrors)
        Assert.Equal("upload done", sessions(inside).GetSynchronizationLogDetailRows().Single().EventMessage)
        ' The session's error shows up among its detail rows with MessageType "Error".
        Assert.Equal("Error", sessions(unfinished).GetSynchronizationLogDetailRows().Single().MessageType)
        Assert.Equal({150101}, ds.OpenClinic.Where(Function(c) c.FFLocalAgencyID = 1501).Select(Function(c) c.FFClinicID))
        Assert.DoesNotContain(outside, ds.SynchLogResult.Select(Function(r) r.LS_ID))

        Dim withoutDates As New SynchLogResultDataset()
        ' With no dates, both tables must stay empty rather than list every session.
        withoutDates.GetSynchLogResult(Nothing, Nothing)
        Assert.Empty(withoutDates.SynchLogResult)
        Assert.Empty(withoutDates.OpenClinic)
    End Sub

    <Fact>
    Public Sub GivesOneBatchsEntriesInsideTheDateTimeWindow()
        Dim add = Function(batch As String, at As DateTime) As Guid
                      Dim id As Guid = Guid.NewGuid()
                      Db.Execute(Db.Wic, "INSERT INTO BatchLog (ID, BatchCd, RecordCd, InsertDt, Detail) VALUES (@p0, @p1, 'REC', @p2, 'entry')", id, batch, at)
                      Return id
                  End Function
        ' Boundary cases: 07:59 on 1 April and 18:00:01 on 2 April fall just outside. 08:00:00 on
        ' 1 April and 17:30 on 2 April fall inside.
        Dim early As Guid = add("EBT-NIGHTLY", New DateTime(2025, 4, 1, 7, 59, 0))
        Dim first As Guid = add("EBT-NIGHTLY", New DateTime(2025, 4, 1, 8, 0, 0))
        Dim second As Guid = add("EBT-NIGHTLY", New DateTime(2025, 4, 2, 17, 30, 0))
        Dim late As Guid = add("EBT-NIGHTLY", New DateTime(2025, 4, 2, 18, 0, 1))
        Dim other As Guid = add("FI-REDEEM", New DateTime(2025, 4, 1, 12, 0, 0))

        Dim ds As New BatchLogResultDataset()
        ' Dates and times are separate arguments. The times carry a 1900-01-01 date, so only their
        ' time of day counts, giving the window 1 April 08:00 to 2 April 18:00. The entry at
        ' exactly 08:00 is expected, so the lower bound is inclusive.
        ds.GetBatchLogResult("EBT-NIGHTLY", New DateTime(2025, 4, 1), New DateTime(1900, 1, 1, 8, 0, 0), New DateTime(2025, 4, 2), New DateTime(1900, 1, 1, 18, 0, 0))

        ' The order is checked too, earliest entry first, and the other batch code's entry must be
        ' absent.
        Assert.Equal({first, second}, ds.BatchLogResult.Select(Function(r) r.ID))
    End Sub

    <Fact>
    Public Sub GivesAndSavesTheUnappliedDeltasOfADataset()
        Dim session As Guid = SystemAdminUtilityDataTests.AddSession(1601, DateTime.Now)
        Db.Execute(Db.WicSync, "INSERT INTO SynchronizationLogError (LS_ID, Dt, ErrorMessage) VALUES (@p0, GETDATE(), 'apply failed')", session)
        ' Over 5000 bytes, so a partial read of the diffgram fails the comparison.
        Dim diffgram As Byte() = Text.Encoding.UTF8.GetBytes("<diffgr:diffgram>" & New String("x"c, 5000) & "</diffgr:diffgram>")
        Dim add = Function(dataset As String, processed As DateTime?) As Guid
                      Dim id As Guid = Guid.NewGuid()
                      Db.Execute(Db.WicSync, "INSERT INTO LaptopDiffgram (ID, DatasetNm, DatasetVersion, Diffgram, LaptopMachNm, LS_ID, InsertDt, ProcessedDt, UpdateDt) VALUES (@p0, @p1, '1.0', @p2, 'LAPTOP', @p3, GETDATE(), @p4, GETDATE())",
                                 id, dataset, diffgram, session, processed)
                      Return id
                  End Function
        Dim pending As Guid = add("FamilyDataset", Nothing)
        Dim toDelete As Guid = add("FamilyDataset", Nothing)
        ' Already processed, like the ClinicDataset row below, so neither may appear in the
        ' FamilyDataset listing.
        add("FamilyDataset", DateTime.Now)
        add("ClinicDataset", Nothing)

        Dim ds As New UnappliedDeltaDataset()
        ds.GetUnappliedDeltas("FamilyDataset")
        Assert.Equal({pending, toDelete}.OrderBy(Function(g) g), ds.LaptopDiffgram.Select(Function(r) r.ID).OrderBy(Function(g) g))
        Dim row As UnappliedDeltaDataset.LaptopDiffgramRow = ds.LaptopDiffgram.FindByID(pending)
        Assert.Equal(diffgram, row.Diffgram)
        ' Description comes from the session's SynchronizationLogError message and FFLocalAgencyID
        ' from its sync group, both reached through LS_ID.
        Assert.Equal("apply failed", row.Description)
        Assert.Equal(1601, row.FFLocalAgencyID)

        ' Once saved, the processed row drops out of the next listing.
        row.ProcessedDt = DateTime.Now
        ds.LaptopDiffgram.FindByID(toDelete).Delete()
        Dim added As UnappliedDeltaDataset.LaptopDiffgramRow = ds.LaptopDiffgram.NewLaptopDiffgramRow()
        added.ID = Guid.NewGuid()
        added.DatasetNm = "FamilyDataset"
        added.DatasetVersion = "1.1"
        added.Diffgram = New Byte() {1, 2, 3}
        added.InsertDt = DateTime.Now
        added.UpdateDt = DateTime.Now
        ds.LaptopDiffgram.AddLaptopDiffgramRow(added)
        ds.SaveUnappliedDeltaDataset()

        Dim reloaded As New UnappliedDeltaDataset()
        reloaded.GetUnappliedDeltas("FamilyDataset")
        ' Only the newly added row is left: it has no ProcessedDt, the other is now processed, and
        ' the third is deleted.
        Assert.Equal({added.ID}, reloaded.LaptopDiffgram.Select(Function(r) r.ID))
        Assert.Equal(0, Db.Query(Db.WicSync, "SELECT ID FROM LaptopDiffgram WHERE ID = @p0", toDelete).Rows.Count)
    End Sub
End Class
