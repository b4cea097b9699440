''' <summary>
''' Calls SystemAdminUtilityData methods directly and checks their effects on the WIC and sync
''' databases with plain SQL. The shared helpers write family links and sync sessions straight into
''' the tables, so each fact works on rows it owns under its own agency number. The
''' disconnected-server fact depends on call order: check, set up, check again, deactivate, check.
''' </summary>
Public Class SystemAdminUtilityDataTests
    ''' <summary>
    ''' A new class instance is built for each fact, so every fact gets its own helper.
    ''' </summary>
    Private ReadOnly helper As New SystemAdminUtilityData()

    Public Sub New()
        Db.EnsureStarted()
    End Sub

    Private Shared Function AddFamilyLink(clinic As Guid) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' Each link points to a new random family, so the two links are distinct rows.
        Db.Execute(Db.Wic, "INSERT INTO FamilyClinic (ID, Cln_ID, BFam_ID, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, EffectiveDt) VALUES (@p0, @p1, @p2, @p3, GETDATE(), @p3, GETDATE(), @p4)",
                   id, clinic, Guid.NewGuid(), Db.Staff, DateTimeOffset.Now)
        Return id
    End Function

    ''' <summary>Puts in a synchronization session of a new laptop of the agency's sync group.</summary>
    Public Shared Function AddSession(agency As Short, started As DateTime, Optional ended As DateTime? = Nothing) As Guid
        ' Each session gets its own group and laptop. The start time fills SynchStartDt and
        ' StartUploadDt, and the optional end fills EndUploadDt and both download times, staying
        ' NULL when it is omitted.
        Dim group As Guid = Guid.NewGuid(), laptop As Guid = Guid.NewGuid(), session As Guid = Guid.NewGuid()
        Db.Execute(Db.WicSync, "INSERT INTO SyncGroup (ID, FFLocalAgencyID, Status, InsertDt) VALUES (@p0, @p1, 'A', GETDATE())", group, agency)
        Db.Execute(Db.WicSync, "INSERT INTO Laptop (ID, SG_ID, MSDEInstanceNm, Active, ScheduleOffset, LocalAccntNm, LocalAccntID, LocalAccntPW, SAAccntPW, InsertStfpID, InsertDt, Status) " &
                   "VALUES (@p0, @p1, 'LAPTOP', 1, 0, '', '', '', '', @p2, GETDATE(), 'A')", laptop, group, Db.Staff)
        Db.Execute(Db.WicSync, "INSERT INTO SynchronizationLog (ID, LAP_ID, UserID, SynchStartDt, StartUploadDt, EndUploadDt, StartDownloadDt, EndDownloadDt) VALUES (@p0, @p1, 'user', @p2, @p2, @p3, @p3, @p3)",
                   session, laptop, started, ended)
        Return session
    End Function

    <Fact>
    Public Sub TransfersTheFamiliesOfAClinic()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(301, "Transfer agency")
        Dim oldClinic As Guid = LocalAgenciesTests.AddClinic(agency, 301, 30101, "Old")
        Dim newClinic As Guid = LocalAgenciesTests.AddClinic(agency, 301, 30102, "New")
        Dim links As Guid() = {AddFamilyLink(oldClinic), AddFamilyLink(oldClinic)}

        helper.TransferClinicFamilies(oldClinic, newClinic, Db.Staff)

        Assert.Equal(0, Db.Query(Db.Wic, "SELECT ID FROM FamilyClinic WHERE Cln_ID = @p0", oldClinic).Rows.Count)
        ' The same link IDs now belong to the new clinic, so the rows are moved rather than
        ' recreated.
        Assert.Equal(links.OrderBy(Function(g) g), Db.Query(Db.Wic, "SELECT ID FROM FamilyClinic WHERE Cln_ID = @p0", newClinic).Rows.Cast(Of DataRow).Select(Function(r) CType(r(0), Guid)).OrderBy(Function(g) g))
    End Sub

    <Fact>
    Public Sub ReservesFINumbersInBlocks()
        ' Worked example: if first is 100, this block holds 100–104 and the next call starts at
        ' 105 for 105–107. LastFINr then holds 107, the last number handed out.
        Dim first As Integer = helper.GetFINumbers(5)
        Assert.Equal(first + 5, helper.GetFINumbers(3))
        Assert.Equal(first + 7, CInt(Db.Query(Db.Wic, "SELECT LastFINr FROM FINumber").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub CachesAStaffPersonAtClinicsOrAgencies()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(401, "Cache agency")
        Dim clinic As Guid = LocalAgenciesTests.AddClinic(agency, 401, 40101, "Cached")
        Dim staff As Guid = Guid.NewGuid()

        ' The dictionary form writes a row with both clinic and agency, and the list form writes
        ' an agency-only row, so ORDER BY puts the NULL Cln_ID first.
        helper.UpdateStaffPersonCache(New Dictionary(Of Guid, Guid) From {{clinic, agency}}, staff)
        helper.UpdateStaffPersonCache(New List(Of Guid) From {agency}, staff)

        Dim rows As DataTable = Db.Query(Db.Wic, "SELECT LA_ID, Cln_ID FROM StaffPersonCache WHERE Stfp_ID = @p0 ORDER BY Cln_ID", staff)
        Assert.Equal(2, rows.Rows.Count)
        Assert.True(rows.Rows.Cast(Of DataRow).All(Function(r) CType(r("LA_ID"), Guid) = agency))
        Assert.Equal({DBNull.Value, CObj(clinic)}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("Cln_ID")).ToArray())
    End Sub

    <Fact>
    Public Sub SetsUpChecksAndDeactivatesADisconnectedServer()
        ' Before any setup, agency 501 checks with Status "1"; after setup it checks with "0".
        Assert.Equal("1", helper.PerformNDTValidationChecks(501, 0, False)("Status"))

        Dim setUp As Dictionary(Of String, String) = helper.SetDisconnectedOrNDTServer(501, 0, True, False, "2", "SERVER501")
        Assert.Equal("0", setUp("Status"))

        Dim checked As Dictionary(Of String, String) = helper.PerformNDTValidationChecks(501, 0, False)
        Assert.Equal("0", checked("Status"))
        ' The check returns the same activation and authorization keys that setup produced.
        Assert.Equal(setUp("ActivationKey"), checked("ActivationKey"))
        Assert.Equal(setUp("AuthorizationKey"), checked("AuthorizationKey"))

        ' Calling again with False deactivates the server, after which the check returns "1" as
        ' before.
        Assert.Equal("0", helper.SetDisconnectedOrNDTServer(501, 0, False, False, "2", Nothing)("Status"))
        Assert.Equal("1", helper.PerformNDTValidationChecks(501, 0, False)("Status"))
    End Sub

    <Fact>
    Public Sub ListsTheAuthorizationKeysInAgencyAndClinicOrder()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(601, "Keys agency")
        ' Clinic 60102 is added before 60101, and the clinic without a key must be left out.
        LocalAgenciesTests.AddClinic(agency, 601, 60102, "Second", authorizationKey:="BBBB")
        LocalAgenciesTests.AddClinic(agency, 601, 60101, "First", authorizationKey:="AAAA")
        LocalAgenciesTests.AddClinic(agency, 601, 60103, "Without key")

        Dim keys As DataTable = helper.GetAllAuthorizationKeys().Tables("Clinic")
        ' Integer division by 100 turns clinic numbers 601xx into the agency number 601.
        Dim mine As DataRow() = keys.Rows.Cast(Of DataRow).Where(Function(r) CInt(r("FFClinicID")) \ 100 = 601).ToArray()
        Assert.Equal({"AAAA", "BBBB"}, mine.Select(Function(r) CStr(r("AuthorizationKey"))))
        Assert.Equal("Keys agency", mine(0)("Name"))
    End Sub

    <Fact>
    Public Sub RefreshesTheSyncListOfAPeriod()
        Dim inside As Guid = AddSession(701, New DateTime(2026, 3, 10, 9, 0, 0), New DateTime(2026, 3, 10, 9, 5, 0))
        Dim outside As Guid = AddSession(701, New DateTime(2026, 3, 20, 9, 0, 0))

        Dim summary As DataTable = helper.RefreshSyncList(New DateTime(2026, 3, 9), New DateTime(2026, 3, 11)).Tables("SyncSummary")
        Dim ids As Guid() = summary.Rows.Cast(Of DataRow).Select(Function(r) CType(r("LS_ID"), Guid)).ToArray()
        Assert.Contains(inside, ids)
        Assert.DoesNotContain(outside, ids)

        ' Starts at 12:00:00.250. With an end bound of 12:00:00.500 it must still be included, so
        ' the end bound may not be cut down to the whole second.
        Dim withinTheSecond As Guid = AddSession(701, New DateTime(2026, 3, 11, 12, 0, 0, 250))
        Dim upToNow As DataTable = helper.RefreshSyncList(New DateTime(2026, 3, 11), New DateTime(2026, 3, 11, 12, 0, 0, 500)).Tables("SyncSummary")
        Assert.Contains(withinTheSecond, upToNow.Rows.Cast(Of DataRow).Select(Function(r) CType(r("LS_ID"), Guid)))
    End Sub

    <Fact>
    Public Sub GivesASessionsEventsErrorsOrBothByDate()
        Dim session As Guid = AddSession(801, DateTime.Now)
        Dim start As DateTime = DateTime.Today.AddHours(8)
        Db.Execute(Db.WicSync, "INSERT INTO SynchronizationLogDetail (LS_ID, Dt, EventMessage) VALUES (@p0, @p1, 'started'), (@p0, @p2, 'finished')", session, start, start.AddMinutes(2))
        Db.Execute(Db.WicSync, "INSERT INTO SynchronizationLogError (LS_ID, Dt, ErrorMessage) VALUES (@p0, @p1, 'failed once')", session, start.AddMinutes(1))

        ' Events and errors are merged by time: started at 08:00, failed once at 08:01, finished
        ' at 08:02.
        Dim messages = Function(events As Boolean, errors As Boolean) helper.GetSyncLogDetailsAndErrors(session.ToString(), events, errors).Tables("SyncDetails").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Message"))).ToArray()
        Assert.Equal({"started", "finished"}, messages(True, False))
        Assert.Equal({"failed once"}, messages(False, True))
        Assert.Equal({"started", "failed once", "finished"}, messages(True, True))
    End Sub

    <Fact>
    Public Sub FillsACallersCommandIntoTheNamedTable()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(901, "Dataset agency")
        ' The caller builds the command and its connection from GetSqlConnectionString. GetDataset
        ' fills the result into a table named by its second argument.
        Dim command As New SqlCommand("SELECT Name FROM LocalAgency WHERE ID = @id", New SqlConnection(helper.GetSqlConnectionString()))
        command.Parameters.AddWithValue("@id", agency)

        Dim ds As DataSet = helper.GetDataset(command, "Agencies")
        Assert.Equal("Dataset agency", ds.Tables("Agencies").Rows(0)("Name"))
    End Sub
End Class
