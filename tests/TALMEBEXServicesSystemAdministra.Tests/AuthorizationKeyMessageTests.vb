''' <summary>
''' Checks the NDT authorization-key helper against two clinics of agency 201: the one set up to run
''' disconnected gives back its stored key, has its AllowLogonIn turned off and gets the staff
''' person cached at it; the other gives a reason text instead of a key.
''' </summary>
Public Class AuthorizationKeyMessageTests
    <Fact>
    Public Sub GivesTheKeyOfAnAllowedClinicAndTheReasonOtherwise()
        Dim agency As Guid = LocalAgenciesTests.AddAgency(201, "Key agency")
        Dim allowed As Guid = LocalAgenciesTests.AddClinic(agency, 201, 20101, "Allowed", authorizationKey:="K7Q2")
        Db.Execute(Db.Wic, "UPDATE Clinic SET DisconnectedClinicIn = 1, AllowLogonIn = 1 WHERE ID = @p0", allowed)
        LocalAgenciesTests.AddClinic(agency, 201, 20102, "Not allowed", authorizationKey:="Z9Z9")
        Dim staff As Guid = Guid.NewGuid()
        Dim helper As New AuthorizationKeyMessage()

        Assert.Equal("K7Q2", helper.GetNDTAuthorizationKey(201, 20101, staff))
        Assert.Equal(False, Db.Query(Db.Wic, "SELECT AllowLogonIn FROM Clinic WHERE ID = @p0", allowed).Rows(0)(0))
        Assert.Equal(allowed, Db.Query(Db.Wic, "SELECT Cln_ID FROM StaffPersonCache WHERE Stfp_ID = @p0", staff).Rows(0)(0))

        ' Takes the clinic number first and the agency second, the reverse of the order
        ' GetNDTAuthorizationKey takes them in.
        Dim reason As String = helper.GetAuthorizationMessage(20102, 201)
        Assert.Equal("The clinic is not set up to run disconnected.", reason)
        Assert.Equal(reason, helper.GetNDTAuthorizationKey(201, 20102, staff))
    End Sub
End Class
