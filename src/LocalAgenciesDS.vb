' Loads local agency rows and their clinic list rows into this typed dataset's own tables, for one
' agency id or for all, and writes local agency changes back; only LocalAgency rows are saved.
Imports System.Data.SqlClient
Imports TALMEBEX.Services.SystemAdministration.Datasets.LocalAgenciesTableAdapters
Partial Public Class LocalAgencies
    Inherits DataSet

    ''' <summary>
    ''' Fills both tables for the given agency id and returns this same instance, not a new dataset.
    ''' </summary>
    Public Function GetLocalAgencyDataset(ByVal laId As Guid) As DataSet
        Dim localAgencyTableAdapter As New LocalAgencyTableAdapter()
        Dim clinicListTableAdapter As New ClinicListTableAdapter()

        localAgencyTableAdapter.GetLocalAgency(Me.LocalAgency, laId)
        clinicListTableAdapter.GetClinicList(Me.ClinicList, laId)

        Return Me
    End Function

    Public Sub FillLocalAgencyDataset(ByVal laId As Guid)
        Dim localAgencyTableAdapter As New LocalAgencyTableAdapter()
        Dim clinicListTableAdapter As New ClinicListTableAdapter()
        localAgencyTableAdapter.GetLocalAgency(Me.LocalAgency, laId)
        clinicListTableAdapter.GetClinicList(Me.ClinicList, laId)
    End Sub

    ''' <summary>
    ''' Same two tables, but with no id filter, so every agency and every clinic is loaded.
    ''' </summary>
    Public Sub FillLocalAgenciesDataset()
        Dim localAgencyTableAdapter As New LocalAgencyTableAdapter()
        Dim clinicListTableAdapter As New ClinicListTableAdapter()

        localAgencyTableAdapter.GetLocalAgencies(Me.LocalAgency)
        clinicListTableAdapter.GetClinics(Me.ClinicList)
    End Sub

    Public Overridable Sub SaveLocalAgenciesDataset()
        Dim refundTableAdapter As New LocalAgencyTableAdapter
        Dim changedRows As DataRow()
        ' Deleted rows are sent in their own call before added and modified rows, so removals
        ' reach the database first.
        changedRows = Me.LocalAgency.Select(Nothing, Nothing, DataViewRowState.Deleted)
        refundTableAdapter.Update(changedRows)
        changedRows = Me.LocalAgency.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        refundTableAdapter.Update(changedRows)
    End Sub
End Class
