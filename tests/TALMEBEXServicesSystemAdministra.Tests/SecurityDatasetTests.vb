''' <summary>
''' Checks the SecurityDataset load and save paths against rows written with plain SQL. The Public
''' Shared helpers insert staff, roles, units and clinic role assignments and return their IDs. One
''' fact loads roles with their unit permissions, active users and units, through both
''' GetSecurityDataset and FillSecurityDataset, and follows the dataset relations. The other saves a
''' new role with two permissions, renames it, then deletes the permissions and the role in one
''' save, checking each step in the database.
''' </summary>
Public Class SecurityDatasetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    ''' <summary>Puts in a staff person, with plain SQL, and gives the ID.</summary>
    Public Shared Function AddStaffPerson(firstName As String, lastName As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' UserID is first.last in lower case. @p4 fills both the insert and modify staff, and @p5,
        ' 90 days ahead, fills both PWExpirationDt and LastLogonDt.
        Db.Execute(Db.Wic, "INSERT INTO StaffPerson (ID, UserID, FirstName, LastName, EncrAppPassword, PWLockedIn, LogonAttemptsNr, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, CacheNr, PWExpirationDt, LastLogonDt) " &
                   "VALUES (@p0, @p1, @p2, @p3, 'secret', 0, 0, 'A', @p4, GETDATE(), @p4, GETDATE(), 0, @p5, @p5)", id, firstName.ToLower() & "." & lastName.ToLower(), firstName, lastName, Db.Staff, DateTimeOffset.Now.AddDays(90))
        Return id
    End Function

    ''' <summary>Puts in a role, with plain SQL, and gives the ID.</summary>
    Public Shared Function AddRole(name As String) As Guid
        Dim id As Guid = Guid.NewGuid()
        Db.Execute(Db.Wic, "INSERT INTO Role (ID, Name, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, 'A', @p2, GETDATE(), @p2, GETDATE())", id, name, Db.Staff)
        Return id
    End Function

    ''' <summary>Puts in a unit, with plain SQL, and gives the ID.</summary>
    Public Shared Function AddUnit(name As String, sequence As Byte) As Guid
        Dim id As Guid = Guid.NewGuid()
        ' The sequence fills DisplaySeqNr; BusinessServiceCd is always 'CERT'.
        Db.Execute(Db.Wic, "INSERT INTO Unit (ID, Name, BusinessServiceCd, TodayIn, DisconnectedIn, TaskIn, DisplaySeqNr, InsertStfpID, InsertDt) VALUES (@p0, @p1, 'CERT', 1, 0, 0, @p2, @p3, GETDATE())", id, name, sequence, Db.Staff)
        Return id
    End Function

    ''' <summary>Gives a staff person a role at a clinic; gives the ClinicStaff ID.</summary>
    Public Shared Function AssignRole(staff As Guid, clinic As Guid, role As Guid, Optional status As String = "A") As Guid
        Dim clinicStaff As Guid = Guid.NewGuid()
        ' Each assignment writes two rows: a ClinicStaff link, and a ClinicStaffRole that carries
        ' the status (default 'A'). The returned ID is the link's.
        Db.Execute(Db.Wic, "INSERT INTO ClinicStaff (ID, Cln_ID, StfP_ID, InsertStfpID, InsertDt) VALUES (@p0, @p1, @p2, @p3, GETDATE())", clinicStaff, clinic, staff, Db.Staff)
        Db.Execute(Db.Wic, "INSERT INTO ClinicStaffRole (ID, ClnStfp_ID, Role_ID, Status, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, @p2, @p3, @p4, GETDATE(), @p4, GETDATE())",
                   Guid.NewGuid(), clinicStaff, role, status, Db.Staff)
        Return clinicStaff
    End Function

    <Fact>
    Public Sub LoadsRolesWithTheirPermissionsUsersAndTheUnits()
        Dim role As Guid = AddRole("Clerk role")
        Dim unit As Guid = AddUnit("Certification unit", 3)
        Dim permission As Guid = Guid.NewGuid()
        Db.Execute(Db.Wic, "INSERT INTO UnitPermission (ID, Unit_ID, Role_ID, StateViewIn, ClinicEditIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) VALUES (@p0, @p1, @p2, 1, 1, @p3, GETDATE(), @p3, GETDATE())", permission, unit, role, Db.Staff)
        Dim clinic As Guid = LocalAgenciesTests.AddClinic(LocalAgenciesTests.AddAgency(1101, "Security agency"), 1101, 110101, "Security clinic")
        Dim staff As Guid = AddStaffPerson("Ann", "Clerk")
        AssignRole(staff, clinic, role)
        ' A second person holds the same role with status 'I'. The users expected below hold only
        ' Ann, so inactive assignments must be left out.
        AssignRole(AddStaffPerson("Old", "Clerk"), clinic, role, "I")

        Dim ds As New SecurityDataset()
        Assert.Same(ds, ds.GetSecurityDataset())
        Dim roleRow As SecurityDataset.SecurityRoleRow = ds.SecurityRole.FindByID(role)
        ' Reached through the dataset relation; Single requires exactly one permission tied to
        ' this role.
        Dim permissionRow As SecurityDataset.SecurityUnitPermissionRow = roleRow.GetSecurityUnitPermissionRows().Single()
        Assert.Equal(permission, permissionRow.ID)
        Assert.True(permissionRow.ClinicEditIn)
        ' Assert.Same checks that the child-to-parent relation resolves to the very same row
        ' object.
        Assert.Same(roleRow, permissionRow.SecurityRoleRow)
        Assert.Equal({"Ann"}, roleRow.GetSecurityUserRows().Select(Function(u) u.FirstName))
        Assert.Equal("Certification unit", ds.SecurityUnit.FindByID(unit)("Name"))

        Dim filled As New SecurityDataset()
        filled.FillSecurityDataset()
        ' FillSecurityDataset must load the same number of permissions and users as
        ' GetSecurityDataset.
        Assert.Equal(ds.SecurityUnitPermission.Count, filled.SecurityUnitPermission.Count)
        Assert.Equal(ds.SecurityUser.Count, filled.SecurityUser.Count)
    End Sub

    <Fact>
    Public Sub SavesParentsFirstChangesAndDeletesChildrenFirst()
        Dim unit As Guid = AddUnit("Reports unit", 4)
        Dim ds As New SecurityDataset()
        Dim role As SecurityDataset.SecurityRoleRow = CType(ds.SecurityRole.Rows.Add(Guid.NewGuid(), "Supervisor", "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now), SecurityDataset.SecurityRoleRow)
        ' All 21 boolean columns of a permission are True, so ClinicExecuteIn is set on both rows
        ' and the count query can find them by it.
        Dim flags As Boolean() = Enumerable.Repeat(True, 21).ToArray()
        For i As Integer = 1 To 2
            ds.SecurityUnitPermission.AddSecurityUnitPermissionRow(Guid.NewGuid(), unit, role, flags(0), flags(1), flags(2), flags(3), flags(4), flags(5), flags(6), flags(7), flags(8), flags(9), flags(10), flags(11), flags(12), flags(13),
                                                                   flags(14), flags(15), flags(16), flags(17), flags(18), flags(19), flags(20), Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        Next
        ' The role and both permissions are Added together, so this one save must write the role
        ' before the permissions that point to it.
        ds.SaveSecurityDataset()
        ' Clears the row states so the next save sends only the rename.
        ds.AcceptChanges()
        ' Read now because a deleted row's current values can no longer be read.
        Dim roleId As Guid = role.ID
        Assert.Equal(2, Db.Query(Db.Wic, "SELECT ID FROM UnitPermission WHERE Role_ID = @p0 AND ClinicExecuteIn = 1", roleId).Rows.Count)

        role.Name = "Senior supervisor"
        ds.SaveSecurityDataset()
        ds.AcceptChanges()
        Assert.Equal("Senior supervisor", Db.Query(Db.Wic, "SELECT Name FROM Role WHERE ID = @p0", roleId).Rows(0)(0))

        ' Children are deleted before the parent, and one save then has to remove the permissions
        ' before the role.
        For Each permission As SecurityDataset.SecurityUnitPermissionRow In role.GetSecurityUnitPermissionRows()
            permission.Delete()
        Next
        role.Delete()
        ds.SaveSecurityDataset()
        Assert.Equal(0, Db.Query(Db.Wic, "SELECT ID FROM Role WHERE ID = @p0", roleId).Rows.Count)
        Assert.Equal(0, Db.Query(Db.Wic, "SELECT ID FROM UnitPermission WHERE Role_ID = @p0", roleId).Rows.Count)
    End Sub
End Class
