''' <summary>Saves a local agency with a clinic through the library's datasets, loads them back and prints them.</summary>
Module Program
    Sub Main()
        Dim staff As Guid = Guid.NewGuid()

        Dim agencies As New LocalAgencies()
        ' The row joins the agency table as soon as it is added. The same staff Guid and the
        ' current time fill both the insert and the modify audit pairs.
        Dim agency As LocalAgencies.LocalAgencyRow = agencies.LocalAgency.AddLocalAgencyRow(Guid.NewGuid(), 42, Nothing, "Riverside Health District", Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "1 River Road", Nothing, Nothing, Nothing, "Riverside", "ST", "12345", Nothing, "River",
            "A", staff, DateTime.Now, staff, DateTime.Now)
        ' The agency is saved before the clinic, which points at it through LA_ID and
        ' FFLocalAgencyID, so the agency row is already written when the clinic row is saved.
        agencies.SaveLocalAgenciesDataset()

        Dim clinics As New ClinicsDataset()
        ' NewClinicRow gives a detached row with the table's columns. It joins the table only at
        ' AddClinicRow, after its fields are set.
        Dim clinic As ClinicsDataset.ClinicRow = clinics.Clinic.NewClinicRow()
        clinic.ID = Guid.NewGuid()
        clinic.LA_ID = agency.ID
        clinic.FFLocalAgencyID = agency.FFLocalAgencyID
        clinic.FFClinicID = 4201
        clinic.Name = "Riverside North Clinic"
        clinic.StatusEffectiveDt = DateTimeOffset.Now
        clinic.AutoDialerIn = False
        clinic.ADMissedApptIn = False
        clinic.ADFutureApptIn = False
        clinic.AllowLogonIn = True
        clinic.SeparateSnapshotIn = False
        clinic.InsertStfpID = staff
        clinic.InsertDt = DateTime.Now
        clinic.ModifyStfpID = staff
        clinic.ModifyDt = DateTime.Now
        clinics.Clinic.AddClinicRow(clinic)
        clinics.SaveClinicsDataset()

        ' A fresh dataset is filled, so what prints comes from storage and not from the rows built
        ' above.
        Dim loaded As New LocalAgencies()
        loaded.FillLocalAgenciesDataset()
        For Each savedAgency As LocalAgencies.LocalAgencyRow In loaded.LocalAgency
            Console.WriteLine("Agency {0}: {1}, {2}", savedAgency.FFLocalAgencyID, savedAgency.Name, savedAgency.City)
            ' The agency's clinics are read through the ClinicList rows that LocalAgencies relates
            ' to the agency, not through ClinicsDataset.
            For Each savedClinic As LocalAgencies.ClinicListRow In savedAgency.GetClinicListRows()
                Console.WriteLine("  Clinic {0}: {1}", savedClinic.FFClinicID, savedClinic.Name)
            Next
        Next
    End Sub
End Module
