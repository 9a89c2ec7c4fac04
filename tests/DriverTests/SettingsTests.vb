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
                          f.CancelButton_Renamed.PerformClick()
                          Assert.False(f.Visible)
                      End Sub)
        Assert.Equal("YOUR_MERCHANT_ID", frmSettings.DefInstance.MerchantID)
        Assert.Equal("YOUR_MERCHANT_ID", frmSettings.DefInstance.txtMerchantID.Text)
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
End Class
