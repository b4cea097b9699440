' Loads code types, codes and their foreign-language rows into this dataset's tables through
' generated table adapters, and writes pending changes back to the database. GetCodesDataset fills
' two tables and returns the dataset itself, while FillCodesDataset fills all three in place.
' SaveCodesDataset sends deletions first, in the order foreign language, code, code type. It then
' sends inserts and updates in the reverse order. Where child rows reference parent rows, this
' keeps a parent from being deleted before its children and a child from being inserted before its
' parent.
Partial Public Class ListManagementDataset
    Partial Class CodeDataTable

    End Class

    '------------------------------------------------------------------------------Get and Save Datasets-------------------------------------------------------------------------------

    Public Function GetCodesDataset() As DataSet
        ' Each adapter fills the table passed to it, so the code-type rows are loaded before the
        ' code rows.
        Dim typeDataTableAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTypeTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTypeTableAdapter()
        typeDataTableAdapter.GetCodeTypes(Me.CodeType)
        Dim codeDataTableAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTableAdapter()
        codeDataTableAdapter.GetCodes(Me.Code)
        ' The caller gets this same instance back, not a copy, so it shares the tables that were
        ' just filled.
        Return (Me)
    End Function

    ''' <summary>
    ''' Does the same loading as GetCodesDataset, adds the foreign-language table, and returns
    ''' nothing.
    ''' </summary>
    Public Sub FillCodesDataset()
        Dim typeDataTableAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTypeTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTypeTableAdapter()
        typeDataTableAdapter.GetCodeTypes(Me.CodeType)

        Dim codeDataTableAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTableAdapter()
        codeDataTableAdapter.GetCodes(Me.Code)

        Dim foreignLanguageTableAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeForeignLanguageTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeForeignLanguageTableAdapter
        foreignLanguageTableAdapter.GetForeignLanguageCode(CodeForeignLanguage)

    End Sub

    ''' <summary>
    ''' If any Update call throws, the later batches are never sent.
    ''' </summary>
    Public Overridable Sub SaveCodesDataset()
        'this function saves all of the new or modified 'code and code foreign Langauge
        'summary data
        Dim CodeTypeAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTypeTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTypeTableAdapter()
        Dim CodeAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeTableAdapter()

        Dim ForeignLanguageAdapter As TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeForeignLanguageTableAdapter = New TALMEBEX.Services.SystemAdministration.Datasets.ListManagementDatasetTableAdapters.CodeForeignLanguageTableAdapter

        ' Passing Nothing for both filter and sort with the Deleted state returns only the rows
        ' marked for deletion, so Update issues just DELETE commands. The one array variable is
        ' reused for each table in turn.
        Dim ModifiedCodeTypeDt As DataRow() = CodeForeignLanguage.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ForeignLanguageAdapter.Update(ModifiedCodeTypeDt)

        ModifiedCodeTypeDt = Code.Select(Nothing, Nothing, DataViewRowState.Deleted)
        CodeAdapter.Update(ModifiedCodeTypeDt)

        ModifiedCodeTypeDt = CodeType.Select(Nothing, Nothing, DataViewRowState.Deleted)
        CodeTypeAdapter.Update(ModifiedCodeTypeDt)

        ' Added Or ModifiedCurrent selects new rows and the current version of edited rows, so
        ' Update issues INSERT and UPDATE commands and unchanged rows are skipped.
        ModifiedCodeTypeDt = CodeType.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        CodeTypeAdapter.Update(ModifiedCodeTypeDt)

        ModifiedCodeTypeDt = Code.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        CodeAdapter.Update(ModifiedCodeTypeDt)

        ModifiedCodeTypeDt = CodeForeignLanguage.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ForeignLanguageAdapter.Update(ModifiedCodeTypeDt)

    End Sub

End Class
