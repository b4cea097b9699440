' Loads the sync group, clinic, laptop and laptop initialization tables into this dataset through
' their table adapters, and writes pending changes back. GetSynchAdminDataset and
' FillSynchAdminDataset run the same four loads, and the first also hands back the dataset itself.
' SaveSynchAdminDataset makes two passes over the tables. The first sends only deleted rows, and
' the second sends only added and modified rows, so each adapter sees one kind of change at a time
' and the table order can differ between the passes.
Imports TALMEBEX.Services.SystemAdministration.Datasets.SynchAdminDatasetTableAdapters


'  -------------------------------------------------------------------
'  Class:  SynchAdminDataset
'  Description:  Provides partial class definition for Synchronization Administration dataset.
'  Parameters: None
'  Return: None
'  -------------------------------------------------------------------

'  -------------------------------------------------------------------
Partial Public Class SynchAdminDataset

#Region " Public Methods "

    Public Function GetSynchAdminDataset() As DataSet

        ' Populate SyncGroup
        Dim taSyncGroup As New SyncGroupTableAdapter
        taSyncGroup.GetSyncGroup(Me.SyncGroup)

        Dim taLaptop As New LaptopTableAdapter
        taLaptop.GetLaptops(Laptop)


        Dim taLaptopInitialization As New LaptopInitializationTableAdapter
        taLaptopInitialization.GetLaptopInitializations(LaptopInitialization)

        ' Populate Synchronization Clinic
        Dim taSynchClinic As New SynchClinicTableAdapter
        taSynchClinic.GetSyncClinics(Me.SynchClinic)

        ' Returns this same instance rather than a copy, so the caller's changes are changes to
        ' this dataset.
        Return Me
    End Function
    '  -------------------------------------------------------------------

    '  -------------------------------------------------------------------
    Public Sub FillSynchAdminDataset()

        ' Populate SyncGroup
        Dim taSyncGroup As New SyncGroupTableAdapter
        taSyncGroup.GetSyncGroup(Me.SyncGroup)

        Dim taLaptop As New LaptopTableAdapter
        taLaptop.GetLaptops(Me.Laptop)


        Dim taLaptopInitialization As New LaptopInitializationTableAdapter
        taLaptopInitialization.GetLaptopInitializations(Me.LaptopInitialization)

        ' Populate Synchronization Clinic
        Dim taSynchClinic As New SynchClinicTableAdapter
        taSynchClinic.GetSyncClinics(Me.SynchClinic)

    End Sub
    '  -------------------------------------------------------------------

    '  -------------------------------------------------------------------
    Public Overridable Sub SaveSynchAdminDataset()

        Dim taSyncGroup As New SyncGroupTableAdapter
        Dim taLaptop As New LaptopTableAdapter
        Dim taLaptopInitialization As New LaptopInitializationTableAdapter
        Dim taSynchClinic As New SynchClinicTableAdapter
        ' This array is reused for each table and holds only the rows selected for the next Update
        ' call.
        Dim dRows() As DataRow

        '  Apply deleted rows first.

        dRows = Me.LaptopInitialization.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Laptop initialization and laptop rows are deleted before sync group and clinic rows, and
        ' they are inserted after them below. This means rows that may refer to others leave the
        ' database before the rows they refer to.
        taLaptopInitialization.Update(dRows)

        dRows = Me.Laptop.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taLaptop.Update(dRows)

        dRows = Me.SyncGroup.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taSyncGroup.Update(dRows)

        dRows = Me.SynchClinic.Select(Nothing, Nothing, DataViewRowState.Deleted)
        taSynchClinic.Update(dRows)

        '  Now save added and modified rows, parent tables before their children.
        dRows = Me.SyncGroup.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Added Or ModifiedCurrent picks new rows plus the current version of edited rows. Deleted
        ' rows are excluded by this filter, so none reach Update a second time.
        taSyncGroup.Update(dRows)

        dRows = Me.SynchClinic.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taSynchClinic.Update(dRows)

        dRows = Me.Laptop.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taLaptop.Update(dRows)

        dRows = Me.LaptopInitialization.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        taLaptopInitialization.Update(dRows)

    End Sub

#End Region

End Class
'  -------------------------------------------------------------------
