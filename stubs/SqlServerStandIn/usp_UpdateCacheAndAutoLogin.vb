' Stand-in for SQL Server: its own plain version of dbo.usp_UpdateCacheAndAutoLogin (catalog WIC).

''' <summary>
''' Sets the clinic's AllowLogonIn and caches the staff person at that clinic; the clinic's update
''' reports its row count.
''' </summary>
Public Class usp_UpdateCacheAndAutoLogin
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        procedureCall.Execute("UPDATE Clinic SET AllowLogonIn = @AllowLogon, ModifyStfpID = @StfpId, ModifyDt = GETDATE() " &
                              "WHERE FFClinicID = @ClinicFFID AND FFLocalAgencyID = @AgencyFFID")
        procedureCall.Execute("DELETE FROM StaffPersonCache WHERE Stfp_ID = @StfpId AND Cln_ID IN " &
                              "(SELECT ID FROM Clinic WHERE FFClinicID = @ClinicFFID AND FFLocalAgencyID = @AgencyFFID)")
        procedureCall.Execute("INSERT INTO StaffPersonCache (Stfp_ID, LA_ID, Cln_ID, CachedDt) SELECT @StfpId, LA_ID, ID, GETDATE() " &
                              "FROM Clinic WHERE FFClinicID = @ClinicFFID AND FFLocalAgencyID = @AgencyFFID")
        Return 0
    End Function
End Class
