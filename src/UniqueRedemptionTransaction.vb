' Represents one row of the Model entity UniqueRedemptionTransaction as a change-tracked
' EntityObject keyed by the Guid ID, holding three required strings (IDFromHost,
' TransactionTypeCd, FileName) plus an insert Guid and Date. Callers create instances with the
' shared factory, which routes every argument through the setters, then attach them to a context
' for saving. Edits after that reach the inherited tracker through the paired
' ReportPropertyChanging and ReportPropertyChanged calls in each setter. No string property here
' accepts Nothing.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="UniqueRedemptionTransaction")>  _
Public Class UniqueRedemptionTransaction
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new UniqueRedemptionTransaction object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="iDFromHost">Initial value of the IDFromHost property.</param>
    '''<param name="transactionTypeCd">Initial value of the TransactionTypeCd property.</param>
    '''<param name="fileName">Initial value of the FileName property.</param>
    '''<param name="insertStfpID">Initial value of the InsertStfpID property.</param>
    '''<param name="insertDt">Initial value of the InsertDt property.</param>
    Public Shared Function CreateUniqueRedemptionTransaction(ByVal id As Global.System.Guid, ByVal iDFromHost As String, ByVal transactionTypeCd As String, ByVal fileName As String, ByVal insertStfpID As Global.System.Guid, ByVal insertDt As Date) As UniqueRedemptionTransaction
        ' All six columns are required, so the factory takes each of them; a Nothing for
        ' iDFromHost, transactionTypeCd or fileName makes the matching setter throw partway
        ' through, after the earlier fields were already assigned, and no object is returned.
        Dim newTransaction As UniqueRedemptionTransaction = New UniqueRedemptionTransaction
        newTransaction.ID = id
        newTransaction.IDFromHost = iDFromHost
        newTransaction.TransactionTypeCd = transactionTypeCd
        newTransaction.FileName = fileName
        newTransaction.InsertStfpID = insertStfpID
        newTransaction.InsertDt = insertDt
        Return newTransaction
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
            ' Key guard: an equal Guid returns without touching the tracker, so code that
            ' reassigns the ID it read from the same object does not register a key change.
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
    Public Property IDFromHost() As String
        Get
            Return Me._IDFromHost
        End Get
        Set
            Me.ReportPropertyChanging("IDFromHost")
            ' Passing false forbids Nothing, and SetValidValue throws instead of storing it; this
            ' setter performs no uniqueness check on the value it receives.
            Me._IDFromHost = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("IDFromHost")
        End Set
    End Property
    Private _IDFromHost As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property TransactionTypeCd() As String
        Get
            Return Me._TransactionTypeCd
        End Get
        Set
            Me.ReportPropertyChanging("TransactionTypeCd")
            Me._TransactionTypeCd = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("TransactionTypeCd")
        End Set
    End Property
    Private _TransactionTypeCd As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FileName() As String
        Get
            Return Me._FileName
        End Get
        Set
            Me.ReportPropertyChanging("FileName")
            ' FileName is stored exactly as given, with no trimming or path normalization, so two
            ' spellings of one path count as different values.
            Me._FileName = StructuralObject.SetValidValue(value,false)
            Me.ReportPropertyChanged("FileName")
        End Set
    End Property
    Private _FileName As String
    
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
            ' Non-key Guid: unlike ID, it notifies on every assignment, even of the value already
            ' held.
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
            ' The Date is kept as assigned with no time-zone handling; SetValidValue has no null
            ' case for it.
            Me._InsertDt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InsertDt")
        End Set
    End Property
    Private _InsertDt As Date
    
    #End Region

End Class
