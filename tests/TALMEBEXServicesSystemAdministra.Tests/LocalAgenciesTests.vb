''' <summary>
''' Gives plain-SQL helpers that other test classes use to put in agencies and clinics. It also
''' checks that agencies load one at a time or all together with their clinic lists, and that added,
''' changed and deleted agency rows are saved.
''' </summary>
Public Class LocalAgenciesTests
    ''' <summary>Puts in an agency, with plain SQL, and gives its ID.</summary>
    Public Shared Function AddAgency(ffId As Short, name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' Address, county and status are fixed filler values; @p3 fills both the insert and the
        ' modify staff columns.
        Db.Execute(Db.Wic, "INSERT INTO LocalAgency (ID, FFLocalAgencyID, Name, City, State, ZipCode, CountyNm, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
                   "VALUES (@p0, @p1, @p2, 'Town', 'ST', '12345', 'County', 'A', @p3, GETDATE(), @p3, GETDATE())", id, ffId, name, Db.Staff)
        Return id
    End Function

    ''' <summary>Puts in a clinic of an agency, with plain SQL, and gives its ID.</summary>
    Public Shared Function AddClinic(laId As Guid, ffLaId As Short, ffClinicId As Integer, name As String, Optional effective As DateTimeOffset? = Nothing, Optional authorizationKey As String = Nothing) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' The clinic starts 30 days back unless a date is given, with every flag, AllowLogonIn
        ' included, off; a Nothing key reaches the table as NULL through Db's parameter helper.
        Db.Execute(Db.Wic, "INSERT INTO Clinic (ID, LA_ID, FFClinicID, FFLocalAgencyID, Name, StatusEffectiveDt, AutoDialerIn, ADMissedApptIn, ADFutureApptIn, AllowLogonIn, SeparateSnapshotIn, AuthorizationKey, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0, 0, 0, 0, 0, @p6, @p7, GETDATE(), @p7, GETDATE())", id, laId, ffClinicId, ffLaId, name, If(effective, DateTimeOffset.Now.AddDays(-30)), authorizationKey, Db.Staff)
        Return id
    End Function

    <Fact>
    Public Sub LoadsOneAgencyWithItsClinicsOrAll()
        ' Agency numbers 101 to 103 are used only in this class, since all test classes share one
        ' database for the whole run.
        Dim first As Guid = AddAgency(101, "First agency")
        Dim second As Guid = AddAgency(102, "Second agency")
        Dim clinicA As Guid = AddClinic(first, 101, 10101, "Clinic A")
        AddClinic(first, 101, 10102, "Clinic B")
        Dim clinicC As Guid = AddClinic(second, 102, 10201, "Clinic C")

        Dim one As New LocalAgencies()
        Assert.Same(one, one.GetLocalAgencyDataset(first))
        Assert.Equal("First agency", one.LocalAgency.Single().Name)
        ' Assert.Equal compares the sequences in order, so the clinic list must come back as 10101
        ' and then 10102.
        Assert.Equal({10101, 10102}, one.ClinicList.Select(Function(c) c.FFClinicID))
        ' The agency's name comes with each clinic-list row.
        Assert.Equal("First agency", one.ClinicList.FindByID(clinicA).LocalAgencyName)

        Dim all As New LocalAgencies()
        all.FillLocalAgenciesDataset()
        Assert.NotNull(all.LocalAgency.FindByID(second))
        Assert.Equal(second, all.ClinicList.FindByID(clinicC).LA_ID)
        ' Counts only these two agencies' clinics, since other tests put more clinics in the same
        ' database.
        Assert.Equal(3, all.ClinicList.Where(Function(c) c.LA_ID = first OrElse c.LA_ID = second).Count())
    End Sub

    <Fact>
    Public Sub SavesAddedChangedAndDeletedAgencies()
        Dim ds As New LocalAgencies()
        Dim id As Guid = Guid.NewGuid()
        ds.LocalAgency.AddLocalAgencyRow(id, 103, Nothing, "New agency", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, Nothing, Nothing, Nothing, Nothing,
                                         "City", "ST", "54321", Nothing, "County", "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        ds.SaveLocalAgenciesDataset()
        ' Marks the inserted row unchanged before the rename is made.
        ds.AcceptChanges()
        Assert.Equal("New agency", Db.Query(Db.Wic, "SELECT Name FROM LocalAgency WHERE ID = @p0", id).Rows(0)(0))

        ds.LocalAgency.FindByID(id).Name = "Renamed agency"
        ds.SaveLocalAgenciesDataset()
        ds.AcceptChanges()
        Assert.Equal("Renamed agency", Db.Query(Db.Wic, "SELECT Name FROM LocalAgency WHERE ID = @p0", id).Rows(0)(0))

        ds.LocalAgency.FindByID(id).Delete()
        ds.SaveLocalAgenciesDataset()
        Assert.Equal(0, Db.Query(Db.Wic, "SELECT ID FROM LocalAgency WHERE ID = @p0", id).Rows.Count)
    End Sub
End Class
