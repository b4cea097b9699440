'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("UserDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class UserDataset
    Inherits Global.System.Data.DataSet
    
    Private tableStaffPerson As StaffPersonDataTable
    
    Private tableClinicStaff As ClinicStaffDataTable
    
    Private tableClinicStaffRole As ClinicStaffRoleDataTable
    
    Private tableUserClinics As UserClinicsDataTable
    
    Private tableBFPC As BFPCDataTable
    
    Private tableAvailableRole As AvailableRoleDataTable
    
    Private tableAvailableRoleUnit As AvailableRoleUnitDataTable
    
    Private tableBFPCDetail As BFPCDetailDataTable
    
    Private relationFK_ClinicStaffRole_ClinicStaff As Global.System.Data.DataRelation
    
    Private relationFK_StaffPerson_ClinicStaff As Global.System.Data.DataRelation
    
    Private relationStaffPerson_UserClinics As Global.System.Data.DataRelation
    
    Private relationFK_BFPeerCounselorDetail_BFPeerCounselor As Global.System.Data.DataRelation
    
    Private relationFK_BFPeerCounselor_StaffPerson As Global.System.Data.DataRelation
    
    Private relationAvailableRole_AvailableRoleUnit As Global.System.Data.DataRelation
    
    Private relationFK_ClinicStaffRole_Role As Global.System.Data.DataRelation
    
    Private relationFK_Clinic_ClinicStaff As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("StaffPerson")) Is Nothing) Then
                MyBase.Tables.Add(New StaffPersonDataTable(ds.Tables("StaffPerson")))
            End If
            If (Not (ds.Tables("ClinicStaff")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicStaffDataTable(ds.Tables("ClinicStaff")))
            End If
            If (Not (ds.Tables("ClinicStaffRole")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicStaffRoleDataTable(ds.Tables("ClinicStaffRole")))
            End If
            If (Not (ds.Tables("UserClinics")) Is Nothing) Then
                MyBase.Tables.Add(New UserClinicsDataTable(ds.Tables("UserClinics")))
            End If
            If (Not (ds.Tables("BFPC")) Is Nothing) Then
                MyBase.Tables.Add(New BFPCDataTable(ds.Tables("BFPC")))
            End If
            If (Not (ds.Tables("AvailableRole")) Is Nothing) Then
                MyBase.Tables.Add(New AvailableRoleDataTable(ds.Tables("AvailableRole")))
            End If
            If (Not (ds.Tables("AvailableRoleUnit")) Is Nothing) Then
                MyBase.Tables.Add(New AvailableRoleUnitDataTable(ds.Tables("AvailableRoleUnit")))
            End If
            If (Not (ds.Tables("BFPCDetail")) Is Nothing) Then
                MyBase.Tables.Add(New BFPCDetailDataTable(ds.Tables("BFPCDetail")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StaffPerson() As StaffPersonDataTable
        Get
            Return Me.tableStaffPerson
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClinicStaff() As ClinicStaffDataTable
        Get
            Return Me.tableClinicStaff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ClinicStaffRole() As ClinicStaffRoleDataTable
        Get
            Return Me.tableClinicStaffRole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserClinics() As UserClinicsDataTable
        Get
            Return Me.tableUserClinics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BFPC() As BFPCDataTable
        Get
            Return Me.tableBFPC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AvailableRole() As AvailableRoleDataTable
        Get
            Return Me.tableAvailableRole
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AvailableRoleUnit() As AvailableRoleUnitDataTable
        Get
            Return Me.tableAvailableRoleUnit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BFPCDetail() As BFPCDetailDataTable
        Get
            Return Me.tableBFPCDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As UserDataset = CType(MyBase.Clone,UserDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("StaffPerson")) Is Nothing) Then
                MyBase.Tables.Add(New StaffPersonDataTable(ds.Tables("StaffPerson")))
            End If
            If (Not (ds.Tables("ClinicStaff")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicStaffDataTable(ds.Tables("ClinicStaff")))
            End If
            If (Not (ds.Tables("ClinicStaffRole")) Is Nothing) Then
                MyBase.Tables.Add(New ClinicStaffRoleDataTable(ds.Tables("ClinicStaffRole")))
            End If
            If (Not (ds.Tables("UserClinics")) Is Nothing) Then
                MyBase.Tables.Add(New UserClinicsDataTable(ds.Tables("UserClinics")))
            End If
            If (Not (ds.Tables("BFPC")) Is Nothing) Then
                MyBase.Tables.Add(New BFPCDataTable(ds.Tables("BFPC")))
            End If
            If (Not (ds.Tables("AvailableRole")) Is Nothing) Then
                MyBase.Tables.Add(New AvailableRoleDataTable(ds.Tables("AvailableRole")))
            End If
            If (Not (ds.Tables("AvailableRoleUnit")) Is Nothing) Then
                MyBase.Tables.Add(New AvailableRoleUnitDataTable(ds.Tables("AvailableRoleUnit")))
            End If
            If (Not (ds.Tables("BFPCDetail")) Is Nothing) Then
                MyBase.Tables.Add(New BFPCDetailDataTable(ds.Tables("BFPCDetail")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableStaffPerson = CType(MyBase.Tables("StaffPerson"),StaffPersonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStaffPerson) Is Nothing) Then
                Me.tableStaffPerson.InitVars
            End If
        End If
        Me.tableClinicStaff = CType(MyBase.Tables("ClinicStaff"),ClinicStaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClinicStaff) Is Nothing) Then
                Me.tableClinicStaff.InitVars
            End If
        End If
        Me.tableClinicStaffRole = CType(MyBase.Tables("ClinicStaffRole"),ClinicStaffRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClinicStaffRole) Is Nothing) Then
                Me.tableClinicStaffRole.InitVars
            End If
        End If
        Me.tableUserClinics = CType(MyBase.Tables("UserClinics"),UserClinicsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserClinics) Is Nothing) Then
                Me.tableUserClinics.InitVars
            End If
        End If
        Me.tableBFPC = CType(MyBase.Tables("BFPC"),BFPCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFPC) Is Nothing) Then
                Me.tableBFPC.InitVars
            End If
        End If
        Me.tableAvailableRole = CType(MyBase.Tables("AvailableRole"),AvailableRoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvailableRole) Is Nothing) Then
                Me.tableAvailableRole.InitVars
            End If
        End If
        Me.tableAvailableRoleUnit = CType(MyBase.Tables("AvailableRoleUnit"),AvailableRoleUnitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvailableRoleUnit) Is Nothing) Then
                Me.tableAvailableRoleUnit.InitVars
            End If
        End If
        Me.tableBFPCDetail = CType(MyBase.Tables("BFPCDetail"),BFPCDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBFPCDetail) Is Nothing) Then
                Me.tableBFPCDetail.InitVars
            End If
        End If
        Me.relationFK_ClinicStaffRole_ClinicStaff = Me.Relations("FK_ClinicStaffRole_ClinicStaff")
        Me.relationFK_StaffPerson_ClinicStaff = Me.Relations("FK_StaffPerson_ClinicStaff")
        Me.relationStaffPerson_UserClinics = Me.Relations("StaffPerson_UserClinics")
        Me.relationFK_BFPeerCounselorDetail_BFPeerCounselor = Me.Relations("FK_BFPeerCounselorDetail_BFPeerCounselor")
        Me.relationFK_BFPeerCounselor_StaffPerson = Me.Relations("FK_BFPeerCounselor_StaffPerson")
        Me.relationAvailableRole_AvailableRoleUnit = Me.Relations("AvailableRole_AvailableRoleUnit")
        Me.relationFK_ClinicStaffRole_Role = Me.Relations("FK_ClinicStaffRole_Role")
        Me.relationFK_Clinic_ClinicStaff = Me.Relations("FK_Clinic_ClinicStaff")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "UserDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/UserDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStaffPerson = New StaffPersonDataTable()
        MyBase.Tables.Add(Me.tableStaffPerson)
        Me.tableClinicStaff = New ClinicStaffDataTable()
        MyBase.Tables.Add(Me.tableClinicStaff)
        Me.tableClinicStaffRole = New ClinicStaffRoleDataTable()
        MyBase.Tables.Add(Me.tableClinicStaffRole)
        Me.tableUserClinics = New UserClinicsDataTable()
        MyBase.Tables.Add(Me.tableUserClinics)
        Me.tableBFPC = New BFPCDataTable()
        MyBase.Tables.Add(Me.tableBFPC)
        Me.tableAvailableRole = New AvailableRoleDataTable()
        MyBase.Tables.Add(Me.tableAvailableRole)
        Me.tableAvailableRoleUnit = New AvailableRoleUnitDataTable()
        MyBase.Tables.Add(Me.tableAvailableRoleUnit)
        Me.tableBFPCDetail = New BFPCDetailDataTable()
        MyBase.Tables.Add(Me.tableBFPCDetail)
        Me.relationFK_ClinicStaffRole_ClinicStaff = New Global.System.Data.DataRelation("FK_ClinicStaffRole_ClinicStaff", New Global.System.Data.DataColumn() {Me.tableClinicStaff.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClinicStaffRole.ClnStfp_IDColumn}, false)
        Me.relationFK_ClinicStaffRole_ClinicStaff.Nested = true
        Me.Relations.Add(Me.relationFK_ClinicStaffRole_ClinicStaff)
        Me.relationFK_StaffPerson_ClinicStaff = New Global.System.Data.DataRelation("FK_StaffPerson_ClinicStaff", New Global.System.Data.DataColumn() {Me.tableStaffPerson.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClinicStaff.StfP_IDColumn}, false)
        Me.relationFK_StaffPerson_ClinicStaff.Nested = true
        Me.Relations.Add(Me.relationFK_StaffPerson_ClinicStaff)
        Me.relationStaffPerson_UserClinics = New Global.System.Data.DataRelation("StaffPerson_UserClinics", New Global.System.Data.DataColumn() {Me.tableStaffPerson.IDColumn}, New Global.System.Data.DataColumn() {Me.tableUserClinics.StfP_IDColumn}, false)
        Me.relationStaffPerson_UserClinics.Nested = true
        Me.Relations.Add(Me.relationStaffPerson_UserClinics)
        Me.relationFK_BFPeerCounselorDetail_BFPeerCounselor = New Global.System.Data.DataRelation("FK_BFPeerCounselorDetail_BFPeerCounselor", New Global.System.Data.DataColumn() {Me.tableBFPC.IDColumn}, New Global.System.Data.DataColumn() {Me.tableBFPCDetail.BFPeerCounselor_IDColumn}, false)
        Me.relationFK_BFPeerCounselorDetail_BFPeerCounselor.Nested = true
        Me.Relations.Add(Me.relationFK_BFPeerCounselorDetail_BFPeerCounselor)
        Me.relationFK_BFPeerCounselor_StaffPerson = New Global.System.Data.DataRelation("FK_BFPeerCounselor_StaffPerson", New Global.System.Data.DataColumn() {Me.tableStaffPerson.IDColumn}, New Global.System.Data.DataColumn() {Me.tableBFPC.Stfp_IDColumn}, false)
        Me.relationFK_BFPeerCounselor_StaffPerson.Nested = true
        Me.Relations.Add(Me.relationFK_BFPeerCounselor_StaffPerson)
        Me.relationAvailableRole_AvailableRoleUnit = New Global.System.Data.DataRelation("AvailableRole_AvailableRoleUnit", New Global.System.Data.DataColumn() {Me.tableAvailableRole.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAvailableRoleUnit.Role_IDColumn}, false)
        Me.relationAvailableRole_AvailableRoleUnit.Nested = true
        Me.Relations.Add(Me.relationAvailableRole_AvailableRoleUnit)
        Me.relationFK_ClinicStaffRole_Role = New Global.System.Data.DataRelation("FK_ClinicStaffRole_Role", New Global.System.Data.DataColumn() {Me.tableAvailableRole.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClinicStaffRole.Role_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_ClinicStaffRole_Role)
        Me.relationFK_Clinic_ClinicStaff = New Global.System.Data.DataRelation("FK_Clinic_ClinicStaff", New Global.System.Data.DataColumn() {Me.tableUserClinics.IDColumn}, New Global.System.Data.DataColumn() {Me.tableClinicStaff.Cln_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_Clinic_ClinicStaff)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStaffPerson() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClinicStaff() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClinicStaffRole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUserClinics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBFPC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAvailableRole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAvailableRoleUnit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBFPCDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As UserDataset = New UserDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StaffPersonRowChangeEventHandler(ByVal sender As Object, ByVal e As StaffPersonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ClinicStaffRowChangeEventHandler(ByVal sender As Object, ByVal e As ClinicStaffRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ClinicStaffRoleRowChangeEventHandler(ByVal sender As Object, ByVal e As ClinicStaffRoleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserClinicsRowChangeEventHandler(ByVal sender As Object, ByVal e As UserClinicsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BFPCRowChangeEventHandler(ByVal sender As Object, ByVal e As BFPCRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AvailableRoleRowChangeEventHandler(ByVal sender As Object, ByVal e As AvailableRoleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AvailableRoleUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As AvailableRoleUnitRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub BFPCDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As BFPCDetailRowChangeEvent)
    
    Public Function GetUserDataset(ByVal id As Guid) As DataSet
        Dim staffpersonTableAdapter As UserDatasetTableAdapters.StaffPersonTableAdapter = New UserDatasetTableAdapters.StaffPersonTableAdapter
        staffpersonTableAdapter.GetUser(Me.StaffPerson, id)
        Dim clinicStaffTableAdapter As UserDatasetTableAdapters.ClinicStaffTableAdapter = New UserDatasetTableAdapters.ClinicStaffTableAdapter
        clinicStaffTableAdapter.GetUserClinics(Me.ClinicStaff, id)
        Dim clinicStaffRoleTableAdapter As UserDatasetTableAdapters.ClinicStaffRoleTableAdapter = New UserDatasetTableAdapters.ClinicStaffRoleTableAdapter
        clinicStaffRoleTableAdapter.GetClinicStaffRoles(Me.ClinicStaffRole, id)
        Dim bfpcTableAdapter As UserDatasetTableAdapters.BFPCTableAdapter = New UserDatasetTableAdapters.BFPCTableAdapter
        bfpcTableAdapter.GetBFPeerCounselor(Me.BFPC, id)
        Dim bfpcDetailTableAdapter As UserDatasetTableAdapters.BFPCDetailTableAdapter = New UserDatasetTableAdapters.BFPCDetailTableAdapter
        bfpcDetailTableAdapter.GetBFPCDetail(Me.BFPCDetail, id)
        Return Me
    End Function


    Public Sub FillUserDataset(ByVal id As Guid)
        Dim staffpersonTableAdapter As UserDatasetTableAdapters.StaffPersonTableAdapter = New UserDatasetTableAdapters.StaffPersonTableAdapter
        staffpersonTableAdapter.GetUser(Me.StaffPerson, id)
        Dim clinicStaffTableAdapter As UserDatasetTableAdapters.ClinicStaffTableAdapter = New UserDatasetTableAdapters.ClinicStaffTableAdapter
        clinicStaffTableAdapter.GetUserClinics(Me.ClinicStaff, id)
        Dim clinicStaffRoleTableAdapter As UserDatasetTableAdapters.ClinicStaffRoleTableAdapter = New UserDatasetTableAdapters.ClinicStaffRoleTableAdapter
        clinicStaffRoleTableAdapter.GetClinicStaffRoles(Me.ClinicStaffRole, id)
        Dim bfpcTableAdapter As UserDatasetTableAdapters.BFPCTableAdapter = New UserDatasetTableAdapters.BFPCTableAdapter
        bfpcTableAdapter.GetBFPeerCounselor(Me.BFPC, id)
        Dim bfpcDetailTableAdapter As UserDatasetTableAdapters.BFPCDetailTableAdapter = New UserDatasetTableAdapters.BFPCDetailTableAdapter
        bfpcDetailTableAdapter.GetBFPCDetail(Me.BFPCDetail, id)
        Dim rolesTableAdapter As UserDatasetTableAdapters.AvailableRoleTableAdapter = New UserDatasetTableAdapters.AvailableRoleTableAdapter
        rolesTableAdapter.GetRoles(Me.AvailableRole)
        Dim rolesUnitTableAdapter As UserDatasetTableAdapters.AvailableRoleUnitTableAdapter = New UserDatasetTableAdapters.AvailableRoleUnitTableAdapter
        rolesUnitTableAdapter.GetUnits(Me.AvailableRoleUnit)
    End Sub

    Public Sub FillUserDataset()
        Dim staffpersonTableAdapter As UserDatasetTableAdapters.StaffPersonTableAdapter = New UserDatasetTableAdapters.StaffPersonTableAdapter
        staffpersonTableAdapter.GetUser(Me.StaffPerson, System.Guid.Empty)
        Dim clinicStaffTableAdapter As UserDatasetTableAdapters.ClinicStaffTableAdapter = New UserDatasetTableAdapters.ClinicStaffTableAdapter
        clinicStaffTableAdapter.GetUserClinics(Me.ClinicStaff, System.Guid.Empty)
        Dim clinicStaffRoleTableAdapter As UserDatasetTableAdapters.ClinicStaffRoleTableAdapter = New UserDatasetTableAdapters.ClinicStaffRoleTableAdapter
        clinicStaffRoleTableAdapter.GetClinicStaffRoles(Me.ClinicStaffRole, System.Guid.Empty)
        Dim bfpcTableAdapter As UserDatasetTableAdapters.BFPCTableAdapter = New UserDatasetTableAdapters.BFPCTableAdapter
        bfpcTableAdapter.GetBFPeerCounselor(Me.BFPC, System.Guid.Empty)
        Dim bfpcDetailTableAdapter As UserDatasetTableAdapters.BFPCDetailTableAdapter = New UserDatasetTableAdapters.BFPCDetailTableAdapter
        bfpcDetailTableAdapter.GetBFPCDetail(Me.BFPCDetail, System.Guid.Empty)
        Dim rolesTableAdapter As UserDatasetTableAdapters.AvailableRoleTableAdapter = New UserDatasetTableAdapters.AvailableRoleTableAdapter
        rolesTableAdapter.GetRoles(Me.AvailableRole)
        Dim rolesUnitTableAdapter As UserDatasetTableAdapters.AvailableRoleUnitTableAdapter = New UserDatasetTableAdapters.AvailableRoleUnitTableAdapter
        rolesUnitTableAdapter.GetUnits(Me.AvailableRoleUnit)
    End Sub

End Class
