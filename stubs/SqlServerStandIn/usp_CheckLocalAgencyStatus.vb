' Stand-in for SQL Server: its own plain version of dbo.usp_CheckLocalAgencyStatus (catalog WIC_SYNC).

''' <summary>
''' Returns 0 with the activation code and authorization key of the latest active initialization
''' of the agency's disconnected server (or, with @isNDT, the clinic's NDT server); returns 1 when
''' there is none.
''' </summary>
Public Class usp_CheckLocalAgencyStatus
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        If Not CBool(procedureCall("@isNDT")) OrElse CInt(procedureCall("@ClinicId")) = 0 Then procedureCall("@ClinicId") = DBNull.Value
        Dim keys As StatementResult = procedureCall.Select(
            "SELECT TOP (1) i.InitialValidationKey, i.AuthorizationKey FROM SyncGroup g " &
            "INNER JOIN Laptop l ON l.SG_ID = g.ID INNER JOIN LaptopInitialization i ON i.LAP_ID = l.ID " &
            "WHERE g.FFLocalAgencyID = @agencyId AND (g.FFClinicID = @ClinicId OR (g.FFClinicID IS NULL AND @ClinicId IS NULL)) " &
            "AND g.Status = 'A' AND l.Status = 'A' AND i.Status = 'A' ORDER BY i.InsertDt DESC")
        If keys.Rows.Count = 0 Then Return 1
        procedureCall("@activationCode") = keys.Item(0, "InitialValidationKey")
        procedureCall("@authorizationKey") = keys.Item(0, "AuthorizationKey")
        Return 0
    End Function
End Class
