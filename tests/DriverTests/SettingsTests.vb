''' <summary>
''' Opens the Settings dialog through InSettings, edits its boxes and presses Apply, Cancel, OK or
''' Copy. It then checks the dialog's properties, its boxes and the stored values read with
''' GetSetting. The last test saves, reopens the program over the same store and checks that each
''' edited value comes back in its own box.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub ApplyStoresTheEditedValues()
        Dim d As Driver = OpenDriver()
        InSettings(d, Sub(f)
                          f.txtMerchantID.Text = "M42"
                          f.chbUseRetry.Checked = True
                          f.ApplyButton.PerformClick()
                      End Sub)
        Assert.Equal("M42", frmSettings.DefInstance.MerchantID)
        Assert.True(frmSettings.DefInstance.useRetry)
        ' Apply writes the value to the store straight away, not only to the dialog's property.
        Assert.Equal("M42", GetSetting("Dorvelio SDK", "vbDriver", "MerchantID"))
    End Sub

    <Fact>
    Public Sub CancelBringsBackTheStoredValues()
        Dim d As Driver = OpenDriver()
        InSettings(d, Sub(f)
                          f.txtMerchantID.Text = "M42"
                          f.txtPCDestName.Text = "Edited"
                          f.CancelButton_Renamed.PerformClick()
                          Assert.False(f.Visible)
                      End Sub)
        ' Cancel drops both edits: the property and the boxes return to the defaults an empty
        ' store gives.
        Assert.Equal("YOUR_MERCHANT_ID", frmSettings.DefInstance.MerchantID)
        Assert.Equal("YOUR_MERCHANT_ID", frmSettings.DefInstance.txtMerchantID.Text)
        Assert.Equal("33615", frmSettings.DefInstance.txtPCDestName.Text)
    End Sub

    <Fact>
    Public Sub OKKeepsEachStoredValueInItsOwnBox()
        Dim d As Driver = OpenDriver()
        InSettings(d, Sub(f)
                          f.txtCustomerPhone.Text = "8135550000"
                          f.OKButton.PerformClick()
                      End Sub)
        With frmSettings.DefInstance
            ' Changing the phone box leaves AVSPhoneNum untouched, and each destination field
            ' keeps its default of 33615. This shows no value is loaded into, or saved from,
            ' another field's box.
            Assert.Equal("5555551212", .AVSPhoneNum)
            Assert.Equal("8135550000", .Phone)
            Assert.Equal("33615", .PCDestName)
            Assert.Equal("33615", .PCDestAddress1)
            Assert.Equal("33615", .PCDestAddress2)
            Assert.Equal("33615", .PCDestCity)
            Assert.Equal("33615", .PCDestState)
        End With
    End Sub

    <Fact>
    Public Sub CopyFromOutputTakesTheLastAnswersTxRefNum()
        Dim d As Driver = OpenDriver()
        Go(d, "Credit Card Authorization")
        InSettings(d, Sub(f)
                          f.CopyTxRefNum.PerformClick()
                          ' Copy fills the TxRefNum box from the main window's last answer.
                          Assert.Equal(d.txtTxRefNum.Text, f.txtTxRefNum.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSavedOnCloseComeBackOnTheNextStart()
        Dim d As Driver = OpenDriver()
        InSettings(d, Sub(f)
                          f.txtMerchantID.Text = "M77"
                          f.txtCurrencyExp.Text = "3"
                          f.txtCustomerRefNum.Text = "CUST77"
                          f.chbAutoIncrementOrderID.Checked = True
                          f.txtCardSecVal.Text = "123"
                          f.txtBMLCustomerSSN.Text = "078051120"
                          f.OKButton.PerformClick()
                      End Sub)
        ' The approved authorization with auto-increment on moves OrderID to 10001, which the
        ' reopened dialog must show.
        Go(d, "Credit Card Authorization")
        ' Saved as Driver_Closed saves before it ends the program.
        frmSettings.DefInstance.Registry_Save()
        ' The security value, SSN and card number aren't stored as the plain text typed, yet the
        ' reopened dialog still shows them as typed.
        Assert.NotEqual("123", GetSetting("Dorvelio SDK", "vbDriver", "CardSecVal"))
        Assert.NotEqual("078051120", GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSSN"))
        Assert.NotEqual("4012888888881", GetSetting("Dorvelio SDK", "vbDriver", "CreditCardNumber"))
        ' A card number saved as plain text before is still read.
        SaveSetting("Dorvelio SDK", "vbDriver", "CreditCardNumber", "4111111111111111")

        ' StartDriver doesn't clear the store, so the new dialog loads what was saved, including
        ' the plain card number written just before.
        d = StartDriver()
        InSettings(d, Sub(f)
                          Assert.Equal("M77", f.txtMerchantID.Text)
                          Assert.Equal("3", f.txtCurrencyExp.Text)
                          Assert.Equal("CUST77", f.txtCustomerRefNum.Text)
                          Assert.True(f.chbAutoIncrementOrderID.Checked)
                          Assert.Equal("10001", f.txtOrderID.Text)
                          Assert.Equal("123", f.txtCardSecVal.Text)
                          Assert.Equal("078051120", f.txtBMLCustomerSSN.Text)
                          Assert.Equal("4111111111111111", f.txtAccountNum.Text)
                      End Sub)
    End Sub
End Class
