' Carries one row of the Model entity vw_GetSAEBTMessageLogs: a message's XML contents, type code
' and description, DateTimeOffset timestamps, disposition fields and an optional response XML.
' Unlike the other entities here it has a two-part entity key, ID together with EMLR_ID, so an
' instance is identified by the pair rather than by ID alone. The shared factory fills the
' thirteen required properties through their setters and leaves the single nullable column, the
' response XML, unset. Setters notify the inherited change tracker around each store, and the two
' key setters skip equal values.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="vw_GetSAEBTMessageLogs")>  _
Public Class vw_GetSAEBTMessageLogs
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new vw_GetSAEBTMessageLogs object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="eBTMessageContentsXML">Initial value of the EBTMessageContentsXML property.</param>
    '''<param name="eBTMessageDt">Initial value of the EBTMessageDt property.</param>
    '''<param name="eBTMessageTypeCd">Initial value of the EBTMessageTypeCd property.</param>
    '''<param name="incf_ID">Initial value of the Incf_ID property.</param>
    '''<param name="insertDt">Initial value of the InsertDt property.</param>
    '''<param name="insertStfpID">Initial value of the InsertStfpID property.</param>
    '''<param name="economicUnitNr">Initial value of the EconomicUnitNr property.</param>
    '''<param name="dispositionText">Initial value of the DispositionText property.</param>
    '''<param name="eBTMessageTypeDc">Initial value of the EBTMessageTypeDc property.</param>
    '''<param name="dispositionDt">Initial value of the DispositionDt property.</param>
    '''<param name="dispositionCd">Initial value of the DispositionCd property.</param>
    '''<param name="eMLR_ID">Initial value of the EMLR_ID property.</param>
    Public Shared Function Createvw_GetSAEBTMessageLogs(ByVal id As Global.System.Guid, ByVal eBTMessageContentsXML As String, ByVal eBTMessageDt As Global.System.DateTimeOffset, ByVal eBTMessageTypeCd As String, ByVal incf_ID As Global.System.Guid, ByVal insertDt As Date, ByVal insertStfpID As Global.System.Guid, ByVal economicUnitNr As Long, ByVal dispositionText As String, ByVal eBTMessageTypeDc As String, ByVal dispositionDt As Global.System.DateTimeOffset, ByVal dispositionCd As String, ByVal eMLR_ID As Global.System.Guid) As vw_GetSAEBTMessageLogs
        ' Assigns the thirteen required columns in parameter order and returns the object
        ' detached. EBTMessageResponseContentsXML is not a parameter, so a fresh object holds
        ' Nothing there until set. Any of the five string arguments being Nothing throws from its
        ' setter.
        Dim newLog As vw_GetSAEBTMessageLogs = New vw_GetSAEBTMessageLogs
        newLog.ID = id
        newLog.EBTMessageContentsXML = eBTMessageContentsXML
        newLog.EBTMessageDt = eBTMessageDt
        newLog.EBTMessageTypeCd = eBTMessageTypeCd
        newLog.Incf_ID = incf_ID
        newLog.InsertDt = insertDt
        newLog.InsertStfpID = insertStfpID
        newLog.EconomicUnitNr = economicUnitNr
        newLog.DispositionText = dispositionText
        newLog.EBTMessageTypeDc = eBTMessageTypeDc
        newLog.DispositionDt = dispositionDt
        newLog.DispositionCd = dispositionCd
        ' Second half of the composite key; it is set last, so the pair holds both arguments only
        ' once this line completes.
        newLog.EMLR_ID = eMLR_ID
        Return newLog
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Global.System.Guid
        Get
            Return Me._ID
        End Get
        Set
            ' Key guard shared with EMLR_ID: only a changed Guid is stored and reported, so
            ' reassigning the current value never appears as a key change.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EBTMessageContentsXML() As String
        Get
            Return Me._EBTMessageContentsXML
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageContentsXML")
            ' Message XML is kept as a plain non-nullable string; it is not parsed or validated
            ' here, so malformed XML is stored as given, while Nothing throws.
            Me._EBTMessageContentsXML = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("EBTMessageContentsXML")
        End Set
    End Property
    Private _EBTMessageContentsXML As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EBTMessageDt() As Global.System.DateTimeOffset
        Get
            Return Me._EBTMessageDt
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageDt")
            ' DateTimeOffset stores the offset with the instant: 10:00 +02:00 and 08:00 +00:00
            ' name the same moment, and each is kept with its own offset rather than converted.
            Me._EBTMessageDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EBTMessageDt")
        End Set
    End Property
    Private _EBTMessageDt As Global.System.DateTimeOffset
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EBTMessageTypeCd() As String
        Get
            Return Me._EBTMessageTypeCd
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageTypeCd")
            ' Holds the code text alone; this class has no link to an EBTMessageTypeCode object,
            ' so nothing here checks that the code exists in that set.
            Me._EBTMessageTypeCd = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("EBTMessageTypeCd")
        End Set
    End Property
    Private _EBTMessageTypeCd As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Incf_ID() As Global.System.Guid
        Get
            Return Me._Incf_ID
        End Get
        Set
            Me.ReportPropertyChanging("Incf_ID")
            ' A required Guid outside the key, so it notifies on every assignment, even of an
            ' equal value.
            Me._Incf_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Incf_ID")
        End Set
    End Property
    Private _Incf_ID As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InsertDt() As Date
        Get
            Return Me._InsertDt
        End Get
        Set
            Me.ReportPropertyChanging("InsertDt")
            ' InsertDt is a plain Date without an offset, unlike EBTMessageDt and DispositionDt,
            ' so comparing it with those depends on the time zone it was written in.
            Me._InsertDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertDt")
        End Set
    End Property
    Private _InsertDt As Date
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InsertStfpID() As Global.System.Guid
        Get
            Return Me._InsertStfpID
        End Get
        Set
            Me.ReportPropertyChanging("InsertStfpID")
            Me._InsertStfpID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertStfpID")
        End Set
    End Property
    Private _InsertStfpID As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EconomicUnitNr() As Long
        Get
            Return Me._EconomicUnitNr
        End Get
        Set
            Me.ReportPropertyChanging("EconomicUnitNr")
            ' Long spans roughly plus or minus 9.2 quintillion; SetValidValue returns it
            ' unchanged, so zero and negatives are accepted.
            Me._EconomicUnitNr = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EconomicUnitNr")
        End Set
    End Property
    Private _EconomicUnitNr As Long
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DispositionText() As String
        Get
            Return Me._DispositionText
        End Get
        Set
            Me.ReportPropertyChanging("DispositionText")
            ' Disposition text, type description and disposition code are all required strings;
            ' each rejects Nothing through the false argument.
            Me._DispositionText = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("DispositionText")
        End Set
    End Property
    Private _DispositionText As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EBTMessageTypeDc() As String
        Get
            Return Me._EBTMessageTypeDc
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageTypeDc")
            ' The description is carried as its own column beside the code, so a reader of this
            ' row needs no second lookup; this class does not keep the two in step.
            Me._EBTMessageTypeDc = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("EBTMessageTypeDc")
        End Set
    End Property
    Private _EBTMessageTypeDc As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DispositionDt() As Global.System.DateTimeOffset
        Get
            Return Me._DispositionDt
        End Get
        Set
            Me.ReportPropertyChanging("DispositionDt")
            ' Required DateTimeOffset like EBTMessageDt; nothing here enforces that it comes after
            ' the message time, so any ordering of the two is stored.
            Me._DispositionDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DispositionDt")
        End Set
    End Property
    Private _DispositionDt As Global.System.DateTimeOffset
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DispositionCd() As String
        Get
            Return Me._DispositionCd
        End Get
        Set
            Me.ReportPropertyChanging("DispositionCd")
            Me._DispositionCd = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("DispositionCd")
        End Set
    End Property
    Private _DispositionCd As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EBTMessageResponseContentsXML() As String
        Get
            ' The only getter in this class that can return Nothing, since the column is nullable
            ' and the factory never sets it.
            Return Me._EBTMessageResponseContentsXML
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageResponseContentsXML")
            ' The true argument is the only nullable case in this class: Nothing is stored without
            ' error, which is why the factory can omit this column.
            Me._EBTMessageResponseContentsXML = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("EBTMessageResponseContentsXML")
        End Set
    End Property
    Private _EBTMessageResponseContentsXML As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EMLR_ID() As Global.System.Guid
        Get
            Return Me._EMLR_ID
        End Get
        Set
            ' Same equality guard as ID; with a composite key, changing either half alone changes
            ' the object's identity, so both setters skip no-op assignments.
            If (Me._EMLR_ID <> value) Then
                Me.ReportPropertyChanging("EMLR_ID")
                Me._EMLR_ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("EMLR_ID")
            End If
        End Set
    End Property
    Private _EMLR_ID As Global.System.Guid
    
    #End Region

End Class
