''' <summary>
''' Round-trips sync groups, laptops and laptop initializations through SynchAdminDataset and checks
''' what its loads return. Saving a new group fills in its GroupID, which the test matches against
''' the database. GetSynchAdminDataset is expected to give only the newest laptop per group and only
''' the newest initialization, while the table adapters' own Get methods return every row. Both
''' paths list a disconnected clinic only while its status has not ended. A final save deletes
''' children and parents together.
''' </summary>
Public Class SynchAdminDatasetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    Private Shared Function AddLaptop(ds As SynchAdminDataset, group As SynchAdminDataset.SyncGroupRow, status As String, inserted As DateTime) As SynchAdminDataset.LaptopRow
        ' The laptop is tied to the given group row, so SG_ID comes through the relation. The
        ' insert time decides which laptop counts as the latest.
        Return ds.Laptop.AddLaptopRow(Guid.NewGuid(), group, "SERVER", 1, 2, "account", "id", "pw", "sa", Db.Staff, inserted, status)
    End Function

    Private Shared Function AddInitialization(ds As SynchAdminDataset, laptop As SynchAdminDataset.LaptopRow, inserted As DateTime) As SynchAdminDataset.LaptopInitializationRow
        Return ds.LaptopInitialization.AddLaptopInitializationRow(Guid.NewGuid(), laptop, "ABC123", DateTime.Today.AddDays(1), DateTime.Today, False, "PATH=x", "K1K1", 0, 0, 0, 0, "A", Db.Staff, inserted)
    End Function

    <Fact>
    Public Sub SavesGroupsLaptopsAndInitializationsAndReadsThemBack()
        Dim ds As New SynchAdminDataset()
        Dim group As SynchAdminDataset.SyncGroupRow = ds.SyncGroup.AddSyncGroupRow(Guid.NewGuid(), 1401, DateTime.Now, "A", 140101)
        Dim older As SynchAdminDataset.LaptopRow = AddLaptop(ds, group, "A", DateTime.Now.AddDays(-2))
        Dim latest As SynchAdminDataset.LaptopRow = AddLaptop(ds, group, "A", DateTime.Now.AddDays(-1))
        AddInitialization(ds, older, DateTime.Now.AddDays(-2))
        AddInitialization(ds, latest, DateTime.Now.AddHours(-5))
        Dim current As SynchAdminDataset.LaptopInitializationRow = AddInitialization(ds, latest, DateTime.Now.AddHours(-1))
        ds.SaveSynchAdminDataset()
        ' GroupID is not among the values passed, so a positive value here shows the save wrote it
        ' back into the row.
        Assert.True(group.GroupID > 0)
        Assert.Equal(group.GroupID, CShort(Db.Query(Db.WicSync, "SELECT GroupID FROM SyncGroup WHERE ID = @p0", group.ID).Rows(0)(0)))
        ds.AcceptChanges()

        Dim agency As Guid = LocalAgenciesTests.AddAgency(1401, "Sync agency")
        Dim ndt As Guid = LocalAgenciesTests.AddClinic(agency, 1401, 140101, "NDT clinic")
        Db.Execute(Db.Wic, "UPDATE Clinic SET DisconnectedClinicIn = 1 WHERE ID = @p0", ndt)
        Dim closed As Guid = LocalAgenciesTests.AddClinic(agency, 1401, 140102, "Closed clinic")
        ' Both clinics are disconnected, but this one's StatusEndDt is three days past, so only
        ' the first is expected in SynchClinic.
        Db.Execute(Db.Wic, "UPDATE Clinic SET DisconnectedClinicIn = 1, StatusEndDt = @p1 WHERE ID = @p0", closed, DateTimeOffset.Now.AddDays(-3))

        Dim loaded As New SynchAdminDataset()
        Assert.Same(loaded, loaded.GetSynchAdminDataset())
        Assert.Equal(group.GroupID, loaded.SyncGroup.FindByID(group.ID).GroupID)
        ' The group has two laptops, yet Single expects one: the one inserted a day ago, not two.
        Assert.Equal(latest.ID, loaded.Laptop.Single(Function(l) l.SG_ID = group.ID).ID)
        ' Three initializations exist across both laptops; only the one inserted an hour ago is
        ' expected.
        Assert.Equal(current.ID, loaded.LaptopInitialization.Single(Function(i) i.LAP_ID = older.ID OrElse i.LAP_ID = latest.ID).ID)
        Assert.NotNull(loaded.SynchClinic.FindByID(ndt))
        Assert.Null(loaded.SynchClinic.FindByID(closed))

        Dim reads As New SynchAdminDataset()
        Call New LaptopTableAdapter().GetLaptop(reads.Laptop)
        Assert.Equal(2, reads.Laptop.Where(Function(l) l.SG_ID = group.ID).Count())
        Call New LaptopInitializationTableAdapter().GetLaptopInitialization(reads.LaptopInitialization)
        Assert.Equal(3, reads.LaptopInitialization.Where(Function(i) i.LAP_ID = older.ID OrElse i.LAP_ID = latest.ID).Count())
        Call New SynchClinicTableAdapter().GetClinic(reads.SynchClinic)
        Assert.NotNull(reads.SynchClinic.FindByID(ndt))
        Assert.Null(reads.SynchClinic.FindByID(closed))

        Dim groupId As Guid = group.ID
        ' ToArray takes a snapshot, so deleting does not disturb the loop over the table.
        For Each initialization As SynchAdminDataset.LaptopInitializationRow In ds.LaptopInitialization.ToArray()
            initialization.Delete()
        Next
        older.Delete()
        latest.Delete()
        group.Delete()
        ' One save must remove the initializations, the laptops and the group; the group's absence
        ' confirms it.
        ds.SaveSynchAdminDataset()
        Assert.Equal(0, Db.Query(Db.WicSync, "SELECT ID FROM SyncGroup WHERE ID = @p0", groupId).Rows.Count)
    End Sub
End Class
