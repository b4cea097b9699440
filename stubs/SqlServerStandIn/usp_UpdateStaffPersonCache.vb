' Stand-in for SQL Server: its own plain version of usp_UpdateStaffPersonCache (catalog WIC).

''' <summary>
''' Caches the staff person at an agency (by GUID or FF number) or at one of its clinics; a NULL
''' clinic caches the staff person for the agency as a whole.
''' </summary>
Public Class usp_UpdateStaffPersonCache
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        If IsDBNull(procedureCall("@LA_GUID")) Then
            procedureCall("@LA_GUID") = procedureCall.Select("SELECT ID FROM LocalAgency WHERE FFLocalAgencyID = @LA_FFID").Rows.Select(Function(r) r(0)).FirstOrDefault()
        End If
        If IsDBNull(procedureCall("@Clinic_GUID")) AndAlso Not IsDBNull(procedureCall("@Clinic_FFID")) Then
            procedureCall("@Clinic_GUID") = procedureCall.Select("SELECT ID FROM Clinic WHERE FFClinicID = @Clinic_FFID AND LA_ID = @LA_GUID").Rows.Select(Function(r) r(0)).FirstOrDefault()
        End If
        procedureCall.Execute("DELETE FROM StaffPersonCache WHERE Stfp_ID = @StfpId AND LA_ID = @LA_GUID AND (Cln_ID = @Clinic_GUID OR (Cln_ID IS NULL AND @Clinic_GUID IS NULL))")
        procedureCall.Execute("INSERT INTO StaffPersonCache (Stfp_ID, LA_ID, Cln_ID, CachedDt) VALUES (@StfpId, @LA_GUID, @Clinic_GUID, GETDATE())")
        Return 0
    End Function
End Class
