' Stand-in for SQL Server: its own plain version of usp_GetFINumbers (catalog WIC).

''' <summary>Reserves @numRequested FI numbers after the last one handed out and answers the first of them.</summary>
Public Class usp_GetFINumbers
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        procedureCall.Execute("INSERT INTO FINumber (LastFINr) SELECT 0 WHERE NOT EXISTS (SELECT 1 FROM FINumber)")
        procedureCall.Execute("UPDATE FINumber SET LastFINr = LastFINr + @numRequested")
        procedureCall.Send("SELECT LastFINr - @numRequested + 1 AS FirstFINr FROM FINumber")
        Return 0
    End Function
End Class
