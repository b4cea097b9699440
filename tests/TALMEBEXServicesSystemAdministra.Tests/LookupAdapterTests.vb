''' <summary>The adapters whose DataSet classes were missing: each reads its rows and saves a change.</summary>
Public Class LookupAdapterTests
    ''' <summary>
    ''' Every fact touches the shared database, so the constructor makes sure it is running first.
    ''' xUnit builds a new class instance for each fact, so this runs before every test.
    ''' </summary>
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    ''' <summary>
    ''' Keeps only the rows whose IDs a test put in, because other tests share the same tables. The
    ''' rows stay in the table's own order, so ordering assertions on the result check the order in
    ''' which the adapter's query loaded them. A table whose ID column does not hold a Guid would
    ''' make CType throw.
    ''' </summary>
    Private Shared Function Mine(table As DataTable, ids As IEnumerable(Of Guid)) As DataRow()
        Return table.Rows.Cast(Of DataRow).Where(Function(r) ids.Contains(CType(r("ID"), Guid))).ToArray()
    End Function

    <Fact>
    Public Sub LooksUpActiveZipCodesAndSavesAChange()
        Dim active As Guid = Guid.NewGuid(), city As Guid = Guid.NewGuid()
        ' Both rows share zip 10001 and one random Guid for State_ID and County_ID. Only @p0 has
        ' Status 'A'; @p2 is 'I'. City_ID starts as NULL, so the later change is plain to see.
        Db.Execute(Db.Wic, "INSERT INTO Zipcode (ID, ZIPCODE, State_ID, County_ID, City_ID, Status) VALUES (@p0, 10001, @p1, @p1, NULL, 'A'), (@p2, 10001, @p1, @p1, NULL, 'I')", active, Guid.NewGuid(), Guid.NewGuid())
        Dim ds As New ZipCodeLookUpDataset()
        Dim adapter As New ZipcodeTableAdapter()

        adapter.GetZipCode(ds.Zipcode, 10001)
        ' Single throws unless exactly one row came back, so the lookup must leave out the
        ' inactive row that shares the code.
        Assert.Equal(active, ds.Zipcode.Rows.Cast(Of DataRow).Single()("ID"))

        ds.Zipcode.Rows(0)("City_ID") = city
        ' Update on the whole dataset must report exactly one row written: the one whose City_ID
        ' changed.
        Assert.Equal(1, adapter.Update(ds))
        Assert.Equal(city, Db.Query(Db.Wic, "SELECT City_ID FROM Zipcode WHERE ID = @p0", active).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ListsTemplatesByNameAndInsertsUpdatesAndDeletes()
        Dim adapter As New UIOutputTemplateTableAdapter()
        Dim second As Guid = Guid.NewGuid(), first As Guid = Guid.NewGuid()
        ' Template B is inserted before Template A, so the A-then-B order checked below cannot
        ' come from insert order. It must come from the listing query.
        adapter.Insert(second, "Template B", "LIST", "<b/>", Nothing, True, 2, False, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        adapter.Insert(first, "Template A", "LIST", "<a/>", 1, True, 1, True, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        Dim ds As New UITemplatesDataset()
        adapter.GetUITemplates(ds.UIOutputTemplate)
        Assert.Equal({first, second}, Mine(ds.UIOutputTemplate, {first, second}).Select(Function(r) CType(r("ID"), Guid)))

        Mine(ds.UIOutputTemplate, {second})(0)("Body") = "<b>changed</b>"
        Mine(ds.UIOutputTemplate, {first})(0).Delete()
        ' One Update on the table sends both the changed Body and the delete.
        adapter.Update(ds.UIOutputTemplate)

        Dim reloaded As New UITemplatesDataset()
        adapter.GetUITemplates(reloaded.UIOutputTemplate)
        Assert.Equal("<b>changed</b>", Mine(reloaded.UIOutputTemplate, {second}).Single()("Body"))
        ' The deleted template must be gone from the database, not just marked in the first
        ' dataset.
        Assert.Empty(Mine(reloaded.UIOutputTemplate, {first}))
    End Sub

    <Fact>
    Public Sub ListsImagesWithTheirBytesAndSavesAChange()
        Dim adapter As New UIOutputImageTableAdapter()
        Dim id As Guid = Guid.NewGuid()
        ' 9000 bytes cycling through 0 to 255, so any truncated or shifted image fails the
        ' byte-by-byte equality.
        Dim image As Byte() = Enumerable.Range(0, 9000).Select(Function(i) CByte(i Mod 256)).ToArray()
        adapter.Insert(id, "LOGO", image, Db.Staff, DateTime.Now)
        Dim ds As New UIImagesDataset()
        adapter.GetUIOutputImages(ds.UIOutputImage)
        Dim row As DataRow = Mine(ds.UIOutputImage, {id}).Single()
        Assert.Equal(image, row("OutputImage"))

        row("ImageTypeCd") = "SEAL"
        ' Update with a single DataRow writes just that row.
        adapter.Update(row)
        Assert.Equal("SEAL", Db.Query(Db.Wic, "SELECT ImageTypeCd FROM UIOutputImage WHERE ID = @p0", id).Rows(0)(0))
        ' Delete receives the ID together with the values now stored, including the new "SEAL"
        ' code and the loaded InsertDt, and must report one row removed.
        Assert.Equal(1, adapter.Delete(id, "SEAL", Db.Staff, CDate(row("InsertDt"))))
    End Sub

    <Fact>
    Public Sub ListsParametersByNameKeepingTheirDecimalsAndSavesAChange()
        Dim ds As New SystemParameters()
        Dim adapter As New SystemParameterTableAdapter()
        Dim rate As Guid = Guid.NewGuid(), limit As Guid = Guid.NewGuid()
        ' Rows added straight to the table are Added, so Update inserts them. The rate carries
        ' decimal 12.34, and the limit carries integer 40 and text "forty".
        ds.SystemParameter.Rows.Add(rate, "Param rate", Nothing, 12.34D, Nothing, Nothing, "A rate", True, "DECI", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now, Nothing)
        ds.SystemParameter.Rows.Add(limit, "Param limit", 40, Nothing, Nothing, Nothing, Nothing, False, Nothing, Db.Staff, DateTime.Now, Db.Staff, DateTime.Now, "forty")
        adapter.Update(ds)

        Dim loaded As New SystemParameters()
        adapter.GetSystemParameters(loaded.SystemParameter)
        Dim rows As DataRow() = Mine(loaded.SystemParameter, {rate, limit})
        ' "Param limit" sorts before "Param rate", so limit must come first even though rate was
        ' added first.
        Assert.Equal({limit, rate}, rows.Select(Function(r) CType(r("ID"), Guid)))
        ' The invariant culture keeps the check independent of the machine's decimal separator. A
        ' value read back with extra trailing zeros, such as 12.3400, would print differently and
        ' fail.
        Assert.Equal("12.34", CDec(rows(1)("DecimalValue")).ToString(Globalization.CultureInfo.InvariantCulture))

        rows(0)("IntegerValue") = 41
        Assert.Equal(1, adapter.Update(loaded))
        Assert.Equal(41, Db.Query(Db.Wic, "SELECT IntegerValue FROM SystemParameter WHERE ID = @p0", limit).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ListsPeerGroupsByNumberAndSavesAChange()
        Dim adapter As New PeerGroupTableAdapter()
        Dim high As Guid = Guid.NewGuid(), low As Guid = Guid.NewGuid()
        ' The higher number 200 is inserted first, so loading low (199) before high checks the
        ' query's ordering.
        adapter.Insert(high, 200, "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        adapter.Insert(low, 199, "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        Dim ds As New PeerGroupReadOnlyDataset()
        adapter.GetAllPeerGroup(ds.PeerGroup)
        Dim rows As DataRow() = Mine(ds.PeerGroup, {high, low})
        Assert.Equal({low, high}, rows.Select(Function(r) CType(r("ID"), Guid)))

        rows(1)("Status") = "I"
        adapter.Update(ds.PeerGroup)
        Assert.Equal("I", Db.Query(Db.Wic, "SELECT Status FROM PeerGroup WHERE ID = @p0", high).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ListsErrorMessagesByCodeAndSavesAChange()
        Dim adapter As New ErrorMessageTableAdapter()
        Dim later As Guid = Guid.NewGuid(), earlier As Guid = Guid.NewGuid()
        adapter.Insert(later, 90002, "Second error", Nothing, Nothing, Db.Staff, DateTime.Now)
        ' MessageBoxType is given as Long 16. The assertion compares boxed values, so the loaded
        ' value must also be a Long.
        adapter.Insert(earlier, 90001, "First error", "Try again", 16L, Db.Staff, DateTime.Now)
        Dim ds As New ErrorMessagesDataset()
        adapter.GetErrorMessages(ds.ErrorMessage)
        Dim rows As DataRow() = Mine(ds.ErrorMessage, {later, earlier})
        Assert.Equal({earlier, later}, rows.Select(Function(r) CType(r("ID"), Guid)))
        Assert.Equal(16L, rows(0)("MessageBoxType"))

        rows(1)("Resolution") = "Call the help desk"
        Assert.Equal(1, adapter.Update(ds))
        ' The adapter's rows live in the table named Error.
        Assert.Equal("Call the help desk", Db.Query(Db.Wic, "SELECT Resolution FROM Error WHERE ID = @p0", later).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SearchesClinicsByNameAndSavesAChange()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(1001, "Search agency")
        ' Zulu is added before Alpha, so loading Alpha first checks ordering by name.
        Dim zulu As Guid = LocalAgenciesTests.AddClinic(agency, 1001, 100101, "Zulu search clinic")
        Dim alpha As Guid = LocalAgenciesTests.AddClinic(agency, 1001, 100102, "Alpha search clinic")
        Dim adapter As New ClinicSearchTableAdapter()
        Dim ds As New ClinicSearchResultsDataset()
        adapter.SearchClinic(ds.ClinicSearch)
        Dim rows As DataRow() = Mine(ds.ClinicSearch, {zulu, alpha})
        Assert.Equal({alpha, zulu}, rows.Select(Function(r) CType(r("ID"), Guid)))

        ' A DateTimeOffset at -05:00 goes through the adapter and is then read straight from the
        ' Clinic table for comparison.
        rows(0)("StatusEndDt") = New DateTimeOffset(2030, 1, 31, 0, 0, 0, TimeSpan.FromHours(-5))
        adapter.Update(ds)
        Assert.Equal(New DateTimeOffset(2030, 1, 31, 0, 0, 0, TimeSpan.FromHours(-5)), Db.Query(Db.Wic, "SELECT StatusEndDt FROM Clinic WHERE ID = @p0", alpha).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ListsStatesByNameAndSavesAChange()
        Dim adapter As New StateReadOnlyTableAdapter()
        Dim west As Guid = Guid.NewGuid(), east As Guid = Guid.NewGuid()
        ' Westland goes in before Eastland; the expected east-then-west order comes from the
        ' query.
        adapter.Insert(west, "WS", "Westland", "A", DateTime.Now)
        adapter.Insert(east, "ES", "Eastland", "A", DateTime.Now)
        Dim ds As New AdminUtilityDataset()
        adapter.GetAllStates(ds.StateReadOnly)
        Dim rows As DataRow() = Mine(ds.StateReadOnly, {west, east})
        Assert.Equal({east, west}, rows.Select(Function(r) CType(r("ID"), Guid)))

        rows(1)("Name") = "West Land"
        adapter.Update(ds)
        Assert.Equal("West Land", Db.Query(Db.Wic, "SELECT Name FROM State WHERE ID = @p0", west).Rows(0)(0))
    End Sub
End Class
