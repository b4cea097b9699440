' Stand-in for SQL Server: its own plain version of usp_SynchronizationLog (catalog WIC; it reads
' the synchronization log in WIC_SYNC, as SQL Server would by a three-part name).

''' <summary>Answers the synchronization sessions that started between @fromDt and @toDt, latest first.</summary>
Public Class usp_SynchronizationLog
    Inherits StoredProcedure

    Public Overrides Function Execute(procedureCall As ProcedureCall) As Integer
        procedureCall.Send(
            "SELECT s.ID AS LS_ID, g.FFLocalAgencyID, g.FFClinicID, s.UserID, s.SynchStartDt, s.StartUploadDt, s.EndUploadDt, " &
            "s.StartDownloadDt, s.EndDownloadDt, (SELECT COUNT(*) FROM SynchronizationLogError e WHERE e.LS_ID = s.ID) AS NbrOfErrors " &
            "FROM SynchronizationLog s INNER JOIN Laptop l ON l.ID = s.LAP_ID INNER JOIN SyncGroup g ON g.ID = l.SG_ID " &
            "WHERE s.SynchStartDt BETWEEN @fromDt AND @toDt ORDER BY s.SynchStartDt DESC", "WIC_SYNC")
        Return 0
    End Function
End Class
