' Stand-in for the resources that Mono's System.Data.Entity does not carry: Entity Framework reads its
' model schemas and SQL Server's provider manifest from its own assembly, and Mono's build has none.

''' <summary>
''' Hands Entity Framework this assembly's resources of the same names when System.Data.Entity lacks
''' them. The schemas accept any model document, so Entity Framework's own parsing does the checking;
''' the provider manifest lists the SQL Server types that models map to.
''' </summary>
Public Module EntityFrameworkResources
    Private ReadOnly Names As String() = GetType(EntityFrameworkResources).Assembly.GetManifestResourceNames()

    Public Sub Register()
        AddHandler AppDomain.CurrentDomain.ResourceResolve,
            Function(sender, e) If(Names.Contains(e.Name), GetType(EntityFrameworkResources).Assembly, Nothing)
    End Sub
End Module
