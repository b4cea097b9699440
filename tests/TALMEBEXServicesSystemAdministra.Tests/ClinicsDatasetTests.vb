''' <summary>
''' Saves two clinics of one agency with their family links, then loads one clinic to see that only
''' its own links come with it. It then saves an edit and two deletes together and reads the result
''' back.
''' </summary>
Public Class ClinicsDatasetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    ''' <summary>A new clinic row of an agency, with the values a clinic must have.</summary>
    Public Shared Function NewClinic(ds As ClinicsDataset, agency As Guid, ffAgency As Short, ffClinic As Integer, name As String) As ClinicsDataset.ClinicRow
        Dim row As ClinicsDataset.ClinicRow = ds.Clinic.NewClinicRow()
        row.ID = Guid.NewGuid()
        row.LA_ID = agency
        row.FFLocalAgencyID = ffAgency
        row.FFClinicID = ffClinic
        row.Name = name
        ' Set a day back, so the clinic's status has already taken effect when it is saved.
        row.StatusEffectiveDt = DateTimeOffset.Now.AddDays(-1)
        row.AutoDialerIn = False
        row.ADMissedApptIn = False
        row.ADFutureApptIn = False
        row.AllowLogonIn = True
        row.SeparateSnapshotIn = False
        row.InsertStfpID = Db.Staff
        row.InsertDt = DateTime.Now
        row.ModifyStfpID = Db.Staff
        row.ModifyDt = DateTime.Now
        ds.Clinic.AddClinicRow(row)
        Return row
    End Function

    ''' <summary>
    ''' Links the clinic to a new random family, valid from now for one year.
    ''' </summary>
    Private Shared Function AddLink(ds As ClinicsDataset, clinic As ClinicsDataset.ClinicRow) As ClinicsDataset.FamilyClinicRow
        Return ds.FamilyClinic.AddFamilyClinicRow(Guid.NewGuid(), clinic, Guid.NewGuid(), Db.Staff, DateTime.Now, Db.Staff, DateTime.Now, DateTimeOffset.Now, DateTimeOffset.Now.AddYears(1))
    End Function

    <Fact>
    Public Sub SavesClinicsWithTheirFamiliesAndLoadsOneClinicWithOnlyItsFamilies()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(1301, "Clinics agency")
        Dim ds As New ClinicsDataset()
        Dim first As ClinicsDataset.ClinicRow = NewClinic(ds, agency, 1301, 130101, "First clinic")
        Dim second As ClinicsDataset.ClinicRow = NewClinic(ds, agency, 1301, 130102, "Second clinic")
        ' Two links go under the first clinic and one under the second, so loading the first
        ' clinic must give exactly two.
        Dim links As ClinicsDataset.FamilyClinicRow() = {AddLink(ds, first), AddLink(ds, first), AddLink(ds, second)}
        ds.SaveClinicsDataset()
        ds.AcceptChanges()

        Dim loaded As New ClinicsDataset()
        Assert.Same(loaded, loaded.GetClinicDataset(first.ID))
        Assert.Equal("First clinic", loaded.Clinic.Single().Name)
        ' Both sides are ordered by GUID, so the check ignores the order in which the rows come
        ' back.
        Assert.Equal({links(0).ID, links(1).ID}.OrderBy(Function(g) g), loaded.FamilyClinic.Select(Function(f) f.ID).OrderBy(Function(g) g))

        Dim family As Guid = Guid.NewGuid()
        links(0).BFam_ID = family
        Dim secondId As Guid = second.ID
        links(2).Delete()
        ' The second clinic goes out together with its only link, in the same save as the changed
        ' family on the first link.
        second.Delete()
        ds.SaveClinicsDataset()

        Dim filled As New ClinicsDataset()
        filled.FillClinicDataset(first.ID)
        Assert.Equal(family, filled.FamilyClinic.FindByID(links(0).ID).BFam_ID)
        filled.FillClinicDataset(secondId)
        ' Holds only if this fill replaces the rows the earlier fill put in rather than adding to
        ' them, and the deleted clinic and its link are gone.
        Assert.Equal(0, filled.Clinic.Count + filled.FamilyClinic.Count)
    End Sub
End Class
