' Moves rows of the State table between SQL Server and a typed StateReadOnlyDataTable through one
' SqlDataAdapter. GetAllStates fills the table from the select query, and the table, data set and
' row Update overloads send each changed row back through the insert, update or delete command
' that matches its RowState. Insert, Delete and the field-valued Update overloads skip the
' DataTable and run a command directly with the values the caller passes. The Adapter, Connection
' and CommandCollection properties share lazily built state: the first read of Adapter builds its
' three write commands on the current Connection, and assigning Connection later moves every
' command to the new one. Updates and deletes match a row by all five original column values, so a
' result of 0 means the stored row no longer has those values.
Namespace AdminUtilityDatasetTableAdapters
    
    ''' <summary>
    ''' Typed adapter for the State table. It has one select query, which fills StateReadOnly
    ''' ordered by Name. Its insert, update and delete commands use optimistic concurrency. The
    ''' adapter, the connection and the command array are each built on first access.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class StateReadOnlyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built by InitAdapter on the first read of Adapter. It keeps the insert, update and
        ''' delete commands for its whole life, and its select command is set again on each
        ''' GetAllStates call. Because it is declared WithEvents, adapter events such as RowUpdated
        ''' can be handled in this class with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or assigned. Each command created here
        ''' takes whatever connection this field holds at that moment, and only the Connection
        ''' setter moves commands to a new connection later.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' One-slot array created by InitCommandCollection. Slot 0 holds the select query that
        ''' GetAllStates gives to the adapter.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read only by GetAllStates. When it is False, Fill adds to the rows already in the table
        ''' instead of starting from an empty one.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' Only the flag is set here. No connection, adapter or command exists until first
            ' access, so creating an instance neither reads the settings nor contacts the
            ' database.
            MyBase.New
            ' By default GetAllStates empties the table before filling it.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read builds the adapter and all of its commands. Later reads find the
                ' field set and return the same adapter, so InitAdapter runs once per instance
                ' unless it throws.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Reading Connection before anything was assigned creates a connection from the
                ' application setting. The connection is created here but not opened; the methods
                ' that run commands open it as needed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter is read. Otherwise a first read of Adapter would
                ' build the commands from Connection and create another connection from settings.
                Me._connection = value
                ' Reading Adapter here may run InitAdapter for the first time. InitAdapter reads
                ' Connection and so gets the value just stored, which means the new commands are
                ' already on the new connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Every command is moved to the new connection, including the select that
                ' GetAllStates takes from slot 0. Reads and writes then share one connection, for
                ' example inside one transaction.
                Dim i As Integer = 0
                ' Reading CommandCollection may build the array here. In that case slot 0 is
                ' already on the new connection and the loop assigns the same value again.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' InitCommandCollection reads Connection. On a first GetAllStates call, this may
                ' be where the connection is created from settings.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Runs only while _adapter is Nothing, so the mapping and command setup below happens
            ' once per instance.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill returns rows into a source table named "Table". This mapping renames it to
            ' StateReadOnly, which Update(dataSet) relies on. Column names map one to one.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "StateReadOnly"
            ' Each query column maps to the typed column of the same name. With the adapter's
            ' default missing-mapping behavior, a column left out of this list would still arrive
            ' under its own name.
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("StateAbbreviation", "StateAbbreviation")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Connection here may run InitConnection. This read is why the Connection
            ' setter stores its field before it touches Adapter.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Every original column must still match. The delete affects 0 rows if the row was
            ' changed since it was read, or if any column is NULL in the database, because = never
            ' matches NULL.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [State] WHERE (([ID] = @Original_ID) AND ([StateAbbreviation] = @Orig"& _ 
                "inal_StateAbbreviation) AND ([Name] = @Original_Name) AND ([Status] = @Original_"& _ 
                "Status) AND ([InsertDt] = @Original_InsertDt))"
            ' Text means the string is sent as a SQL batch, not as the name of a stored procedure.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' These parameters read the row's Original version, so an edited row is still found by
            ' the values it was loaded with. Delete assigns them by index 0 to 4, so their order
            ' must match the WHERE clause.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' A size of 0 lets the provider take the length from each value, so strings are sent
            ' at full length and the database decides whether they fit the column.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StateAbbreviation", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StateAbbreviation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The insert command uses the same connection object as the delete command, so all
            ' writes follow one connection.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The SELECT after the INSERT returns the stored row, so the adapter can copy server
            ' values back into the DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [State] ([ID], [StateAbbreviation], [Name], [Status], [InsertDt]) VAL"& _ 
                "UES (@ID, @StateAbbreviation, @Name, @Status, @InsertDt);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, State"& _ 
                "Abbreviation, Name, Status, InsertDt FROM State WHERE (ID = @ID) ORDER BY Name"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' ID is taken from the row and not created by the database. Each added row must
            ' therefore carry its Guid before Update, and the trailing SELECT finds the new row by
            ' this same @ID.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StateAbbreviation", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StateAbbreviation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The update command shares the connection too, so a transaction on that connection
            ' covers all three write commands.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET clause includes ID, so an update may change the key. The WHERE clause uses
            ' original values, as the delete does.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [State] SET [ID] = @ID, [StateAbbreviation] = @StateAbbreviation, [Name] ="& _ 
                " @Name, [Status] = @Status, [InsertDt] = @InsertDt WHERE (([ID] = @Original_ID) "& _ 
                "AND ([StateAbbreviation] = @Original_StateAbbreviation) AND ([Name] = @Original_"& _ 
                "Name) AND ([Status] = @Original_Status) AND ([InsertDt] = @Original_InsertDt));"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, StateAbbreviation, Name, Status, InsertDt FROM State WHERE "& _ 
                "(ID = @ID) ORDER BY Name"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 4 carry current values and 5 to 9 carry original values. The
            ' ten-argument Update assigns them by these positions.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StateAbbreviation", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StateAbbreviation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StateAbbreviation", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StateAbbreviation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InsertDt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is created closed. Fill and the direct command methods each open it
            ' only for the length of their own call.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the WICConnectionString application setting.
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' There is only one query, and GetAllStates uses index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Slot 0 takes the connection as it stands when the array is first built. Later
            ' changes reach it only through the Connection setter.
            Me._commandCollection(0).Connection = Me.Connection
            ' There is no WHERE clause, so every State row is read whatever its Status. ORDER BY
            ' Name sets the order in which rows are added to the table.
            Me._commandCollection(0).CommandText = "SELECT     ID, StateAbbreviation, Name, Status, InsertDt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         State"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER"& _ 
                " BY Name"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function GetAllStates(ByVal dataTable As AdminUtilityDataset.StateReadOnlyDataTable) As Integer
            ' The select command is assigned on every call, so Fill always uses the all-states
            ' query.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clear also drops unsaved Added, Modified and Deleted rows, so pending edits are lost
            ' unless Update ran first. If dataTable is Nothing and the flag is True, this line
            ' throws NullReferenceException.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed. When ClearBeforeFill is False and the
            ' table has a primary key, rows with matching keys are overwritten instead of
            ' duplicated.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' With ClearBeforeFill True this is the row count of State at query time. For example,
            ' 50 rows in the database give 50 rows in the table and a return of 50.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Rows are sent one at a time in table order. A successful row is accepted and becomes
        ''' Unchanged. With the adapter's default settings the first failure stops the call, and
        ''' rows written before it stay written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AdminUtilityDataset.StateReadOnlyDataTable) As Integer
            ' Each row is sent according to its RowState. Added rows are inserted, Modified rows
            ' updated and Deleted rows deleted. An update or delete that affects 0 rows raises
            ' DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AdminUtilityDataset) As Integer
            ' The table is chosen by the name StateReadOnly. If the data set holds no table with
            ' that name, the adapter raises InvalidOperationException instead of writing nothing.
            Return Me.Adapter.Update(dataSet, "StateReadOnly")
        End Function
        
        ''' <summary>
        ''' Wrapping the row in a one-element array sends it down the same path as the array
        ''' overload. A concurrency failure on it still raises DBConcurrencyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Only this row is written. An Unchanged row writes nothing and returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are sent in array order. An empty array writes nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Runs the delete command directly with the values passed. No DataRow is read or changed,
        ''' so any loaded copy of the deleted row stays in its table until it is filled again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ID As System.Guid, ByVal Original_StateAbbreviation As String, ByVal Original_Name As String, ByVal Original_Status As String, ByVal Original_InsertDt As Date) As Integer
            ' Null strings are rejected before any database access. The WHERE clause compares with
            ' =, so a NULL original value could never match.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,System.Guid)
            ' Parameter 0 is already set when this check throws. Because the command is shared,
            ' the partly set values stay on it until the next call overwrites all five.
            If (Original_StateAbbreviation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StateAbbreviation")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_StateAbbreviation,String)
            End If
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Name,String)
            End If
            If (Original_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Status")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Status,String)
            End If
            ' Guid and Date are value types and cannot be Nothing, so only the three strings are
            ' checked. A default Date is still sent and simply fails to match.
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_InsertDt,Date)
            ' The connection is opened only if it is not already open. It is closed in Finally
            ' only if it was closed on entry, so a connection the caller opened stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a set of flags. Closed is 0, so 0 And Open gives 0, which is not
            ' Open, and Open is called. A state of Open, or Open plus Executing, gives Open after
            ' the mask, so the call is skipped.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the rows affected: 1 on success, 0 when the row was changed or removed
                ' since it was read.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a state of Closed on entry leads to a close here. The close runs whether
                ' ExecuteNonQuery returned or threw, so a failing delete does not leave open a
                ' connection that this method opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ID As System.Guid, ByVal StateAbbreviation As String, ByVal Name As String, ByVal Status As String, ByVal InsertDt As Date) As Integer
            ' As in Delete, the ID and InsertDt value types need no null check. Only the three
            ' string arguments can be rejected.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID,System.Guid)
            ' Null strings throw ArgumentNullException, so these columns cannot be written as NULL
            ' through this method.
            If (StateAbbreviation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StateAbbreviation")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(StateAbbreviation,String)
            End If
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Status,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(InsertDt,Date)
            ' The state is recorded before any Open call, so the Finally block below can tell
            ' whether this call opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Returns 1 for a successful insert. The trailing SELECT does not add to the
                ' count.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' A connection that was already open, for example one the caller opened for a
                ' transaction, is not closed here.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ID As System.Guid, ByVal StateAbbreviation As String, ByVal Name As String, ByVal Status As String, ByVal InsertDt As Date, ByVal Original_ID As System.Guid, ByVal Original_StateAbbreviation As String, ByVal Original_Name As String, ByVal Original_Status As String, ByVal Original_InsertDt As Date) As Integer
            ' Indexes follow the order the parameters were added in InitAdapter: new values 0 to
            ' 4, original values 5 to 9.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID,System.Guid)
            ' The checks run in argument order. For example, a Nothing in Original_Name throws
            ' after parameters 0 to 6 are set and before any database access.
            If (StateAbbreviation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("StateAbbreviation")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(StateAbbreviation,String)
            End If
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Status,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(InsertDt,Date)
            ' The original values fill the WHERE clause. They must be the values the row had when
            ' it was read, not the edited ones, or no row matches and the result is 0.
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_ID,System.Guid)
            If (Original_StateAbbreviation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_StateAbbreviation")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_StateAbbreviation,String)
            End If
            If (Original_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Name,String)
            End If
            If (Original_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Status,String)
            End If
            ' As with the new InsertDt, the original date must equal the stored value exactly for
            ' the row to match.
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_InsertDt,Date)
            ' This uses the same open-and-restore pattern as Insert and Delete, applied to the
            ' update command's connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' 0 means no row matched every original value.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only when it was closed on entry, whether the update
                ' succeeded or threw.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal StateAbbreviation As String, ByVal Name As String, ByVal Status As String, ByVal InsertDt As Date, ByVal Original_ID As System.Guid, ByVal Original_StateAbbreviation As String, ByVal Original_Name As String, ByVal Original_Status As String, ByVal Original_InsertDt As Date) As Integer
            ' Passes Original_ID as the new ID as well, so this overload never changes a row's
            ' key.
            Return Me.Update(Original_ID, StateAbbreviation, Name, Status, InsertDt, Original_ID, Original_StateAbbreviation, Original_Name, Original_Status, Original_InsertDt)
        End Function
    End Class
    
End Namespace
