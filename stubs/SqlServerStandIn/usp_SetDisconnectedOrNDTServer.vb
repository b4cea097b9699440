' Stand-in for SQL Server: its own plain version of dbo.usp_SetDisconnectedOrNDTServer (catalog WIC_SYNC).

''' <summary>
''' Sets up an agency's disconnected server (no clinic) or a clinic's NDT server: its sync group, a
''' new active laptop and that laptop's initialization with a new validation code and authorization
''' key, which it gives back. With @active = 0 it deactivates the group's laptops instead. Returns
''' 0, or 1 when the agency ID is not a number.
''' </summary>
Public Class usp_SetDisconnectedOrNDTServer
    Inherits StoredProcedure

    Private Shared ReadOnly Random As New Random()

    Private Shared Function NewCode(length As Integer) As String
        Const Characters As String = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789"
        SyncLock Random
            Return New String(Enumerable.Range(0, length).Select(Function(i) Characters(Random.Next(Characters.Length))).ToArray())
        End SyncLock
    End Function

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        Dim agency As Short
        If Not Short.TryParse(Convert.ToString(procedureCall("@agencyId")), agency) Then Return 1
        procedureCall("@agency") = agency
        Const SameGroup As String = "FFLocalAgencyID = @agency AND (FFClinicID = @clinicId OR (FFClinicID IS NULL AND @clinicId IS NULL)) AND Status = 'A'"
        procedureCall.Execute("UPDATE LaptopInitialization SET Status = 'I' WHERE Status = 'A' AND LAP_ID IN " &
                              "(SELECT ID FROM Laptop WHERE SG_ID IN (SELECT ID FROM SyncGroup WHERE " & SameGroup & "))")
        procedureCall.Execute("UPDATE Laptop SET Active = 0, Status = 'I' WHERE Status = 'A' AND SG_ID IN (SELECT ID FROM SyncGroup WHERE " & SameGroup & ")")
        If Not CBool(procedureCall("@active")) Then
            procedureCall("@validationCode") = DBNull.Value
            procedureCall("@authorizationKey") = DBNull.Value
            Return 0
        End If

        Dim group As StatementResult = procedureCall.Select("SELECT ID FROM SyncGroup WHERE " & SameGroup)
        If group.Rows.Count = 0 Then
            procedureCall("@groupId") = Guid.NewGuid()
            procedureCall.Execute("INSERT INTO SyncGroup (ID, FFLocalAgencyID, FFClinicID, Status, InsertDt) VALUES (@groupId, @agency, @clinicId, 'A', GETDATE())")
        Else
            procedureCall("@groupId") = group.Rows(0)(0)
        End If
        procedureCall("@laptopId") = Guid.NewGuid()
        procedureCall("@instance") = Left(If(IsDBNull(procedureCall("@computerName")), "LA" & agency, CStr(procedureCall("@computerName"))), 15)
        procedureCall.Execute("INSERT INTO Laptop (ID, SG_ID, MSDEInstanceNm, Active, ScheduleOffset, LocalAccntNm, LocalAccntID, LocalAccntPW, SAAccntPW, InsertStfpID, InsertDt, Status) " &
                              "VALUES (@laptopId, @groupId, @instance, 1, CAST(@schedOffset AS smallint), '', '', '', '', @staffID, GETDATE(), 'A')")
        procedureCall("@validationCode") = NewCode(6)
        procedureCall("@authorizationKey") = NewCode(4)
        procedureCall("@expires") = DateTime.Now.AddHours(If(CInt(procedureCall("@keyLifeInHours")) > 0, CInt(procedureCall("@keyLifeInHours")), 24))
        procedureCall("@initializationId") = Guid.NewGuid()
        procedureCall.Execute("INSERT INTO LaptopInitialization (ID, LAP_ID, InitialValidationKey, ExpireDt, AuthorizationKey, FFFamilyID, FFMemberID, FINr, FFErrorID, Status, InsertStfpID, InsertDt) " &
                              "VALUES (@initializationId, @laptopId, @validationCode, @expires, @authorizationKey, 0, 0, 0, 0, 'A', @staffID, GETDATE())")
        Return 0
    End Function
End Class
