Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Metadata.Edm
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
#Region "EDM Relationship Metadata"

<Assembly: EdmRelationshipAttribute("Model", "FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLog", System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(EBTMessageLogEntity), "EBTMessageLogResponse", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(EBTMessageLogResponseEntity), True)>

#End Region

Public Class WICEntities
    Inherits Global.System.Data.Objects.ObjectContext
    
    Private _EBTMessageLogEntities As Global.System.Data.Objects.ObjectSet(Of EBTMessageLogEntity)
    Private _EBTMessageLogResponseEntities As Global.System.Data.Objects.ObjectSet(Of EBTMessageLogResponseEntity)
    Private _EBTMessageTypeCodes As Global.System.Data.Objects.ObjectSet(Of EBTMessageTypeCode)
    Private _EBTOnlineFileSequences As Global.System.Data.Objects.ObjectSet(Of EBTOnlineFileSequence)
    Private _UniqueRedemptionTransactions As Global.System.Data.Objects.ObjectSet(Of UniqueRedemptionTransaction)
    Private _vw_GetSAEBTMessageLogs As Global.System.Data.Objects.ObjectSet(Of vw_GetSAEBTMessageLogs)
    
    Public Sub New()
        MyBase.New("name=WICEntities", "WICEntities")
        MyBase.ContextOptions.LazyLoadingEnabled = true
    End Sub
    
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "WICEntities")
        MyBase.ContextOptions.LazyLoadingEnabled = true
    End Sub
    
    Public Sub New(ByVal connection As Global.System.Data.EntityClient.EntityConnection)
        MyBase.New(connection, "WICEntities")
        MyBase.ContextOptions.LazyLoadingEnabled = true
    End Sub
    
    Public ReadOnly Property EBTMessageLogEntities() As Global.System.Data.Objects.ObjectSet(Of EBTMessageLogEntity)
        Get
            If (Me._EBTMessageLogEntities Is Nothing) Then
                Me._EBTMessageLogEntities = MyBase.CreateObjectSet(Of EBTMessageLogEntity)("EBTMessageLogEntities")
            End If
            Return Me._EBTMessageLogEntities
        End Get
    End Property
    
    Public ReadOnly Property EBTMessageLogResponseEntities() As Global.System.Data.Objects.ObjectSet(Of EBTMessageLogResponseEntity)
        Get
            If (Me._EBTMessageLogResponseEntities Is Nothing) Then
                Me._EBTMessageLogResponseEntities = MyBase.CreateObjectSet(Of EBTMessageLogResponseEntity)("EBTMessageLogResponseEntities")
            End If
            Return Me._EBTMessageLogResponseEntities
        End Get
    End Property
    
    Public ReadOnly Property EBTMessageTypeCodes() As Global.System.Data.Objects.ObjectSet(Of EBTMessageTypeCode)
        Get
            If (Me._EBTMessageTypeCodes Is Nothing) Then
                Me._EBTMessageTypeCodes = MyBase.CreateObjectSet(Of EBTMessageTypeCode)("EBTMessageTypeCodes")
            End If
            Return Me._EBTMessageTypeCodes
        End Get
    End Property
    
    Public ReadOnly Property EBTOnlineFileSequences() As Global.System.Data.Objects.ObjectSet(Of EBTOnlineFileSequence)
        Get
            If (Me._EBTOnlineFileSequences Is Nothing) Then
                Me._EBTOnlineFileSequences = MyBase.CreateObjectSet(Of EBTOnlineFileSequence)("EBTOnlineFileSequences")
            End If
            Return Me._EBTOnlineFileSequences
        End Get
    End Property
    
    Public ReadOnly Property UniqueRedemptionTransactions() As Global.System.Data.Objects.ObjectSet(Of UniqueRedemptionTransaction)
        Get
            If (Me._UniqueRedemptionTransactions Is Nothing) Then
                Me._UniqueRedemptionTransactions = MyBase.CreateObjectSet(Of UniqueRedemptionTransaction)("UniqueRedemptionTransactions")
            End If
            Return Me._UniqueRedemptionTransactions
        End Get
    End Property
    
    Public ReadOnly Property vw_GetSAEBTMessageLogs() As Global.System.Data.Objects.ObjectSet(Of vw_GetSAEBTMessageLogs)
        Get
            If (Me._vw_GetSAEBTMessageLogs Is Nothing) Then
                Me._vw_GetSAEBTMessageLogs = MyBase.CreateObjectSet(Of vw_GetSAEBTMessageLogs)("vw_GetSAEBTMessageLogs")
            End If
            Return Me._vw_GetSAEBTMessageLogs
        End Get
    End Property
    
    Public Sub AddToEBTMessageLogEntities(ByVal messageLogEntity As EBTMessageLogEntity)
        MyBase.AddObject("EBTMessageLogEntities", messageLogEntity)
    End Sub
    
    Public Sub AddToEBTMessageLogResponseEntities(ByVal messageLogResponseEntity As EBTMessageLogResponseEntity)
        MyBase.AddObject("EBTMessageLogResponseEntities", messageLogResponseEntity)
    End Sub
    
    Public Sub AddToEBTMessageTypeCodes(ByVal messageTypeCode As EBTMessageTypeCode)
        MyBase.AddObject("EBTMessageTypeCodes", messageTypeCode)
    End Sub
    
    Public Sub AddToEBTOnlineFileSequences(ByVal onlineFileSequence As EBTOnlineFileSequence)
        MyBase.AddObject("EBTOnlineFileSequences", onlineFileSequence)
    End Sub
    
    Public Sub AddToUniqueRedemptionTransactions(ByVal redemptionTransaction As UniqueRedemptionTransaction)
        MyBase.AddObject("UniqueRedemptionTransactions", redemptionTransaction)
    End Sub
    
    Public Sub AddTovw_GetSAEBTMessageLogs(ByVal vw_GetSAEBTMessageLogs As vw_GetSAEBTMessageLogs)
        MyBase.AddObject("vw_GetSAEBTMessageLogs", vw_GetSAEBTMessageLogs)
    End Sub
End Class

<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EBTMessageLogEntity"),  _
 Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class EBTMessageLogEntity
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    Public Shared Function CreateEBTMessageLogEntity(ByVal idValue As Global.System.Guid, ByVal incf_IDValue As Global.System.Guid, ByVal eBTMessageTypeCdValue As String, ByVal eBTMessageDtValue As Global.System.DateTimeOffset, ByVal eBTMessageContentsXMLValue As String, ByVal insertStfpIDValue As Global.System.Guid, ByVal insertDtValue As Global.System.DateTime) As EBTMessageLogEntity
        Dim entity As EBTMessageLogEntity = New EBTMessageLogEntity()
        entity.ID = idValue
        entity.Incf_ID = incf_IDValue
        entity.EBTMessageTypeCd = eBTMessageTypeCdValue
        entity.EBTMessageDt = eBTMessageDtValue
        entity.EBTMessageContentsXML = eBTMessageContentsXMLValue
        entity.InsertStfpID = insertStfpIDValue
        entity.InsertDt = insertDtValue
        Return entity
    End Function
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Guid
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Guid
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Incf_ID() As Global.System.Guid
        Get
            Return Me._Incf_ID
        End Get
        Set
            Me.ReportPropertyChanging("Incf_ID")
            Me._Incf_ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Incf_ID")
        End Set
    End Property
    Private _Incf_ID As Global.System.Guid
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTMessageTypeCd() As String
        Get
            Return Me._EBTMessageTypeCd
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageTypeCd")
            Me._EBTMessageTypeCd = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("EBTMessageTypeCd")
        End Set
    End Property
    Private _EBTMessageTypeCd As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTMessageDt() As Global.System.DateTimeOffset
        Get
            Return Me._EBTMessageDt
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageDt")
            Me._EBTMessageDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EBTMessageDt")
        End Set
    End Property
    Private _EBTMessageDt As Global.System.DateTimeOffset
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTMessageContentsXML() As String
        Get
            Return Me._EBTMessageContentsXML
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageContentsXML")
            Me._EBTMessageContentsXML = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("EBTMessageContentsXML")
        End Set
    End Property
    Private _EBTMessageContentsXML As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As Global.System.Guid
        Get
            Return Me._InsertStfpID
        End Get
        Set
            Me.ReportPropertyChanging("InsertStfpID")
            Me._InsertStfpID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertStfpID")
        End Set
    End Property
    Private _InsertStfpID As Global.System.Guid
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Global.System.DateTime
        Get
            Return Me._InsertDt
        End Get
        Set
            Me.ReportPropertyChanging("InsertDt")
            Me._InsertDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertDt")
        End Set
    End Property
    Private _InsertDt As Global.System.DateTime
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLogResponse")>  _
    Public Property EBTMessageLogResponses() As Global.System.Data.Objects.DataClasses.EntityCollection(Of EBTMessageLogResponseEntity)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EBTMessageLogResponseEntity)("Model.FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLogResponse")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EBTMessageLogResponseEntity)("Model.FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLogResponse", value)
            End If
        End Set
    End Property
End Class

<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EBTMessageLogResponseEntity"),  _
 Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class EBTMessageLogResponseEntity
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    Public Shared Function CreateEBTMessageLogResponseEntity(ByVal idValue As Global.System.Guid, ByVal eBTML_IDValue As Global.System.Guid, ByVal dispositionDtValue As Global.System.DateTimeOffset, ByVal dispositionCdValue As String, ByVal insertStfpIDValue As Global.System.Guid, ByVal insertDtValue As Global.System.DateTime) As EBTMessageLogResponseEntity
        Dim entity As EBTMessageLogResponseEntity = New EBTMessageLogResponseEntity()
        entity.ID = idValue
        entity.EBTML_ID = eBTML_IDValue
        entity.DispositionDt = dispositionDtValue
        entity.DispositionCd = dispositionCdValue
        entity.InsertStfpID = insertStfpIDValue
        entity.InsertDt = insertDtValue
        Return entity
    End Function
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Guid
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Guid
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTML_ID() As Global.System.Guid
        Get
            Return Me._EBTML_ID
        End Get
        Set
            Me.ReportPropertyChanging("EBTML_ID")
            Me._EBTML_ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EBTML_ID")
        End Set
    End Property
    Private _EBTML_ID As Global.System.Guid
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ResendDt() As Global.System.Nullable(Of Global.System.DateTimeOffset)
        Get
            Return Me._ResendDt
        End Get
        Set
            Me.ReportPropertyChanging("ResendDt")
            Me._ResendDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ResendDt")
        End Set
    End Property
    Private _ResendDt As Global.System.Nullable(Of Global.System.DateTimeOffset)
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DispositionDt() As Global.System.DateTimeOffset
        Get
            Return Me._DispositionDt
        End Get
        Set
            Me.ReportPropertyChanging("DispositionDt")
            Me._DispositionDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DispositionDt")
        End Set
    End Property
    Private _DispositionDt As Global.System.DateTimeOffset
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DispositionCd() As String
        Get
            Return Me._DispositionCd
        End Get
        Set
            Me.ReportPropertyChanging("DispositionCd")
            Me._DispositionCd = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("DispositionCd")
        End Set
    End Property
    Private _DispositionCd As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTHostReturnCd() As String
        Get
            Return Me._EBTHostReturnCd
        End Get
        Set
            Me.ReportPropertyChanging("EBTHostReturnCd")
            Me._EBTHostReturnCd = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EBTHostReturnCd")
        End Set
    End Property
    Private _EBTHostReturnCd As String
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertStfpID() As Global.System.Guid
        Get
            Return Me._InsertStfpID
        End Get
        Set
            Me.ReportPropertyChanging("InsertStfpID")
            Me._InsertStfpID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertStfpID")
        End Set
    End Property
    Private _InsertStfpID As Global.System.Guid
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property InsertDt() As Global.System.DateTime
        Get
            Return Me._InsertDt
        End Get
        Set
            Me.ReportPropertyChanging("InsertDt")
            Me._InsertDt = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertDt")
        End Set
    End Property
    Private _InsertDt As Global.System.DateTime
    
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTMessageResponseContentsXML() As String
        Get
            Return Me._EBTMessageResponseContentsXML
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageResponseContentsXML")
            Me._EBTMessageResponseContentsXML = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EBTMessageResponseContentsXML")
        End Set
    End Property
    Private _EBTMessageResponseContentsXML As String
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLog")>  _
    Public Property EBTMessageLog() As EBTMessageLogEntity
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of EBTMessageLogEntity)("Model.FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLog").Value
        End Get
        Set
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of EBTMessageLogEntity)("Model.FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLog").Value = value
        End Set
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property EBTMessageLogReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of EBTMessageLogEntity)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of EBTMessageLogEntity)("Model.FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLog")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of EBTMessageLogEntity)("Model.FK_EBTMessageLogResponse_EBTMessageLog", "EBTMessageLog", value)
            End If
        End Set
    End Property
End Class
