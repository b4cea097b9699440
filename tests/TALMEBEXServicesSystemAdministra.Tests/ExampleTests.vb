''' <summary>
''' Runs the LocalAgencyExample program's Main by reflection with console output captured, and
''' expects the line for agency 42 to be followed directly by its clinic 4201, indented two spaces.
''' </summary>
Public Class ExampleTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    <Fact>
    Public Sub TheExamplePrintsTheAgencyAndClinicItSaved()
        Dim main As MethodInfo = Assembly.Load("LocalAgencyExample").GetType("LocalAgencyExample.Program").GetMethod("Main", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim output As New StringWriter()
        Dim console As TextWriter = System.Console.Out
        System.Console.SetOut(output)
        Try
            main.Invoke(Nothing, Nothing)
        Finally
            ' Restored in Finally, so a Main that throws still leaves later tests writing to the
            ' real console.
            System.Console.SetOut(console)
        End Try

        Dim lines As String() = output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        Dim agency As Integer = Array.IndexOf(lines, "Agency 42: Riverside Health District, Riverside")
        Assert.True(agency >= 0)
        Assert.Equal("  Clinic 4201: Riverside North Clinic", lines(agency + 1))
    End Sub
End Class
