' Stand-in for SQL Server: its own plain version of dbo.usp_GetPotentialNDTClinics (catalog WIC).

''' <summary>Answers the clinics active today that are set up to run disconnected (NDT).</summary>
Public Class usp_GetPotentialNDTClinics
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        procedureCall.Send(
            "SELECT ID, FFClinicID, FFLocalAgencyID, NDTComputerNm, NDTInstanceNm, AuthorizationKey, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, DisconnectedClinicIn " &
            "FROM Clinic WHERE DisconnectedClinicIn = 1 AND CAST(StatusEffectiveDt AS date) <= CAST(GETDATE() AS date) " &
            "AND (StatusEndDt IS NULL OR CAST(StatusEndDt AS date) >= CAST(GETDATE() AS date)) ORDER BY FFLocalAgencyID, FFClinicID")
        Return 0
    End Function
End Class
