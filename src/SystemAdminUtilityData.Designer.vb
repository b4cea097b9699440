Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Public Class SystemAdminUtilityData
	Implements IDisposable
	
	Private disposedValue As Boolean = False		' To detect redundant calls
	
	Public Sub New()
		MyBase.New()

	End Sub
	
	Public Function GetDataset(ByVal command As SqlClient.SqlCommand, ByVal datasetName As String) As DataSet
		
		Dim dsCommand As DataSet = New DataSet
		Dim dataAdapter As New SqlClient.SqlDataAdapter(command)
		
		dataAdapter.Fill(dsCommand, datasetName)
		
		Return dsCommand
		
	End Function
	
    Public Function GetSqlConnectionString() As String

        Return My.Settings.WICConnectionString

    End Function
    Public Function GetSqlSyncConnectionString() As String

        Return My.Settings.WICSYNCConnectionString

    End Function

	Public Sub TransferClinicFamilies(ByVal oldClinicId As Guid, ByVal newClinicId As Guid, ByVal stfpID As Guid)
		Dim sqlConn As SqlClient.SqlConnection
		Dim cmdInsert As SqlClient.SqlCommand
		
		sqlConn = New SqlClient.SqlConnection(Me.GetSqlConnectionString)
		cmdInsert = sqlConn.CreateCommand
		
		cmdInsert.CommandType = CommandType.StoredProcedure
		cmdInsert.CommandText = "usp_TransferClinicFamilies"
		cmdInsert.Parameters.Add(New SqlClient.SqlParameter("@oldClinic", SqlDbType.UniqueIdentifier, 1000))
		cmdInsert.Parameters.Add(New SqlClient.SqlParameter("@newClinic", SqlDbType.UniqueIdentifier, 1000))
		cmdInsert.Parameters.Add(New SqlClient.SqlParameter("@stfp_id", SqlDbType.UniqueIdentifier, 1000))
		cmdInsert.Parameters("@oldClinic").Value = oldClinicId
		cmdInsert.Parameters("@newClinic").Value = newClinicId
		cmdInsert.Parameters("@stfp_id").Value = stfpID
		
		Try
			sqlConn.Open()
			cmdInsert.ExecuteNonQuery()
		Finally
			sqlConn.Close()
			cmdInsert.Dispose()
			sqlConn.Dispose()
		End Try

	End Sub
	
	Public Function GetFINumbers(ByVal numRequested As Byte) As Integer
		
		Dim finNum As Integer = 0
		Dim sqlConnStr As String = Me.GetSqlConnectionString()
		Using sqlConn As New SqlClient.SqlConnection(sqlConnStr)
			
			Try
				
				Dim cmdFINums As New SqlClient.SqlCommand() With { _
					.Connection = sqlConn, _
					.CommandType = CommandType.StoredProcedure, _
					.CommandText = "usp_GetFINumbers" _
				}
				cmdFINums.Parameters.Add("@numRequested", SqlDbType.TinyInt)
				cmdFINums.Parameters("@numRequested").Value = numRequested
				Dim cmdRes As Object
				sqlConn.Open()
				cmdRes = cmdFINums.ExecuteScalar
				finNum = Convert.ToInt32(cmdRes)
				cmdFINums.Dispose()
			Catch ex As DBConcurrencyException
				If sqlConn IsNot Nothing AndAlso sqlConn.State = ConnectionState.Open Then
					sqlConn.Close()
				End If
				
				finNum = GetFINumbers(numRequested)
				
			Catch ex As Exception
				Throw ex
				
			End Try
		End Using
		
		Return finNum
	End Function
	
	Public Sub UpdateStaffPersonCache(ByVal clinicIds As Dictionary(Of Guid, Guid), ByVal stfpId As Guid)
		Dim sqlConnString As String = Me.GetSqlConnectionString()
		
		Try
			Using sqlConn As New SqlClient.SqlConnection(sqlConnString)
				
				sqlConn.Open()
				For Each clinicId As Guid In clinicIds.Keys
					Dim cmdUpdate As New SqlClient.SqlCommand() With { _
						.Connection = sqlConn, _
						.CommandType = CommandType.StoredProcedure, _
						.CommandText = "usp_UpdateStaffPersonCache" _
					}
					cmdUpdate.Parameters.Add("@LA_FFID", SqlDbType.Int)
					cmdUpdate.Parameters("@LA_FFID").Value = Nothing
					cmdUpdate.Parameters.Add("@LA_GUID", SqlDbType.UniqueIdentifier)
					cmdUpdate.Parameters("@LA_GUID").Value = clinicIds.Item(clinicId)
					cmdUpdate.Parameters.Add("@Clinic_FFID", SqlDbType.Int)
					cmdUpdate.Parameters("@Clinic_FFID").Value = Nothing
					cmdUpdate.Parameters.Add("@Clinic_GUID", SqlDbType.UniqueIdentifier)
					cmdUpdate.Parameters("@Clinic_GUID").Value = clinicId
					cmdUpdate.Parameters.Add("@StfpId", SqlDbType.UniqueIdentifier)
					cmdUpdate.Parameters("@StfpId").Value = stfpId
					cmdUpdate.ExecuteNonQuery()
					cmdUpdate.Dispose()
				Next
			End Using
			
		Catch ex As Exception
			Throw ex
		End Try
	End Sub
	
	Public Sub UpdateStaffPersonCache(ByVal LAIds As List(Of Guid), ByVal stfpId As Guid)
		Dim sqlConnString As String = Me.GetSqlConnectionString()
		
		Try
			Using sqlConn As New SqlClient.SqlConnection(sqlConnString)
				
				sqlConn.Open()
				For Each laID As Guid In LAIds
					Dim cmdUpdate As New SqlClient.SqlCommand() With { _
						.Connection = sqlConn, _
						.CommandType = CommandType.StoredProcedure, _
						.CommandText = "usp_UpdateStaffPersonCache" _
					}
					cmdUpdate.Parameters.Add("@LA_FFID", SqlDbType.Int)
					cmdUpdate.Parameters("@LA_FFID").Value = Nothing
					cmdUpdate.Parameters.Add("@LA_GUID", SqlDbType.UniqueIdentifier)
					cmdUpdate.Parameters("@LA_GUID").Value = laID
					cmdUpdate.Parameters.Add("@Clinic_FFID", SqlDbType.Int)
					cmdUpdate.Parameters("@Clinic_FFID").Value = Nothing
					cmdUpdate.Parameters.Add("@Clinic_GUID", SqlDbType.UniqueIdentifier)
					cmdUpdate.Parameters("@Clinic_GUID").Value = Nothing
					cmdUpdate.Parameters.Add("@StfpId", SqlDbType.UniqueIdentifier)
					cmdUpdate.Parameters("@StfpId").Value = stfpId
					cmdUpdate.ExecuteNonQuery()
					cmdUpdate.Dispose()
				Next
			End Using
			
		Catch ex As Exception
			Throw ex
		End Try
	End Sub


    Public Function PerformNDTValidationChecks(ByVal agencyID As Int16, ByVal clinicID As Int16, ByVal isNDT As Boolean) As Dictionary(Of String, String)

        Dim sqlConnString As String = Me.GetSqlSyncConnectionString()
        Dim list As Dictionary(Of String, String) = New Dictionary(Of String, String)
        list.Add("Status", "6")
        Try
            Dim connection As New SqlClient.SqlConnection(sqlConnString)
            Dim cmd As New SqlClient.SqlCommand
            Dim sql As String = String.Empty

            sql = "dbo.usp_CheckLocalAgencyStatus "

            cmd = New SqlClient.SqlCommand(sql, connection)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.Add("@agencyId", SqlDbType.SmallInt).Value = agencyID
            cmd.Parameters.Add("@ClinicId", SqlDbType.SmallInt).Value = clinicID
            If (isNDT) Then
                cmd.Parameters.Add("@isNDT", SqlDbType.Bit).Value = 1
            Else
                cmd.Parameters.Add("@isNDT", SqlDbType.Bit).Value = 0
            End If

            Dim activationCode As SqlClient.SqlParameter = cmd.Parameters.Add("@activationCode", SqlDbType.Char, 10)
            activationCode.Direction = ParameterDirection.Output
            Dim authorizationKey As SqlClient.SqlParameter = cmd.Parameters.Add("@authorizationKey", SqlDbType.Char, 4)
            authorizationKey.Direction = ParameterDirection.Output
            Dim status As SqlClient.SqlParameter = cmd.Parameters.Add("@status", SqlDbType.Int)
            status.Direction = ParameterDirection.ReturnValue

            Try
                connection.Open()

                cmd.ExecuteNonQuery()
                If ((Not status Is Nothing) AndAlso (Not status.Value.Equals(DBNull.Value))) Then
                    If (list.ContainsKey("Status")) Then
                        list("Status") = status.Value.ToString()
                    Else
                        list.Add("Status", status.Value.ToString())
                    End If
                    list.Add("ActivationKey", activationCode.Value.ToString())
                    list.Add("AuthorizationKey", authorizationKey.Value.ToString())
                End If
            Catch ex As Exception
                Throw
            Finally
                connection.Close()
                connection.Dispose()
                cmd.Dispose()
            End Try

        Catch ex As Exception
            Throw
        End Try

        Return list

    End Function


    Public Function SetDisconnectedOrNDTServer(ByVal agencyID As Int16, ByVal clinicID As Int16, ByVal isActive As Boolean, ByVal isNDT As Boolean, ByVal schedOffset As String, ByVal computername As String) As Dictionary(Of String, String)

        Dim sqlConnString As String = Me.GetSqlSyncConnectionString()
        Dim list As Dictionary(Of String, String) = New Dictionary(Of String, String)

        Dim connection As New SqlClient.SqlConnection(sqlConnString)

            Try

            Dim cmd As New SqlClient.SqlCommand
            cmd = New SqlClient.SqlCommand("dbo.usp_SetDisconnectedOrNDTServer", connection)
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.Add("@agencyId", SqlDbType.VarChar).Value = agencyID.ToString()
            cmd.Parameters.Add("@active", SqlDbType.Bit).Value = isActive
            cmd.Parameters.Add("@isNDT", SqlDbType.Bit).Value = isNDT
            cmd.Parameters.Add("@staffID", SqlDbType.UniqueIdentifier).Value = New Guid("00000000-0000-0000-0000-000000000002")
            cmd.Parameters.Add("@schedOffset", SqlDbType.VarChar).Value = schedOffset
            If clinicID = 0 Then
                cmd.Parameters.Add("@clinicId", SqlDbType.Int).Value = Nothing
            Else
                cmd.Parameters.Add("@clinicId", SqlDbType.Int).Value = Convert.ToInt32(clinicID)
            End If
            cmd.Parameters.Add("@keyLifeInHours", SqlDbType.Int).Value = 0
            If (isNDT) Then
                cmd.Parameters.Add("@computerName", SqlDbType.VarChar).Value = computername
            Else
                cmd.Parameters.Add("@computerName", SqlDbType.VarChar).Value = Nothing
            End If

            Dim validationCode As SqlClient.SqlParameter = cmd.Parameters.Add("@validationCode", SqlDbType.VarChar, 6)
            validationCode.Direction = ParameterDirection.Output
            Dim authorizationKey As SqlClient.SqlParameter = cmd.Parameters.Add("@authorizationKey", SqlDbType.VarChar, 4)
            authorizationKey.Direction = ParameterDirection.Output
            Dim status As SqlClient.SqlParameter = cmd.Parameters.Add("@status", SqlDbType.Int)
            status.Direction = ParameterDirection.ReturnValue

            connection.Open()

            cmd.ExecuteNonQuery()
            If ((Not status Is Nothing) AndAlso (Not status.Value.Equals(DBNull.Value))) Then
                list.Add("Status", status.Value.ToString())
                If (status.Value = 0) Then
                    list.Add("ActivationKey", validationCode.Value.ToString())
                    list.Add("AuthorizationKey", authorizationKey.Value.ToString())
                End If
            Else
                'Default it to validate error occured
                list.Add("Status", "6")
            End If

        Catch ex As Exception
            Throw
        Finally
            connection.Close()
            connection.Dispose()
        End Try

        Return list

    End Function

    Public Function GetAllAuthorizationKeys() As DataSet
        Dim sqlConnString As String = Me.GetSqlConnectionString()
        Dim connection As New SqlClient.SqlConnection(sqlConnString)
        Dim sql As String

        Dim ds As New DataSet
        sql = "Select localAgency.FFLocalAgencyId, localAgency.Name, " & _
            "clinic.FFClinicId, clinic.Name, AuthorizationKey from clinic " & _
            " inner join localAgency on localAgency.Id = clinic.LA_ID " & _
            " Where clinic.AuthorizationKey is not null " & _
            "order by localAgency.FFLocalAgencyId, clinic.ffClinicID"

        Try
            Dim cmd As New SqlClient.SqlCommand(sql, connection)
            Dim cadapt As New SqlClient.SqlDataAdapter(cmd)
            connection.Open()
            cadapt.Fill(ds, "Clinic")

        Catch ex As Exception
            Throw

        Finally
            connection.Close()
            connection.Dispose()
        End Try

        Return ds

    End Function


    Public Function RefreshSyncList(ByVal fromDT As DateTime, ByVal toDt As DateTime) As DataSet

        Dim sqlConnString As String = Me.GetSqlConnectionString()
        Dim connection As New SqlClient.SqlConnection(sqlConnString)

        Dim sqlAdapt As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        Dim cmd As New SqlClient.SqlCommand

        Try
            cmd = New SqlClient.SqlCommand
            cmd.Connection = connection
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "usp_SynchronizationLog"
            cmd.Parameters.Add("@fromDt", SqlDbType.DateTime).Value = fromDT
            cmd.Parameters.Add("@toDt", SqlDbType.DateTime).Value = toDt

            sqlAdapt = New SqlClient.SqlDataAdapter(cmd)
            sqlAdapt.Fill(ds)
            ds.Tables(0).TableName = "SyncSummary"

        Catch ex As Exception
            Throw

        End Try

        Return ds

    End Function

    Public Function GetSyncLogDetailsAndErrors(ByVal syncID As String, ByVal getEvents As Boolean, ByVal getErrors As Boolean) As DataSet

        Dim sqlConnString As String = Me.GetSqlSyncConnectionString()
        Dim connection As New SqlClient.SqlConnection(sqlConnString)
        Dim sql As String = String.Empty

        If (getEvents) Then
            sql = "SELECT Dt AS 'Date', EventMessage AS 'Message' FROM dbo.SynchronizationLogDetail WHERE LS_ID = @syncID"
            If (getErrors) Then
                sql &= vbCrLf & "UNION" & vbCrLf
            End If
        End If
        If (getErrors) Then
            sql &= "SELECT Dt AS 'Date', ErrorMessage AS 'Message' FROM dbo.SynchronizationLogError WHERE LS_ID = @syncID"
        End If
        sql &= vbCrLf & "ORDER BY [Date]"

        Dim cmd As New SqlClient.SqlDataAdapter(sql, sqlConnString)
        cmd.SelectCommand.Parameters.AddWithValue("@syncID", If(syncID, String.Empty))
        Dim ds As New DataSet

        Try


            cmd.Fill(ds)
            ds.Tables(0).TableName = "SyncDetails"

        Catch ex As Exception
            Throw

        End Try
        Return ds

    End Function

#Region " IDisposable Support "
	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		If Not Me.disposedValue Then
			If disposing Then
			End If
		End If
		Me.disposedValue = True
	End Sub
	
	' This code added by Visual Basic to correctly implement the disposable pattern.
	Public Sub Dispose() Implements IDisposable.Dispose
		' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
		Dispose(True)
		GC.SuppressFinalize(Me)
	End Sub
#End Region

End Class
