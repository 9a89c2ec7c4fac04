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
                          f.OKButton.PerformClick()
                      End Sub)
        Go(d, "Credit Card Authorization")
        ' Saved as Driver_Closed saves before it ends the program.
        frmSettings.DefInstance.Registry_Save()

        d = StartDriver()
        InSettings(d, Sub(f)
                          Assert.Equal("M77", f.txtMerchantID.Text)
                          Assert.Equal("3", f.txtCurrencyExp.Text)
                          Assert.Equal("CUST77", f.txtCustomerRefNum.Text)
                          Assert.True(f.chbAutoIncrementOrderID.Checked)
                          Assert.Equal("10001", f.txtOrderID.Text)
                      End Sub)
    End Sub
End Class
