Partial Class ClinicsDataset

    Public Function GetClinicDataset(clinicId As Guid) As DataSet
        ' Use a TableAdapter to fill the data tables 
        Dim clinicTA As New ClinicsDatasetTableAdapters.ClinicTableAdapter
        clinicTA.GetClinic(Me.Clinic, clinicId)
        Dim clinicFamilyTA As New ClinicsDatasetTableAdapters.FamilyClinicTableAdapter
        clinicFamilyTA.GetFamiliesUnderClinic(Me.FamilyClinic, clinicId)

        ' Returns this same instance, so the caller works on the tables just filled.
        Return Me
    End Function

    Public Overloads Sub FillClinicDataset(clinicId As Guid)
        Dim clinicTA As New ClinicsDatasetTableAdapters.ClinicTableAdapter
        clinicTA.GetClinic(Me.Clinic, clinicId)
        Dim clinicFamilyTA As New ClinicsDatasetTableAdapters.FamilyClinicTableAdapter
        clinicFamilyTA.GetFamiliesUnderClinic(Me.FamilyClinic, clinicId)
    End Sub

    ''' <summary>
    ''' Saves in four passes: deleted family links, deleted clinics, then added or changed
    ''' clinics, then added or changed family links. Family rows point at a clinic through
    ''' Cln_ID, so they are removed before their clinic and inserted after it.
    ''' </summary>
    Public Overridable Sub SaveClinicsDataset()
        ' Use the TableAdapters to save the data tables
        Dim clinicAdptr As New ClinicsDatasetTableAdapters.ClinicTableAdapter
        Dim clinicFamilyAdptr As New ClinicsDatasetTableAdapters.FamilyClinicTableAdapter

        ' Set data source
        Dim dr() As DataRow = FamilyClinic.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Save changes
        clinicFamilyAdptr.Update(dr)

        ' Set data source
        dr = Clinic.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Save changes
        clinicAdptr.Update(dr)

        ' Set data source
        dr = Clinic.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Save changes
        clinicAdptr.Update(dr)

        ' Set data source
        dr = FamilyClinic.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Save changes
        clinicFamilyAdptr.Update(dr)

    End Sub

End Class
