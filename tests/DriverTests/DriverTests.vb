''' <summary>
''' Drives the main window through the Harness helpers. Each test opens over an empty settings
''' store, so any value it doesn't set is the dialog's default. It then either presses Go and reads
''' the output boxes, or builds a request with createRequest and reads its fields. createRequest
''' reads the settings when it is called, so a request built earlier keeps the values of that
''' moment.
''' </summary>
Public Class DriverTests
    <Fact>
    Public Sub OpensWithEveryEntryBuildingItsRequestAndAuthorizationSelected()
        Dim d As Driver = OpenDriver()
        ' 33 is the number of entries the Test list holds. Adding or removing an entry changes it,
        ' and the loop then checks that each entry builds a request.
        Assert.Equal(33, d.comboTest.Items.Count)
        Assert.Equal("Credit Card Authorization", d.comboTest.Text)
        For Each entry As String In d.comboTest.Items
            Assert.True(d.createRequest(entry) IsNot Nothing, entry)
        Next
    End Sub

    <Fact>
    Public Sub GoWithTheDefaultsShowsTheApprovalAndMovesTheOrderIDOn()
        Dim d As Driver = OpenDriver()
        frmSettings.DefInstance.AutoIncrementOrderID = True
        Go(d, "Credit Card Authorization")
        Assert.Equal("True", d.txtGood.Text)
        Assert.Equal("0", d.txtTransStatus.Text)
        Assert.Equal("True", d.txtApproved.Text)
        Assert.Equal("00", d.txtResponseCode.Text)
        Assert.Equal("VI", d.txtCardType.Text)
        Assert.Equal("Y", d.txtAVSCode.Text)
        Assert.NotEqual("", d.txtTxRefNum.Text)
        ' The auth code is the first six characters of the TxRefNum, so a TxRefNum shorter than
        ' six characters would make Substring throw here.
        Assert.Equal(d.txtTxRefNum.Text.Substring(0, 6), d.txtAuthCode.Text)
        ' With auto-increment on, the approved authorization moves OrderID from 10000 to 10001, in
        ' the property and in its box alike.
        Assert.Equal("10001", frmSettings.DefInstance.OrderID)
        Assert.Equal("10001", frmSettings.DefInstance.txtOrderID.Text)
    End Sub

    <Fact>
    Public Sub ACardNumberFailingTheLuhnCheckIsDeclined()
        Dim d As Driver = OpenDriver()
        ' A number that fails the Luhn check still gets an answer, with Good True. It is a decline
        ' with response code 05 and no auth code, and OrderID stays at 10000.
        frmSettings.DefInstance.CreditCardNumber = "4012888888882"
        Go(d, "Credit Card Authorization")
        Assert.Equal("True", d.txtGood.Text)
        Assert.Equal("False", d.txtApproved.Text)
        Assert.Equal("05", d.txtResponseCode.Text)
        Assert.Equal("Declined", d.txtMessage.Text)
        Assert.Equal("", d.txtAuthCode.Text)
        Assert.Equal("10000", frmSettings.DefInstance.OrderID)
    End Sub

    <Fact>
    Public Sub AnEmptyMerchantIDFailsWithItsMessage()
        Dim d As Driver = OpenDriver()
        ' An empty required field makes the transaction itself fail, unlike a decline. Good is
        ' False, the status is 1, and the message names the field.
        frmSettings.DefInstance.MerchantID = ""
        Go(d, "Credit Card Authorization")
        Assert.Equal("False", d.txtGood.Text)
        Assert.Equal("1", d.txtTransStatus.Text)
        Assert.Equal("False", d.txtApproved.Text)
        Assert.Equal("MerchantID is required", d.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub ECPAuthorizationAndSwitchSoloRefundSendTheirOwnFields()
        Dim d As Driver = OpenDriver()
        Go(d, "ECP Authorization")
        Assert.Equal("True", d.txtApproved.Text)
        Assert.Equal("EC", d.txtCardType.Text)
        ' Blanking BCRtNum makes the ECP request fail. SwitchSolo Refund below still approves with
        ' it blank.
        frmSettings.DefInstance.BCRtNum = ""
        Go(d, "ECP Authorization")
        Assert.Equal("BCRtNum is required", d.txtMessage.Text)

        Go(d, "SwitchSolo Refund")
        Assert.Equal("True", d.txtApproved.Text)
        Assert.Equal("SW", d.txtCardType.Text)
    End Sub

    <Fact>
    Public Sub CaptureAnswersWithTheTxRefNumItWasGivenAndBatchSettlementAnswers()
        Dim d As Driver = OpenDriver()
        ' Capture echoes the TxRefNum it was sent. Batch Settlement, sent after it, answers with a
        ' new one, which the last assertion tells apart from the echoed value.
        frmSettings.DefInstance.TxRefNum = "5F3A9C1E"
        Go(d, "Credit Card Capture")
        Assert.Equal("True", d.txtApproved.Text)
        Assert.Equal("5F3A9C1E", d.txtTxRefNum.Text)

        Go(d, "Batch Settlement")
        Assert.Equal("True", d.txtGood.Text)
        Assert.Equal("Approved", d.txtMessage.Text)
        Assert.NotEqual("", d.txtTxRefNum.Text)
        Assert.NotEqual("5F3A9C1E", d.txtTxRefNum.Text)
    End Sub

    <Fact>
    Public Sub OptionalFieldsAreSentOnlyWhenTheirBoxesAreTicked()
        Dim d As Driver = OpenDriver()
        ' Both requests are built before any box is ticked, so they show what is left out by
        ' default. ticked is built afterwards, with the boxes on.
        Dim plain As Dorvelio.Transaction = d.createRequest("Credit Card Authorization")
        Dim capture As Dorvelio.Transaction = d.createRequest("Credit Card Capture")
        With frmSettings.DefInstance
            .useCurrencyCode = True
            .useTransactionType = True
            .useRetry = True
            .TraceNumber = "77"
            .cbUseProfile.Checked = True
            .customerRefNum = "CUST1"
            .SendPC2ForCapture = True
        End With
        Dim ticked As Dorvelio.Transaction = d.createRequest("Credit Card Authorization")
        For Each field As String In {"CurrencyCode", "CurrencyExp", "TransactionType", "TraceNumber", "customerRefNum"}
            Assert.Equal("", plain(field))
        Next
        Assert.Equal("840", ticked("CurrencyCode"))
        Assert.Equal("2", ticked("CurrencyExp"))
        Assert.Equal("AC", ticked("TransactionType"))
        Assert.Equal("77", ticked("TraceNumber"))
        Assert.Equal("CUST1", ticked("customerRefNum"))
        Assert.Equal("", capture("PCOrderNum"))
        ' PCOrderNum appears on Capture only once SendPC2ForCapture is on. The capture built
        ' earlier lacks it, and a new one has it.
        Assert.Equal("PO123456", d.createRequest("Credit Card Capture")("PCOrderNum"))
    End Sub
End Class
