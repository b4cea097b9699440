''' <summary>
''' Checks that the user dataset loads a staff person with their clinics, roles and counselor
''' records, and that its counselor table adapters insert, query and update rows. The two helpers
''' seed peer-counselor records and their detail rows with plain SQL. Each test seeds rows first,
''' then loads them through the dataset or adapters and checks what comes back. The tests show that
''' only a person's latest counselor record counts, judged by instant rather than clock reading, and
''' that only its detail rows without a deactivation date are loaded.
''' </summary>
Public Class UserDatasetTests
    Public Sub New()
        ' xUnit builds a new instance for every test, so this runs before each one.
        Db.EnsureStarted()
    End Sub

    ''' <summary>Puts in a peer-counselor record of a staff person, with plain SQL, and gives its ID.</summary>
    Private Shared Function AddCounselorRecord(staff As Guid, recorded As DateTimeOffset) As Guid
        Dim id As Guid = Guid.NewGuid()
        Db.Execute(Db.Wic, "INSERT INTO BFPeerCounselor (ID, Stfp_ID, RecordedDt, ZipCode, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, @p2, '12345', @p3, GETDATE(), @p3, GETDATE())", id, staff, recorded, Db.Staff)
        Return id
    End Function

    ''' <summary>
    ''' The effective date is always six months back. The deactivation date is boxed only when
    ''' present; otherwise Nothing is passed, which the tests treat as an active detail.
    ''' </summary>
    Private Shared Function AddCounselorDetail(record As Guid, deactivated As DateTimeOffset?) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' @p4 fills both the insert and the modify staff columns.
        Db.Execute(Db.Wic, "INSERT INTO BFPeerCounselorDetail (ID, BFPeerCounselor_ID, EffectiveDt, DeactivationDt, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, @p2, @p3, @p4, GETDATE(), @p4, GETDATE())",
                   id, record, DateTimeOffset.Now.AddMonths(-6), If(deactivated.HasValue, CObj(deactivated.Value), Nothing), Db.Staff)
        Return id
    End Function

    <Fact>
    Public Sub LoadsAUserWithClinicsRolesAndLatestCounselorRecordOrANewUsersChoices()
        Dim clinic As Guid = LocalAgenciesTests.AddClinic(LocalAgenciesTests.AddAgency(1201, "User agency"), 1201, 120101, "User clinic")
        Dim role As Guid = SecurityDatasetTests.AddRole("Nutritionist role")
        Dim retired As Guid = SecurityDatasetTests.AddRole("Retired role")
        Db.Execute(Db.Wic, "UPDATE Role SET Status = 'I' WHERE ID = @p0", retired)
        Dim unit As Guid = SecurityDatasetTests.AddUnit("Nutrition unit", 5)
        Db.Execute(Db.Wic, "INSERT INTO UnitPermission (ID, Unit_ID, Role_ID, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, @p2, @p3, GETDATE(), @p3, GETDATE())", Guid.NewGuid(), unit, role, Db.Staff)
        Dim staff As Guid = SecurityDatasetTests.AddStaffPerson("Nora", "Nutrition")
        Dim clinicStaff As Guid = SecurityDatasetTests.AssignRole(staff, clinic, role)
        ' This older record has an active detail, but it must be ignored because a record from
        ' yesterday follows.
        AddCounselorDetail(AddCounselorRecord(staff, DateTimeOffset.Now.AddYears(-2)), Nothing)
        Dim latest As Guid = AddCounselorRecord(staff, DateTimeOffset.Now.AddDays(-1))
        ' The latest record gets one deactivated detail and one active detail, and only the active
        ' one should load.
        AddCounselorDetail(latest, DateTimeOffset.Now.AddMonths(-1))
        Dim active As Guid = AddCounselorDetail(latest, Nothing)

        Dim ds As New UserDataset()
        ' GetUserDataset returns the dataset it filled, so calls can be chained.
        Assert.Same(ds, ds.GetUserDataset(staff))
        Dim person As UserDataset.StaffPersonRow = ds.StaffPerson.Single()
        Assert.Equal("Nora", person.FirstName)
        Assert.Equal(clinic, person.GetClinicStaffRows().Single().Cln_ID)
        Assert.Equal(role, ds.ClinicStaffRole.Single().Role_ID)
        Assert.Equal(clinicStaff, ds.ClinicStaffRole.Single().ClinicStaffRow.ID)
        Assert.Equal(latest, person.GetBFPCRows().Single().ID)
        Assert.Equal(active, ds.BFPC.Single().GetChildRows("FK_BFPeerCounselorDetail_BFPeerCounselor").Single()("ID"))
        ' GetUserDataset leaves the available roles empty. FillUserDataset loads them as well, so
        ' the role name can be reached through the relation below.
        Assert.Equal(0, ds.AvailableRole.Count)

        Dim filled As New UserDataset()
        filled.FillUserDataset(staff)
        Assert.Equal("Nutritionist role", filled.ClinicStaffRole.Single().AvailableRoleRow.Name)

        Dim newUser As New UserDataset()
        ' With no staff ID the user tables stay empty, and only the available role choices load.
        newUser.FillUserDataset()
        ' The sum is zero only if every user table is empty.
        Assert.Equal(0, newUser.StaffPerson.Count + newUser.ClinicStaff.Count + newUser.ClinicStaffRole.Count + newUser.BFPC.Count + newUser.BFPCDetail.Count)
        Assert.NotNull(newUser.AvailableRole.FindByID(role))
        Assert.Null(newUser.AvailableRole.FindByID(retired))
        Assert.Equal("CERT", newUser.AvailableRole.FindByID(role).GetChildRows("AvailableRole_AvailableRoleUnit").Single()("BusinessServiceCd"))
    End Sub

    <Fact>
    Public Sub SavesAndReadsCounselorRecordsThroughTheAdapters()
        Dim staff As Guid = SecurityDatasetTests.AddStaffPerson("Paula", "Peer")
        Dim records As New BFPCTableAdapter()
        Dim details As New BFPCDetailTableAdapter()
        Dim recordId As Guid = Guid.NewGuid()
        records.Insert(recordId, staff, New DateTime(2026, 5, 1), "ENGL", Nothing, Nothing, "555", "1234567", "CELL", Nothing, Nothing, Nothing, "Town", "54321", Nothing, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        Dim detailId As Guid = Guid.NewGuid()
        details.Insert(detailId, recordId, New DateTime(2026, 5, 2), Nothing, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        ' An hour before the record above, though at +14:00 its clock reads later.
        AddCounselorRecord(staff, New DateTimeOffset(New DateTime(2026, 5, 1)).AddHours(-1).ToOffset(TimeSpan.FromHours(14)))

        Dim ds As New UserDataset()
        ' The +14:00 record is an hour earlier as an instant, so only the 2026-05-01 record may
        ' come back as the latest.
        records.GetBFPeerCounselor(ds.BFPC, staff)
        ' .DateTime gives the clock reading, so this compares without the offset.
        Assert.Equal(New DateTime(2026, 5, 1), ds.BFPC.Single().RecordedDt.DateTime)
        ' The details come from the staff person's latest record.
        details.GetBFPCDetail(ds.BFPCDetail, staff)
        Assert.Equal(detailId, ds.BFPCDetail.Single()("ID"))

        ' A staff person row is added only to satisfy the parent relation. The new record, stamped
        ' now, becomes the latest.
        Dim newer As UserDataset.BFPCRow = ds.BFPC.AddBFPCRow(Guid.NewGuid(), CType(ds.StaffPerson.Rows.Add(staff, "paula", "Paula", Nothing, "Peer", Nothing, Nothing, Nothing, Nothing, "x", False, 0, Nothing, Nothing, Nothing, False, "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now, 0, Guid.Empty, DateTimeOffset.Now, DateTimeOffset.Now, DateTimeOffset.Now, DateTimeOffset.Now), UserDataset.StaffPersonRow),
                                                            DateTimeOffset.Now, "SPAN", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "12345", Nothing, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        ' Marks the loaded detail as modified.
        ds.BFPCDetail.Rows(0)("DeactivationDt") = DateTimeOffset.Now
        ' Filtering to added rows limits the insert to the new record, so exactly one row is
        ' affected.
        Assert.Equal(1, records.Update(ds.BFPC.Select(Nothing, Nothing, DataViewRowState.Added)))
        Assert.Equal(1, details.Update(ds.BFPCDetail))

        Dim reloaded As New UserDataset()
        records.GetBFPeerCounselor(reloaded.BFPC, staff)
        Assert.Equal(newer.ID, reloaded.BFPC.Single().ID)
        details.GetBFPCDetail(reloaded.BFPCDetail, staff)
        ' The new latest record has no details, so the lookup by staff finds none.
        Assert.Equal(0, reloaded.BFPCDetail.Count)
        ' Loads every detail, so the deactivated one can be checked for its saved date.
        details.GetAllBFPCDetails(reloaded.BFPCDetail)
        Assert.False(IsDBNull(reloaded.BFPCDetail.Rows.Cast(Of DataRow).Single(Function(r) CType(r("ID"), Guid) = detailId)("DeactivationDt")))
    End Sub
End Class
