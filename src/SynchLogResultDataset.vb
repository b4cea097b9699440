' Loads three tables of this dataset in one call: log results and open clinics for the given date
' range, plus the log detail table.
Imports TALMEBEX.Services.SystemAdministration.Datasets.SynchLogResultDatasetTableAdapters
Partial Class SynchLogResultDataset
    Public Sub GetSynchLogResult(ByVal startdt As Nullable(Of Date), ByVal endDt As Nullable(Of Date))
        Dim adapter As New SynchLogResultTableAdapter()
        adapter.GetSynchLogResult(SynchLogResult, startdt, endDt)

        Dim adapterDetail As New SynchronizationLogDetailTableAdapter()
        ' Fill gets no date arguments, unlike the other two calls.
        adapterDetail.Fill(SynchronizationLogDetail)

        Dim adapterOpenClinic As New OpenClinicTableAdapter
        adapterOpenClinic.GetOpenClinics(OpenClinic, startdt, endDt)

    End Sub

End Class
