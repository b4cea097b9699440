''' <summary>
''' Saves a code type, a code under it and that code's foreign-language text in one go, then checks
''' which loading method brings the foreign text. It then edits the code and deletes the child, and
''' finally deletes the code and its type together.
''' </summary>
Public Class ListManagementDatasetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    <Fact>
    Public Sub SavesParentsFirstLoadsWithForeignLanguageAndDeletesChildrenFirst()
        Dim ds As New ListManagementDataset()
        Dim type As ListManagementDataset.CodeTypeRow = ds.CodeType.AddCodeTypeRow(Guid.NewGuid(), "Languages", "Spoken languages", Nothing, Db.Staff, DateTime.Now)
        Dim code As ListManagementDataset.CodeRow = ds.Code.AddCodeRow(Guid.NewGuid(), type, "SPAN", 1, True, "Spanish", "A", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        Dim foreign As ListManagementDataset.CodeForeignLanguageRow = ds.CodeForeignLanguage.AddCodeForeignLanguageRow(Guid.NewGuid(), code, "SPAN", "Español", Db.Staff, DateTime.Now, Db.Staff, DateTime.Now)
        ds.SaveCodesDataset()
        ds.AcceptChanges()

        Dim codesOnly As New ListManagementDataset()
        ' This load leaves out the foreign-language rows; FillCodesDataset below brings them in.
        codesOnly.GetCodesDataset()
        Assert.Equal("Spanish", codesOnly.Code.FindByID(code.ID).LongDc)
        Assert.Equal(type.ID, codesOnly.Code.FindByID(code.ID).CT_ID)
        Assert.Equal(0, codesOnly.CodeForeignLanguage.Count)

        Dim all As New ListManagementDataset()
        all.FillCodesDataset()
        Assert.Equal("Español", all.CodeForeignLanguage.FindByID(foreign.ID).LongDC)

        code.LongDc = "Castilian"
        foreign.Delete()
        ' One save carries both the code's new description and the delete of its foreign-language
        ' row.
        ds.SaveCodesDataset()
        ds.AcceptChanges()
        Assert.Equal("Castilian", Db.Query(Db.Wic, "SELECT LongDc FROM Code WHERE ID = @p0", code.ID).Rows(0)(0))

        Dim typeId As Guid = type.ID
        code.Delete()
        type.Delete()
        ' The code and its type are deleted in the same save, which, as the test's name says,
        ' removes the code before its type.
        ds.SaveCodesDataset()
        Assert.Equal(0, Db.Query(Db.Wic, "SELECT ID FROM CodeType WHERE ID = @p0", typeId).Rows.Count)
    End Sub
End Class
