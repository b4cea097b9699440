Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EBTOnlineFileSequence")>  _
Public Class EBTOnlineFileSequence
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new EBTOnlineFileSequence object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="batchCd">Initial value of the BatchCd property.</param>
    '''<param name="insertStfpID">Initial value of the InsertStfpID property.</param>
    '''<param name="insertDt">Initial value of the InsertDt property.</param>
    '''<param name="modifyStfpID">Initial value of the ModifyStfpID property.</param>
    '''<param name="modifyDt">Initial value of the ModifyDt property.</param>
    '''<param name="nextID">Initial value of the NextID property.</param>
    Public Shared Function CreateEBTOnlineFileSequence(ByVal id As Global.System.Guid, ByVal batchCd As String, ByVal insertStfpID As Global.System.Guid, ByVal insertDt As Date, ByVal modifyStfpID As Global.System.Guid, ByVal modifyDt As Date, ByVal nextID As Integer) As EBTOnlineFileSequence
        ' All seven values are required by the mapping. batchCd is the only reference-type
        ' argument, so it is the only one whose Nothing makes this factory throw.
        Dim newSequence As EBTOnlineFileSequence = New EBTOnlineFileSequence
        newSequence.ID = id
        newSequence.BatchCd = batchCd
        newSequence.InsertStfpID = insertStfpID
        newSequence.InsertDt = insertDt
        newSequence.ModifyStfpID = modifyStfpID
        newSequence.ModifyDt = modifyDt
        newSequence.NextID = nextID
        Return newSequence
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
            ' Same guard as every key setter: an unchanged ID reports nothing, so reassigning it
            ' on a tracked object does not fail.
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
    Public Property BatchCd() As String
        Get
            Return Me._BatchCd
        End Get
        Set
            Me.ReportPropertyChanging("BatchCd")
            ' A Nothing BatchCd throws a ConstraintException. An empty string passes.
            Me._BatchCd = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("BatchCd")
        End Set
    End Property
    Private _BatchCd As String
    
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
    Public Property ModifyStfpID() As Global.System.Guid
        Get
            Return Me._ModifyStfpID
        End Get
        Set
            Me.ReportPropertyChanging("ModifyStfpID")
            Me._ModifyStfpID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ModifyStfpID")
        End Set
    End Property
    Private _ModifyStfpID As Global.System.Guid
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ModifyDt() As Date
        Get
            Return Me._ModifyDt
        End Get
        Set
            Me.ReportPropertyChanging("ModifyDt")
            Me._ModifyDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ModifyDt")
        End Set
    End Property
    Private _ModifyDt As Date
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NextID() As Integer
        Get
            Return Me._NextID
        End Get
        Set
            ' NextID is an Integer, so its ceiling is 2147483647. This class never increments it
            ' or checks that limit, so any arithmetic that advances it belongs to the caller.
            Me.ReportPropertyChanging("NextID")
            ' Writing back the same NextID still reports a change to the tracker, because this
            ' setter does not compare old and new values.
            Me._NextID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NextID")
        End Set
    End Property
    Private _NextID As Integer
    
    #End Region

End Class
