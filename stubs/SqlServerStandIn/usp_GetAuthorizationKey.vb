' Stand-in for SQL Server: its own plain version of dbo.usp_GetAuthorizationKey (catalog WIC).

''' <summary>Answers one row with the clinic's authorization key.</summary>
Public Class usp_GetAuthorizationKey
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        procedureCall.Send("SELECT AuthorizationKey FROM Clinic WHERE FFClinicID = @ClinicFFID AND FFLocalAgencyID = @AgencyFFID")
        Return 0
    End Function
End Class
