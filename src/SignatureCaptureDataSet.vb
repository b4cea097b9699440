' Loads the SignatureImage table through SignatureImageTableAdapter, either every row or only one
' family's, and returns this dataset, then saves pending changes with deletions sent before
' additions and edits.
Imports System.Linq.Expressions
Imports TALMEBEX.Services.SystemAdministration.Datasets.SignatureCaptureDataSetTableAdapters
Partial Class SignatureCaptureDataSet

#Region " Fill Methods "
    ''' <summary>
    ''' Fills SignatureImage by calling SignatureImageTableAdapter's GetSignatureImage function from the database.            
    ''' </summary>    
    ''' <returns>This data set with SignatureImage populated.</returns>
    Public Function FillSignatureCapture() As Data.DataSet
        Dim as1 As New SignatureImageTableAdapter
        ' The adapter fills Me.SignatureImage in place, and returning Me lets callers use the
        ' loaded dataset directly.
        as1.GetSignatureImage(Me.SignatureImage)
        Return Me
    End Function    'Fill

#End Region ' Fill Methods


#Region " ByKey Methods "

    Public Function GetSignatureByFamilyID(ByVal id As System.Guid) As Data.DataSet
        Dim as1 As New SignatureImageTableAdapter
        ' The GUID is passed to the adapter's family query, so only matching rows are loaded.
        as1.GetSignatureByFamilyID(Me.SignatureImage, id)

        Return Me
    End Function
#End Region ' ByKey Methods

#Region " Save Methods "
    Partial Public Class SignatureImageDataTable

    End Class

    Public Overridable Sub SaveSignatureCaptureDataSet()

        Dim adapter As New SignatureImageTableAdapter
        ' Deleted rows go out as their own batch first, so they reach the database before any
        ' added or edited rows.
        Dim changedRows() As DataRow = _
             SignatureImage.Select(Nothing, Nothing, _
                 DataViewRowState.Deleted)
        adapter.Update(changedRows)

        ' Unchanged rows are excluded here, so they are never sent.
        changedRows = SignatureImage.Select(Nothing, Nothing, _
                                            DataViewRowState.Added Or _
                                            DataViewRowState.ModifiedCurrent)


        adapter.Update(changedRows)

    End Sub
#End Region ' Save Methods
End Class
