' Maps one row of the Model entity set EBTMessageTypeCode onto an Entity Framework EntityObject,
' with a Guid key ID and eight required scalar columns. The shared factory builds a detached
' instance by pushing each argument through the public setters, so the same null checks and change
' notifications apply as for later edits. Every setter brackets its store between
' ReportPropertyChanging and ReportPropertyChanged, which is how the inherited change tracker
' learns of edits once the object is attached to a context. DataContract with IsReference lets
' serializers keep shared references to one instance instead of copying it.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EBTMessageTypeCode")>  _
Public Class EBTMessageTypeCode
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new EBTMessageTypeCode object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="eBTMessageTypeCd">Initial value of the EBTMessageTypeCd property.</param>
    '''<param name="eBTMessageTypeDc">Initial value of the EBTMessageTypeDc property.</param>
    '''<param name="messageQueryIn">Initial value of the MessageQueryIn property.</param>
    '''<param name="messageResendIn">Initial value of the MessageResendIn property.</param>
    '''<param name="displaySeqNr">Initial value of the DisplaySeqNr property.</param>
    '''<param name="status">Initial value of the Status property.</param>
    '''<param name="insertStfpID">Initial value of the InsertStfpID property.</param>
    '''<param name="insertDt">Initial value of the InsertDt property.</param>
    Public Shared Function CreateEBTMessageTypeCode(ByVal id As Global.System.Guid, ByVal eBTMessageTypeCd As String, ByVal eBTMessageTypeDc As String, ByVal messageQueryIn As Boolean, ByVal messageResendIn As Boolean, ByVal displaySeqNr As Short, ByVal status As String, ByVal insertStfpID As Global.System.Guid, ByVal insertDt As Date) As EBTMessageTypeCode
        ' Builds the object with the parameterless constructor and fills it field by field;
        ' nothing is attached to a context here, so the caller must add it before it can be saved.
        ' Because every string goes through a setter that rejects Nothing, passing Nothing for
        ' eBTMessageTypeCd, eBTMessageTypeDc or status throws before the function returns, and no
        ' partly built object is handed back.
        Dim newTypeCode As EBTMessageTypeCode = New EBTMessageTypeCode
        newTypeCode.ID = id
        newTypeCode.EBTMessageTypeCd = eBTMessageTypeCd
        newTypeCode.EBTMessageTypeDc = eBTMessageTypeDc
        newTypeCode.MessageQueryIn = messageQueryIn
        newTypeCode.MessageResendIn = messageResendIn
        newTypeCode.DisplaySeqNr = displaySeqNr
        newTypeCode.Status = status
        newTypeCode.InsertStfpID = insertStfpID
        newTypeCode.InsertDt = insertDt
        Return newTypeCode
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
            ' Assigning the key the object already holds skips both notifications and the store,
            ' so an unchanged key is never reported as edited; the non-key setters below notify
            ' unconditionally.
            If (Me._ID <> value) Then
                ' Comes before the store so the tracker is told while the old value is still in
                ' the field; storing first would leave the tracker seeing the new value as the
                ' original.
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
    Public Property EBTMessageTypeCd() As String
        Get
            Return Me._EBTMessageTypeCd
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageTypeCd")
            ' The false argument marks the column non-nullable: a Nothing value makes
            ' SetValidValue throw, after ReportPropertyChanging has already fired, and the field
            ' keeps its old content.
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
    Public Property EBTMessageTypeDc() As String
        Get
            Return Me._EBTMessageTypeDc
        End Get
        Set
            Me.ReportPropertyChanging("EBTMessageTypeDc")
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
    Public Property MessageQueryIn() As Boolean
        Get
            Return Me._MessageQueryIn
        End Get
        Set
            ' Unlike the key setter, this one notifies even when the value is unchanged, so
            ' setting MessageQueryIn to True on an object that already holds True still reaches
            ' the tracker.
            Me.ReportPropertyChanging("MessageQueryIn")
            Me._MessageQueryIn = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MessageQueryIn")
        End Set
    End Property
    Private _MessageQueryIn As Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property MessageResendIn() As Boolean
        Get
            Return Me._MessageResendIn
        End Get
        Set
            Me.ReportPropertyChanging("MessageResendIn")
            Me._MessageResendIn = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MessageResendIn")
        End Set
    End Property
    Private _MessageResendIn As Boolean
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DisplaySeqNr() As Short
        Get
            Return Me._DisplaySeqNr
        End Get
        Set
            Me.ReportPropertyChanging("DisplaySeqNr")
            ' Short holds -32768 through 32767; SetValidValue returns a value type as given, so
            ' any value in that range is stored, including negatives and zero.
            Me._DisplaySeqNr = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DisplaySeqNr")
        End Set
    End Property
    Private _DisplaySeqNr As Short
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Status() As String
        Get
            Return Me._Status
        End Get
        Set
            Me.ReportPropertyChanging("Status")
            ' Same non-nullable rule as the other strings; no length or content check happens
            ' here, so any text other than Nothing is accepted.
            Me._Status = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("Status")
        End Set
    End Property
    Private _Status As String
    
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
    Public Property InsertDt() As Date
        Get
            Return Me._InsertDt
        End Get
        Set
            Me.ReportPropertyChanging("InsertDt")
            ' Date is a value type, so SetValidValue has no null case here; the timestamp is
            ' stored as assigned, with no time-zone conversion.
            Me._InsertDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertDt")
        End Set
    End Property
    Private _InsertDt As Date
    
    #End Region

End Class
