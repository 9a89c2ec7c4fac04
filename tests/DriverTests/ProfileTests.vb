Public Class ProfileTests
    <Fact>
    Public Sub CreateGivesARefNumThatReadFindsAndDeleteRemoves()
        Dim d As Driver = OpenDriver()
        ' Create answers with the reference it stored the profile under, a new one when none is
        ' sent. That reference is read back for the Read and Delete that follow.
        frmSettings.DefInstance.profileCRUDAction = "C"
        Go(d, "Profile CRUD")
        Assert.Equal("C", d.txtProfileAction.Text)
        Assert.Equal("0", d.txtProfileProcStatus.Text)
        Assert.Equal("Profile Request Processed", d.txtMessage.Text)
        Dim refNum As String = d.txtCustomerRefNum.Text
        Assert.NotEqual("", refNum)

        frmSettings.DefInstance.customerRefNum = refNum
        For Each action As String In {"R", "D"}
            frmSettings.DefInstance.profileCRUDAction = action
            Go(d, "Profile CRUD")
            Assert.Equal(action, d.txtProfileAction.Text)
            Assert.Equal("0", d.txtProfileProcStatus.Text)
            Assert.Equal(refNum, d.txtCustomerRefNum.Text)
        Next

        ' After Delete, Read finds nothing: Good is False, the profile status is 1 and the message
        ' is "Profile not found".
        frmSettings.DefInstance.profileCRUDAction = "R"
        Go(d, "Profile CRUD")
        Assert.Equal("False", d.txtGood.Text)
        Assert.Equal("1", d.txtProfileProcStatus.Text)
        Assert.Equal("Profile not found", d.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub AnAuthorizationWithUseProfileTickedShowsTheProfilesStatus()
        Dim d As Driver = OpenDriver()
        With frmSettings.DefInstance
            .profileCRUDAction = "C"
            .customerRefNum = "USEPROFILE1"
            Go(d, "Profile CRUD")
            ' With Use Profile ticked, the authorization reads the profile, so the profile action
            ' shows R.
            .cbUseProfile.Checked = True
            Go(d, "Credit Card Authorization")
            Assert.Equal("True", d.txtApproved.Text)
            Assert.Equal("R", d.txtProfileAction.Text)
            Assert.Equal("0", d.txtProfileProcStatus.Text)
            Assert.Equal("USEPROFILE1", d.txtCustomerRefNum.Text)

            ' A missing profile doesn't stop the authorization. It still approves, and only the
            ' profile status shows 1.
            .customerRefNum = "NOSUCHPROFILE"
            Go(d, "Credit Card Authorization")
            Assert.Equal("True", d.txtApproved.Text)
            Assert.Equal("1", d.txtProfileProcStatus.Text)
        End With
    End Sub
End Class
