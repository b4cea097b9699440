' Stand-in for SQL Server: its own plain version of usp_TransferClinicFamilies (catalog WIC).

''' <summary>Moves the old clinic's family links to the new clinic.</summary>
Public Class usp_TransferClinicFamilies
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        procedureCall.Execute("UPDATE FamilyClinic SET Cln_ID = @newClinic, ModifyStfpID = @stfp_id, ModifyDt = GETDATE() WHERE Cln_ID = @oldClinic")
        Return 0
    End Function
End Class
