' Stand-in for SQL Server: its own plain version of dbo.usp_Get_ClinicNDTModeIsAllowed (catalog WIC).

''' <summary>
''' Answers one row: "ok" when the clinic exists, is active today and is set up to run disconnected
''' (NDT); otherwise the reason it may not.
''' </summary>
Public Class usp_Get_ClinicNDTModeIsAllowed
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        Dim clinic As StatementResult = procedureCall.Select(
            "SELECT DisconnectedClinicIn, CASE WHEN CAST(StatusEffectiveDt AS date) <= CAST(GETDATE() AS date) " &
            "AND (StatusEndDt IS NULL OR CAST(StatusEndDt AS date) >= CAST(GETDATE() AS date)) THEN 1 ELSE 0 END AS IsActive " &
            "FROM Clinic WHERE FFClinicID = @ClinicFFID AND FFLocalAgencyID = @AgencyFFID")
        If clinic.Rows.Count = 0 Then
            procedureCall("@Msg") = "The clinic was not found."
        ElseIf CInt(clinic.Item(0, "IsActive")) = 0 Then
            procedureCall("@Msg") = "The clinic is not active."
        ElseIf IsDBNull(clinic.Item(0, "DisconnectedClinicIn")) OrElse Not CBool(clinic.Item(0, "DisconnectedClinicIn")) Then
            procedureCall("@Msg") = "The clinic is not set up to run disconnected."
        Else
            procedureCall("@Msg") = "ok"
        End If
        procedureCall.Send("SELECT @Msg AS Msg")
        Return 0
    End Function
End Class
