' Stand-in for SQL Server: the stored procedures, each the stand-in's own plain version in a file of its own.

''' <summary>A stored procedure; the class name is the procedure's name.</summary>
Public MustInherit Class StoredProcedure
    Private Shared ReadOnly Procedures As Dictionary(Of String, StoredProcedure) =
        GetType(StoredProcedure).Assembly.GetTypes().
            Where(Function(t) t.IsSubclassOf(GetType(StoredProcedure))).
            ToDictionary(Function(t) t.Name, Function(t) CType(Activator.CreateInstance(t), StoredProcedure), StringComparer.OrdinalIgnoreCase)

    ''' <summary>Runs the procedure and gives its return status.</summary>
    Public MustOverride Function Execute(procedureCall As ProcedureCall) As Integer

    ''' <summary>The procedure called <c>usp_X</c>, <c>dbo.usp_X</c> or <c>[dbo].[usp_X]</c>; Nothing if there is none.</summary>
    Public Shared Function Find(name As String) As StoredProcedure
        Dim bare As String = name.Replace("[", "").Replace("]", "").Trim()
        bare = bare.Substring(bare.LastIndexOf("."c) + 1)
        Dim procedure As StoredProcedure = Nothing
        Procedures.TryGetValue(bare, procedure)
        Return procedure
    End Function
End Class

''' <summary>
''' One call of a procedure. Its parameters (names with their @) are also its variables: SQL run
''' through it sees them, and output parameters are read back from them.
''' </summary>
Public Class ProcedureCall
    Public ReadOnly Server As TdsServer
    Public ReadOnly Catalog As SqlCatalog
    Public ReadOnly Parameters As Dictionary(Of String, Object)
    ''' <summary>What reaches the client: result sets and row counts, in order.</summary>
    Public ReadOnly Results As New List(Of StatementResult)

    Public Sub New(server As TdsServer, catalog As SqlCatalog, parameters As Dictionary(Of String, Object))
        Me.Server = server
        Me.Catalog = catalog
        Me.Parameters = parameters
    End Sub

    ''' <summary>A parameter's value; DBNull when the caller sent none.</summary>
    Default Public Property Item(name As String) As Object
        Get
            Dim value As Object = Nothing
            If Parameters.TryGetValue(name, value) AndAlso value IsNot Nothing Then Return value
            Return DBNull.Value
        End Get
        Set(value As Object)
            Parameters(name) = value
        End Set
    End Property

    ''' <summary>Runs a query without sending it, in this catalog or the one named.</summary>
    Public Function [Select](sql As String, Optional catalogName As String = Nothing) As StatementResult
        Return CatalogFor(catalogName).Run(sql, Parameters).Last()
    End Function

    ''' <summary>Runs a statement; its row count reaches the client, as SQL Server reports it.</summary>
    Public Function Execute(sql As String, Optional catalogName As String = Nothing) As Integer
        Dim result As StatementResult = CatalogFor(catalogName).Run(sql, Parameters).Last()
        Results.Add(result)
        Return result.RowCount
    End Function

    ''' <summary>Sends a query's rows to the client.</summary>
    Public Function Send(sql As String, Optional catalogName As String = Nothing) As StatementResult
        Dim result As StatementResult = [Select](sql, catalogName)
        Results.Add(result)
        Return result
    End Function

    Private Function CatalogFor(catalogName As String) As SqlCatalog
        Return If(catalogName Is Nothing, Catalog, Server.GetCatalog(catalogName))
    End Function
End Class
