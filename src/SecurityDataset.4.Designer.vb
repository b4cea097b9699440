Option Strict Off
Option Explicit On

Partial Public Class SecurityDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SecurityUnitDataTable
        Inherits Global.System.Data.TypedTableBase(Of SecurityUnitRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SecurityUnitRowDeleted As SecurityUnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSecurityUnitRow(ByVal row As SecurityUnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSecurityUnitRow(ByVal ID As System.Guid, ByVal Name As String, ByVal BusinessServiceCd As String, ByVal TodayIn As Boolean, ByVal DisconnectedIn As Boolean, ByVal TaskIn As Boolean, ByVal StateIn As Boolean, ByVal LAIn As Boolean, ByVal ClinicIn As Boolean, ByVal DisplaySeqNr As Byte, ByVal ParameterName As String, ByVal ParameterValue As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date) As SecurityUnitRow
            Dim rowSecurityUnitRow As SecurityUnitRow = CType(Me.NewRow,SecurityUnitRow)
            Dim columnValuesArray() As Object = New Object() {ID, Name, BusinessServiceCd, TodayIn, DisconnectedIn, TaskIn, StateIn, LAIn, ClinicIn, DisplaySeqNr, ParameterName, ParameterValue, InsertStfpID, InsertDt}
            rowSecurityUnitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSecurityUnitRow)
            Return rowSecurityUnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As System.Guid) As SecurityUnitRow
            Return CType(Me.Rows.Find(New Object() {ID}),SecurityUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SecurityUnitDataTable = CType(MyBase.Clone,SecurityUnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SecurityUnitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnBusinessServiceCd = MyBase.Columns("BusinessServiceCd")
            Me.columnTodayIn = MyBase.Columns("TodayIn")
            Me.columnDisconnectedIn = MyBase.Columns("DisconnectedIn")
            Me.columnTaskIn = MyBase.Columns("TaskIn")
            Me.columnStateIn = MyBase.Columns("StateIn")
            Me.columnLAIn = MyBase.Columns("LAIn")
            Me.columnClinicIn = MyBase.Columns("ClinicIn")
            Me.columnDisplaySeqNr = MyBase.Columns("DisplaySeqNr")
            Me.columnParameterName = MyBase.Columns("ParameterName")
            Me.columnParameterValue = MyBase.Columns("ParameterValue")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnBusinessServiceCd = New Global.System.Data.DataColumn("BusinessServiceCd", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessServiceCd)
            Me.columnTodayIn = New Global.System.Data.DataColumn("TodayIn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodayIn)
            Me.columnDisconnectedIn = New Global.System.Data.DataColumn("DisconnectedIn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisconnectedIn)
            Me.columnTaskIn = New Global.System.Data.DataColumn("TaskIn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskIn)
            Me.columnStateIn = New Global.System.Data.DataColumn("StateIn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateIn)
            Me.columnLAIn = New Global.System.Data.DataColumn("LAIn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAIn)
            Me.columnClinicIn = New Global.System.Data.DataColumn("ClinicIn", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClinicIn)
            Me.columnDisplaySeqNr = New Global.System.Data.DataColumn("DisplaySeqNr", GetType(Global.System.Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplaySeqNr)
            Me.columnParameterName = New Global.System.Data.DataColumn("ParameterName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterName)
            Me.columnParameterValue = New Global.System.Data.DataColumn("ParameterValue", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameterValue)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnBusinessServiceCd.AllowDBNull = false
            Me.columnBusinessServiceCd.MaxLength = 4
            Me.columnTodayIn.AllowDBNull = false
            Me.columnDisconnectedIn.AllowDBNull = false
            Me.columnTaskIn.AllowDBNull = false
            Me.columnDisplaySeqNr.AllowDBNull = false
            Me.columnParameterName.MaxLength = 100
            Me.columnParameterValue.MaxLength = 50
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSecurityUnitRow() As SecurityUnitRow
            Return CType(Me.NewRow,SecurityUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SecurityUnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SecurityUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SecurityUnitRowChangedEvent) Is Nothing) Then
                RaiseEvent SecurityUnitRowChanged(Me, New SecurityUnitRowChangeEvent(CType(e.Row,SecurityUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SecurityUnitRowChangingEvent) Is Nothing) Then
                RaiseEvent SecurityUnitRowChanging(Me, New SecurityUnitRowChangeEvent(CType(e.Row,SecurityUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SecurityUnitRowDeletedEvent) Is Nothing) Then
                RaiseEvent SecurityUnitRowDeleted(Me, New SecurityUnitRowChangeEvent(CType(e.Row,SecurityUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SecurityUnitRowDeletingEvent) Is Nothing) Then
                RaiseEvent SecurityUnitRowDeleting(Me, New SecurityUnitRowChangeEvent(CType(e.Row,SecurityUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSecurityUnitRow(ByVal row As SecurityUnitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SecurityDataset = New SecurityDataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SecurityUnitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SecurityRoleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSecurityRole As SecurityRoleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSecurityRole = CType(Me.Table,SecurityRoleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim temp As Object = CType(Me(Me.tableSecurityRole.IDColumn),Object)
                If (temp Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(temp,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSecurityRole.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableSecurityRole.NameColumn),String)
            End Get
            Set
                Me(Me.tableSecurityRole.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tableSecurityRole.StatusColumn),String)
            End Get
            Set
                Me(Me.tableSecurityRole.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim temp As Object = CType(Me(Me.tableSecurityRole.InsertStfpIDColumn),Object)
                If (temp Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(temp,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSecurityRole.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableSecurityRole.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableSecurityRole.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim temp As Object = CType(Me(Me.tableSecurityRole.ModifyStfpIDColumn),Object)
                If (temp Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(temp,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSecurityRole.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableSecurityRole.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableSecurityRole.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSecurityUserRows() As SecurityUserRow()
            If (Me.Table.ChildRelations("FK_ClinicStaffRole_Role") Is Nothing) Then
                Return New SecurityUserRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ClinicStaffRole_Role")),SecurityUserRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetSecurityUnitPermissionRows() As SecurityUnitPermissionRow()
            If (Me.Table.ChildRelations("FK_UnitPermission_Role") Is Nothing) Then
                Return New SecurityUnitPermissionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_UnitPermission_Role")),SecurityUnitPermissionRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SecurityUnitPermissionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSecurityUnitPermission As SecurityUnitPermissionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSecurityUnitPermission = CType(Me.Table,SecurityUnitPermissionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim temp As Object = CType(Me(Me.tableSecurityUnitPermission.IDColumn),Object)
                If (temp Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(temp,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unit_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.Unit_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit_ID' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.Unit_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Role_ID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.Role_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Role_ID' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.Role_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateNewIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateNewInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateNewIn' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateNewInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateEditIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateEditInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateEditIn' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateEditInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateEditTodayIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateEditTodayInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateEditTodayIn' in table 'SecurityUnitPermission' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateEditTodayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateDeleteIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateDeleteInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateDeleteIn' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateDeleteInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateDeleteTodayIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateDeleteTodayInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateDeleteTodayIn' in table 'SecurityUnitPermission' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateDeleteTodayInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateViewIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateViewInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateViewIn' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateViewInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateExecuteIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.StateExecuteInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateExecuteIn' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.StateExecuteInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LANewIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSecurityUnitPermission.LANewInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANewIn' in table 'SecurityUnitPermission' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSecurityUnitPermission.LANewInColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
