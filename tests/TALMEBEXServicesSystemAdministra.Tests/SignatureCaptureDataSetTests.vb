''' <summary>
''' Saves two signature images through SignatureCaptureDataSet, then reads them back by family with
''' GetSignatureByFamilyID and in full with FillSignatureCapture. The 20000-byte image cycles
''' through 251 values, so any truncation or shift fails the byte comparison. After AcceptChanges,
''' the first dataset sends one delete and one text change in a second save, and a fresh full load
''' confirms both.
''' </summary>
Public Class SignatureCaptureDataSetTests
    Public Sub New()
        Db.EnsureStarted()
    End Sub

    <Fact>
    Public Sub SavesSignaturesAndLoadsThemAllOrByFamily()
        Dim family As Guid = Guid.NewGuid()
        Dim image As Byte() = Enumerable.Range(0, 20000).Select(Function(i) CByte(i Mod 251)).ToArray()
        Dim ds As New SignatureCaptureDataSet()
        Dim mine As Guid = ds.SignatureImage.AddSignatureImageRow(Guid.NewGuid(), family, image, Guid.NewGuid(), "Signed", Nothing, "Parent", Db.Staff, DateTime.Now, DateTimeOffset.Now).ID
        Dim other As Guid = ds.SignatureImage.AddSignatureImageRow(Guid.NewGuid(), Guid.NewGuid(), New Byte() {1}, Guid.NewGuid(), Nothing, "NOSG", "Proxy", Db.Staff, DateTime.Now, DateTimeOffset.Now).ID
        ds.SaveSignatureCaptureDataSet()
        ds.AcceptChanges()

        Dim byFamily As New SignatureCaptureDataSet()
        byFamily.GetSignatureByFamilyID(family)
        Assert.Equal(mine, byFamily.SignatureImage.Single().ID)
        Assert.Equal(image, byFamily.SignatureImage.Single().CapturedImage)

        ds.SignatureImage.FindByID(other).Delete()
        ds.SignatureImage.FindByID(mine).UserText = "Signed again"
        ds.SaveSignatureCaptureDataSet()

        Dim all As New SignatureCaptureDataSet()
        Assert.Same(all, all.FillSignatureCapture())
        Assert.Equal("Signed again", all.SignatureImage.FindByID(mine).UserText)
        Assert.Null(all.SignatureImage.FindByID(other))
    End Sub
End Class
