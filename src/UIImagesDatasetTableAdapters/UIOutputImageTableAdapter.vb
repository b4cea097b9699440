' Reads and writes rows of the UIOutputImage SQL Server table for a typed dataset table, through
' one SqlDataAdapter that is built on first use. The connection, the adapter with its insert,
' update and delete commands, and the single select command are each created lazily by their
' property getters, and all of them share one SqlConnection, which the Connection setter re-points
' in one step. GetUIOutputImages fills a UIOutputImageDataTable with every row of the table, and
' the table-based Update overloads send its pending changes back, with the adapter choosing a
' command by each row's state. Insert, Delete and the value-based Update overloads instead bind
' their arguments to those same commands by parameter position and run them directly, opening the
' connection only for the call when it was closed.
Imports TALMEBEX.Services.SystemAdministration.Datasets.UIImagesDatasetTableAdapters

Namespace UIImagesDatasetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class UIOutputImageTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created by InitAdapter on the first read of Adapter. It holds the table mapping and the
        ''' delete, insert and update commands, and it gets its SelectCommand just before each fill.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Shared by every command this class builds. It stays Nothing until the Connection getter
        ''' or the Connection setter runs.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds the query commands used for filling; InitCommandCollection creates it with exactly
        ''' one command at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Read by GetUIOutputImages to decide whether the target table is emptied before rows are
        ''' fetched.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' Goes through the property so that, by default, every fill starts from an empty
            ' table.
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation: InitAdapter reads Me.Connection, so the first read of Adapter can
                ' also create the connection from application settings.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                ' Stored first, because reading Me.Adapter or Me.CommandCollection below may build
                ' those objects for the first time, and their Init methods read Me.Connection, so
                ' they pick up this new value and not a settings-based connection.
                Me._connection = value
                ' Each command is re-pointed separately because every command holds its own
                ' Connection reference, and changing _connection alone does not affect commands
                ' that were already built.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select commands are re-pointed as well. SelectCommand itself is not set here
                ' because GetUIOutputImages copies CommandCollection(0) into it before each fill.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built on the first read, with the connection current at that moment. Later
                ' connection changes reach it only through the Connection setter.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' When True (the default set in New), GetUIOutputImages empties the table before filling
        ''' it; when False, fetched rows are added to what the table already holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            ' Runs once per instance, from the Adapter getter. The parameter order set below is
            ' relied on by index in Delete, Insert and Update, so adding or reordering parameters
            ' here means changing those methods too.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a data adapter gives the first result set it reads; this mapping
            ' sends that result into the dataset's UIOutputImage table, with each column keeping
            ' the same name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "UIOutputImage"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("InsertDt", "InsertDt")
            tableMapping.ColumnMappings.Add("OutputImage", "OutputImage")
            tableMapping.ColumnMappings.Add("ImageTypeCd", "ImageTypeCd")
            tableMapping.ColumnMappings.Add("InsertStfpId", "InsertStfpId")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: a row is deleted only if its ID, ImageTypeCd, InsertStfpId
            ' and InsertDt still equal the values originally loaded. OutputImage is not compared.
            ' When nothing matches, no row is affected, which the adapter's Update reports as a
            ' concurrency failure.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [UIOutputImage] WHERE (([ID] = @Original_ID) AND ([ImageTypeCd] = @Original_ImageTypeCd) AND ([InsertStfpId] = @Original_InsertStfpId) AND ([InsertDt] = @Original_InsertDt))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter takes its value from the named source column, using the row's
            ' Original version, so during Adapter.Update the WHERE clause sees the values as
            ' loaded and not as edited.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImageTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ImageTypeCd", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsertStfpId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertStfpId", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertDt", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The trailing SELECT re-reads the inserted row by its ID, so during Adapter.Update
            ' the values the database actually stored are copied back into the DataRow. When
            ' Insert runs this command through ExecuteNonQuery, that result set is discarded.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [UIOutputImage] ([ID], [ImageTypeCd], [OutputImage], [InsertStfpId], [InsertDt]) VALUES (@ID, @ImageTypeCd, @OutputImage, @InsertStfpId, @InsertDt);" & vbCrLf & "SELECT ID, ImageTypeCd, OutputImage, InsertStfpId, InsertDt FROM UIOutputImage WHERE (ID = @ID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Index order 0 to 4 is ID, ImageTypeCd, OutputImage, InsertStfpId, InsertDt, matching
            ' the positional assignments in Insert. Each value comes from the row's Current
            ' version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ImageTypeCd", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutputImage", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "OutputImage", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertStfpId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertDt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list writes every column, including the key, while the WHERE clause uses the
            ' Original values for the concurrency check. The follow-up SELECT finds the row by the
            ' new @ID, so a changed ID can still be read back.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [UIOutputImage] SET [ID] = @ID, [ImageTypeCd] = @ImageTypeCd, [OutputImage] = @OutputImage, [InsertStfpId] = @InsertStfpId, [InsertDt] = @InsertDt WHERE (([ID] = @Original_ID) AND ([ImageTypeCd] = @Original_ImageTypeCd) AND ([InsertStfpId] = @Original_InsertStfpId) AND ([InsertDt] = @Original_InsertDt));" & vbCrLf & "SELECT ID, ImageTypeCd, OutputImage, InsertStfpId, InsertDt FROM UIOutputImage WHERE (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImageTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ImageTypeCd", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutputImage", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "OutputImage", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertStfpId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertStfpId", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertDt", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Indexes 5 to 8 carry the Original versions used by the WHERE clause; indexes 0 to 4
            ' are the new Current values, as assigned in the value-based Update.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImageTypeCd", Global.System.Data.SqlDbType.[Char], 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ImageTypeCd", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsertStfpId", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertStfpId", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InsertDt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "InsertDt", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is taken from the project's application settings. Nothing is
            ' opened here; the Fill call and the direct command methods open the connection when
            ' needed.
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            ' In Visual Basic the bound given is the upper index, so this array has exactly one
            ' element, index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE clause, so a fill loads every row of the table, including each OutputImage
            ' value.
            Me._commandCollection(0).CommandText = "SELECT     ID, ImageTypeCd, OutputImage, InsertStfpId, InsertDt" & vbCrLf & "FROM         UIOutputImage"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Function GetUIOutputImages(ByVal dataTable As UIImagesDataset.UIOutputImageDataTable) As Integer
            ' The select command is assigned on every call, so a connection change made through
            ' the Connection setter, which updates CommandCollection(0), is in effect for this
            ' fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing is skipped when ClearBeforeFill is False, so repeated calls then keep the
            ' earlier rows in the table.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Fill opens a closed connection and closes it again itself. It returns the number of
            ' rows it added or refreshed, so an empty database table gives 0.
            Return Me.Adapter.Fill(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As UIImagesDataset.UIOutputImageDataTable) As Integer
            ' For each changed row, the adapter runs InsertCommand, UpdateCommand or DeleteCommand
            ' based on the row's state. The result counts the rows that were processed, and
            ' unchanged rows are skipped.
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As UIImagesDataset) As Integer
            ' Processes only the UIOutputImage table of the given dataset. Rows in other tables
            ' are not touched.
            Return Me.Adapter.Update(dataSet, "UIOutputImage")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it goes through the same array-based
            ' Update as the overload below.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overridable Overloads Function Delete(ByVal Original_ID As Global.System.Guid, ByVal Original_ImageTypeCd As String, ByVal Original_InsertStfpId As Global.System.Guid, ByVal Original_InsertDt As Date) As Integer
            ' Values are bound by position, which matches the parameter order built in InitAdapter
            ' (ID, ImageTypeCd, InsertStfpId, InsertDt). Guid and Date are value types and cannot
            ' be Nothing, so only the string needs a check.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID, Global.System.Guid)
            ' A Nothing type code is rejected before any database call. This keeps a NULL from
            ' reaching the equality test, which would then match no row.
            If (Original_ImageTypeCd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImageTypeCd")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ImageTypeCd, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_InsertStfpId, Global.System.Guid)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_InsertDt, Date)
            Dim returnValue As Integer
            ' The state is saved before opening, so the Finally block can restore it: a connection
            ' the caller had already opened stays open, and one that was closed is closed again
            ' even if the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so the Open bit is tested with And and not by plain
            ' equality.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                returnValue = Me.Adapter.DeleteCommand.ExecuteNonQuery()
            Finally
                ' Only a connection found Closed is closed here, so one that the caller owns and
                ' keeps open is never closed by this call.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
            ' Returns the number of rows the DELETE reports as affected. A 0 means no row still
            ' matched all four original values; unlike Adapter.Update, this method raises no error
            ' for it.
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overridable Overloads Function Insert(ByVal ID As Global.System.Guid, ByVal ImageTypeCd As String, ByVal OutputImage() As Byte, ByVal InsertStfpId As Global.System.Guid, ByVal InsertDt As Date) As Integer
            ' Arguments are bound by position, following the InsertCommand parameter order ID,
            ' ImageTypeCd, OutputImage, InsertStfpId, InsertDt.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(ID, Global.System.Guid)
            If (ImageTypeCd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImageTypeCd")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ImageTypeCd, String)
            End If
            ' Only Nothing is rejected; an empty byte array is passed through and stored as a
            ' zero-length binary value.
            If (OutputImage Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutputImage")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OutputImage, Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(InsertStfpId, Global.System.Guid)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(InsertDt, Date)
            Dim returnValue As Integer
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                ' ExecuteNonQuery ignores the trailing SELECT's rows, so the return value reflects
                ' the INSERT, normally 1 for one new row.
                returnValue = Me.Adapter.InsertCommand.ExecuteNonQuery()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal ID As Global.System.Guid, ByVal ImageTypeCd As String, ByVal OutputImage() As Byte, ByVal InsertStfpId As Global.System.Guid, ByVal InsertDt As Date, ByVal Original_ID As Global.System.Guid, ByVal Original_ImageTypeCd As String, ByVal Original_InsertStfpId As Global.System.Guid, ByVal Original_InsertDt As Date) As Integer
            ' Indexes 0 to 4 take the new values and indexes 5 to 8 take the originals for the
            ' WHERE clause. The same null checks as in Insert apply, plus one for
            ' Original_ImageTypeCd.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ID, Global.System.Guid)
            If (ImageTypeCd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImageTypeCd")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ImageTypeCd, String)
            End If
            If (OutputImage Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OutputImage")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(OutputImage, Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InsertStfpId, Global.System.Guid)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(InsertDt, Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_ID, Global.System.Guid)
            ' A Nothing original type code would make the WHERE comparison match no row, so it is
            ' rejected before anything is sent.
            If (Original_ImageTypeCd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImageTypeCd")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_ImageTypeCd, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_InsertStfpId, Global.System.Guid)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_InsertDt, Date)
            Dim returnValue As Integer
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                ' The result is the number of rows the UPDATE reports as affected. A 0 means the
                ' original values no longer match a stored row, and no exception is raised for it.
                returnValue = Me.Adapter.UpdateCommand.ExecuteNonQuery()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal ImageTypeCd As String, ByVal OutputImage() As Byte, ByVal InsertStfpId As Global.System.Guid, ByVal InsertDt As Date, ByVal Original_ID As Global.System.Guid, ByVal Original_ImageTypeCd As String, ByVal Original_InsertStfpId As Global.System.Guid, ByVal Original_InsertDt As Date) As Integer
            ' Passes Original_ID as the new ID, so this overload changes every column except the
            ' key. For example, a row with ID g and a new ImageTypeCd is written with SET ID = g,
            ' WHERE ID = g.
            Return Me.Update(Original_ID, ImageTypeCd, OutputImage, InsertStfpId, InsertDt, Original_ID, Original_ImageTypeCd, Original_InsertStfpId, Original_InsertDt)
        End Function
    End Class
End Namespace
