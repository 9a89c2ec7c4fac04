''' <summary>
''' Exercises the FlexCache entries through Flex. Flex writes the card, action, amount and
''' partial-redemption flag into the settings and presses Go. A card's balance carries from one call
''' to the next, and each test uses its own card numbers. Settings left by one call stay in place
''' for the next.
''' </summary>
Public Class FlexCacheTests
    ''' <summary>
    ''' Sends a FlexCache StandAlone Request for the card with this action and amount.
    ''' </summary>
    Private Sub Flex(ByVal d As Driver, ByVal card As String, ByVal action As String, ByVal amount As String, Optional ByVal partialRedemption As String = "")
        With frmSettings.DefInstance
            .CreditCardNumber = card
            .flexAction = action
            .Amount = amount
            .partialRelationInd = partialRedemption
        End With
        Go(d, "FlexCache StandAlone Request")
    End Sub

    <Fact>
    Public Sub ActivateThenRedemptionShowsTheRedeemedAmountAndTheBalanceLeft()
        Dim d As Driver = OpenDriver()
        Flex(d, "7000000000000001", "Activate", "5000")
        Assert.Equal("5000", d.txtAccountBalance.Text)
        Assert.Equal("FC", d.txtCardType.Text)
        ' Redeeming 1200 from the 5000 activated above leaves 3800.
        Flex(d, "7000000000000001", "Redemption", "1200")
        Assert.Equal("True", d.txtApproved.Text)
        Assert.Equal("1200", d.txtRedeemedAmount.Text)
        Assert.Equal("3800", d.txtAccountBalance.Text)
    End Sub

    <Fact>
    Public Sub AShortBalanceFailsUnlessPartialRedemptionIsAllowed()
        Dim d As Driver = OpenDriver()
        Flex(d, "7000000000000002", "Activate", "1000")
        ' A balance of 1000 can't cover 2500, so without the flag the redemption fails. With "Y"
        ' it redeems the whole 1000 and leaves 0.
        Flex(d, "7000000000000002", "Redemption", "2500")
        Assert.Equal("False", d.txtGood.Text)
        Assert.Equal("Insufficient funds", d.txtMessage.Text)
        Flex(d, "7000000000000002", "Redemption", "2500", "Y")
        Assert.Equal("True", d.txtGood.Text)
        Assert.Equal("1000", d.txtRedeemedAmount.Text)
        Assert.Equal("0", d.txtAccountBalance.Text)
    End Sub

    <Fact>
    Public Sub ABatchOverlappingAnActiveCardNamesIt()
        Dim d As Driver = OpenDriver()
        Flex(d, "7000000000000011", "Activate", "500")
        With frmSettings.DefInstance
            .batchFlexAction = "Activate"
            .startAccountNumber = "7000000000000010"
            ' A batch of three starting at 7000000000000010 covers that number and the next two.
            ' 7000000000000011 was activated above, so it is the one named as failed, while the
            ' run still reports Good True.
            .activationCount = "3"
        End With
        Go(d, "FlexCache Batch Request")
        Assert.Equal("True", d.txtGood.Text)
        Assert.Equal("7000000000000011", d.txtFailedAccountNumber.Text)
        Flex(d, "7000000000000012", "BalanceInquiry", "0")
        ' The balance reads 500, the amount the settings still hold from the first activation.
        Assert.Equal("500", d.txtAccountBalance.Text)
    End Sub

    <Fact>
    Public Sub MarkForCaptureWithAutoAuthFillsTheAutoAuthorizationBoxes()
        Dim d As Driver = OpenDriver()
        With frmSettings.DefInstance
            .TxRefNum = "9D8C7B6A"
            ' With auto-auth set, the Mark For Capture answer also fills the auto-authorization
            ' boxes, and TxRefNum echoes the one sent.
            .autoAuthInd = "Y"
        End With
        Go(d, "FlexCache Mark For Capture")
        Assert.Equal("9D8C7B6A", d.txtTxRefNum.Text)
        Assert.Equal("0", d.txtAuthStatus.Text)
        Assert.Equal("Approved", d.txtAuthApproved.Text)
        Assert.Equal("6030", d.txtAutoAuthFlexRequestedAmt.Text)
        Assert.NotEqual("", d.txtAuthTxRef.Text)
    End Sub
End Class
