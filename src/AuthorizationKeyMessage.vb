' Issues an NDT authorization key for an agency and clinic by running three stored procedures in a
' fixed order over the WIC connection string. GetNDTAuthorizationKey first gets a permission
' message. Only when that message reads "ok" does it run the cache and login update. Only when the
' update's row count is zero or more does it fetch the key. Each step opens and closes its own
' connection, so the methods share no state, and the caller gets either the key or the message
' that blocked it.
Imports System.Data.SqlClient

Public Class AuthorizationKeyMessage

#Region "Constructor"
    Public Sub New()

    End Sub
#End Region


    Public Function GetAuthorizationMessage(ByVal clinicFFID As Nullable(Of Integer), ByVal agencyFFID As Nullable(Of Integer)) As String
        Dim authMessage As String = String.Empty

        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = My.Settings.WICConnectionString
        Dim comm As SqlClient.SqlCommand = conn.CreateCommand
        comm.CommandType = CommandType.StoredProcedure
        comm.CommandText = "dbo.usp_Get_ClinicNDTModeIsAllowed"

        With comm.Parameters
            .Add(New SqlParameter("@Msg", SqlDbType.VarChar, 1000))
            comm.Parameters(0).Direction = ParameterDirection.ReturnValue

            .Add(New SqlParameter("@ClinicFFID", SqlDbType.Int, 4))
            .Add(New SqlParameter("@AgencyFFID", SqlDbType.Int, 4))
        End With

        comm.Parameters("@ClinicFFID").Value = clinicFFID
        comm.Parameters("@AgencyFFID").Value = agencyFFID

        Try
            conn.Open()
            Dim readerResults As SqlDataReader = comm.ExecuteReader
            ' If several rows are returned, each one overwrites the last, so only the final row's
            ' value is kept.
            While readerResults.Read()
                authMessage = readerResults.Item(0).ToString
            End While
        Finally
            ' Closing the connection in Finally also ends the open reader, even when Read or
            ' ExecuteReader throws.
            conn.Close()
        End Try

        Return authMessage

    End Function

    Private Function UpdateCacheNrAndAllowLogin(ByVal agencyFFID As Integer, ByVal clinicFFID As Integer, ByVal stfpId As Guid) As Boolean
        Dim updateCacheAndAutoLogin As Integer = 1

        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = My.Settings.WICConnectionString
        Dim comm As SqlClient.SqlCommand = conn.CreateCommand
        comm.CommandType = CommandType.StoredProcedure
        comm.CommandText = "dbo.usp_UpdateCacheAndAutoLogin"

        With comm.Parameters
            .Add(New SqlParameter("@ClinicFFID", SqlDbType.Int, 4))
            .Add(New SqlParameter("@AgencyFFID", SqlDbType.Int, 4))
            .Add(New SqlParameter("@StfpId", SqlDbType.UniqueIdentifier))
            .Add(New SqlParameter("@AllowLogon", SqlDbType.Bit))
        End With

        comm.Parameters("@ClinicFFID").Value = clinicFFID
        comm.Parameters("@AgencyFFID").Value = agencyFFID
        comm.Parameters("@StfpId").Value = stfpId
        comm.Parameters("@AllowLogon").Value = 0

        Try
            conn.Open()
            updateCacheAndAutoLogin = comm.ExecuteNonQuery
        Finally
            conn.Close()
        End Try

        Return updateCacheAndAutoLogin >= 0
    End Function

    ''' <summary>
    ''' Reads the key the same way GetAuthorizationMessage reads its message: the last row's first
    ''' column, or empty when there are no rows.
    ''' </summary>
    Private Function GetKey(ByVal agencyFFID As Integer, ByVal clinicFFID As Integer) As String
        Dim key As String = String.Empty

        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = My.Settings.WICConnectionString
        Dim comm As SqlClient.SqlCommand = conn.CreateCommand
        comm.CommandType = CommandType.StoredProcedure
        comm.CommandText = "dbo.usp_GetAuthorizationKey"

        With comm.Parameters
            .Add(New SqlParameter("@AuthKey", SqlDbType.VarChar, 1000))
            comm.Parameters(0).Direction = ParameterDirection.ReturnValue

            .Add(New SqlParameter("@ClinicFFID", SqlDbType.Int, 4))
            .Add(New SqlParameter("@AgencyFFID", SqlDbType.Int, 4))
        End With

        comm.Parameters("@ClinicFFID").Value = clinicFFID
        comm.Parameters("@AgencyFFID").Value = agencyFFID

        Try
            conn.Open()
            Dim readerResults As SqlDataReader = comm.ExecuteReader
            While readerResults.Read()
                key = readerResults.Item(0).ToString
            End While
        Finally
            conn.Close()
        End Try

        Return key
    End Function

    Public Function GetNDTAuthorizationKey(ByVal agencyFFID As Integer, ByVal clinicFFID As Integer, ByVal stfpId As Guid) As String
        Dim authMessage As String

        ' GetAuthorizationMessage takes the clinic first, so the argument order is swapped here on
        ' purpose.
        authMessage = GetAuthorizationMessage(clinicFFID, agencyFFID)

        ' The comparison trims and lowercases, so " OK " also passes. Any other text is returned
        ' unchanged as the refusal.
        If authMessage.Trim.ToLower = "ok" Then
            If UpdateCacheNrAndAllowLogin(agencyFFID, clinicFFID, stfpId) Then
                authMessage = GetKey(agencyFFID, clinicFFID)
            End If
        End If

        Return authMessage
    End Function
End Class
