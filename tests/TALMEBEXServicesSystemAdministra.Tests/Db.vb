<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the SQL Server stand-in once for the test run, on the port the App.config names, and
''' runs plain SQL against it to put test data in and read results back.
''' </summary>
Public Module Db
    Public Const Wic As String = "WIC"
    Public Const WicSync As String = "WIC_SYNC"
    Public ReadOnly Staff As Guid = New Guid("00000000-0000-0000-0000-000000000001")

    ''' <summary>The port of the connection strings in App.config.</summary>
    Private Const Port As Integer = 14331

    Private ReadOnly Server As New Lazy(Of SqlServerStandIn.TdsServer)(
        Function()
            Dim started As New SqlServerStandIn.TdsServer(Port, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database"))
            started.Start()
            ApplySettings()
            EntityFrameworkResources.EntityFrameworkResources.Register()
            Return started
        End Function)

    ''' <summary>
    ''' Mono's settings provider reads the entry assembly's config file, and a test run has no entry
    ''' assembly; so the library's settings take the values of this App.config's applicationSettings here.
    ''' </summary>
    Private Sub ApplySettings()
        Dim name As String = "TALMEBEX.Services.SystemAdministration.Datasets.My.MySettings"
        Dim section As ClientSettingsSection = CType(ConfigurationManager.GetSection("applicationSettings/" & name), ClientSettingsSection)
        Dim settings As SettingsBase = CType(GetType(LocalAgencies).Assembly.GetType(name).GetProperty("Default").GetValue(Nothing), SettingsBase)
        For Each element As SettingElement In section.Settings
            settings(element.Name) = element.Value.ValueXml.InnerText
        Next
    End Sub

    Public Sub EnsureStarted()
        Dim started As SqlServerStandIn.TdsServer = Server.Value
    End Sub

    Private Function Open(catalog As String) As SqlConnection
        EnsureStarted()
        Dim connection As New SqlConnection(ConnectionString(catalog))
        connection.Open()
        Return connection
    End Function

    Public Function ConnectionString(catalog As String) As String
        Return "Data Source=127.0.0.1," & Port & ";Initial Catalog=" & catalog & ";User ID=tester;Password=tester"
    End Function

    Private Function Command(connection As SqlConnection, sql As String, values As Object()) As SqlCommand
        Dim cmd As New SqlCommand(sql, connection)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>Runs a statement whose values are @p0, @p1 ...; gives the rows it changed.</summary>
    Public Function Execute(catalog As String, sql As String, ParamArray values As Object()) As Integer
        Using connection As SqlConnection = Open(catalog)
            Return Command(connection, sql, values).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Runs a query whose values are @p0, @p1 ...</summary>
    Public Function Query(catalog As String, sql As String, ParamArray values As Object()) As DataTable
        Using connection As SqlConnection = Open(catalog)
            Dim table As New DataTable()
            Call New SqlDataAdapter(Command(connection, sql, values)).Fill(table)
            Return table
        End Using
    End Function
End Module
