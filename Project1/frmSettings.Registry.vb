' Persists the form's transaction settings and ties two line-item panels to their check boxes.
' Registry_Save writes each field as text through the Visual Basic SaveSetting store, one key per
' field, all under one application name and section. Any reader must use those same three names to
' get a value back. The card number, card security value and BMLCustomerSSN go through Protect
' before they are written, and Unprotect is the matching step for reading them back. The two
' CheckedChanged handlers keep each line-item group's visibility in step with its check box.
Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form
	Public Sub Registry_Save()
		' Each SaveSetting call writes at once and on its own. If one throws partway through the
		' list, the keys before it already hold their new values and the keys after it keep
		' whatever they held before.
		SaveSetting("Dorvelio SDK", "vbDriver", "CurrencyCode", currencyCode)
		SaveSetting("Dorvelio SDK", "vbDriver", "CurrencyExponent", currencyExp)
		SaveSetting("Dorvelio SDK", "vbDriver", "TerminalID", TerminalID)
		' CStr turns the Boolean flags into "True" or "False", so reading them back needs CBool or
		' an equal text parse, not a numeric test.
		SaveSetting("Dorvelio SDK", "vbDriver", "useCurrencyCode", CStr(useCurrencyCode))
		SaveSetting("Dorvelio SDK", "vbDriver", "useTransactionType", CStr(useTransactionType))
		SaveSetting("Dorvelio SDK", "vbDriver", "useRetry", CStr(useRetry))
        SaveSetting("Dorvelio SDK", "vbDriver", "TransactionType", TransactionType)
        SaveSetting("Dorvelio SDK", "vbDriver", "TraceNumber", TraceNumber)
		SaveSetting("Dorvelio SDK", "vbDriver", "Amount", Amount)
		' The stored value is the Base64 text of the encrypted bytes, so it is longer than the
		' input and can be read only through Unprotect by the same Windows user.
		SaveSetting("Dorvelio SDK", "vbDriver", "CardSecVal", Protect(cardSecVal))
		SaveSetting("Dorvelio SDK", "vbDriver", "CardSecValInd", cardSecValInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSAddress1", AVSAddress1)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSAddress2", AVSAddress2)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSCity", AVSCity)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSState", AVSState)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSName", AVSName)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSZip", AVSZip)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSPhoneNum", AVSPhoneNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSCountryCode", AVSCountryCode)
		SaveSetting("Dorvelio SDK", "vbDriver", "BIN", BIN)
		' Protected the same way as the card security value above.
		SaveSetting("Dorvelio SDK", "vbDriver", "CreditCardNumber", Protect(CreditCardNumber))
		SaveSetting("Dorvelio SDK", "vbDriver", "EUDDBankSortCode", EUDDBankSortCode)
		SaveSetting("Dorvelio SDK", "vbDriver", "ExpDate", ExpDate)
		SaveSetting("Dorvelio SDK", "vbDriver", "MerchantID", MerchantID)
		SaveSetting("Dorvelio SDK", "vbDriver", "OrderID", OrderID)
		SaveSetting("Dorvelio SDK", "vbDriver", "ShippingRef", ShippingRef)
		SaveSetting("Dorvelio SDK", "vbDriver", "TxRefNum", TxRefNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "CheckDDA", CheckDDA)
		SaveSetting("Dorvelio SDK", "vbDriver", "BCRtNum", BCRtNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCDestName", PCDestName)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCDestAddress1", PCDestAddress1)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCDestAddress2", PCDestAddress2)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCDestCity", PCDestCity)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCDestState", PCDestState)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCDestZip", PCDestZip)
		SaveSetting("Dorvelio SDK", "vbDriver", "PCOrderNum", PCOrderNum)
        SaveSetting("Dorvelio SDK", "vbDriver", "TaxInd", TaxInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "Tax", Tax)
		SaveSetting("Dorvelio SDK", "vbDriver", "StartDate", StartDate)
		SaveSetting("Dorvelio SDK", "vbDriver", "IssueNum", IssueNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "MailOrderNum", MailOrderNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "XID", XID)
		SaveSetting("Dorvelio SDK", "vbDriver", "CAVV", CAVV)
		SaveSetting("Dorvelio SDK", "vbDriver", "MCAAV", MCAAV)
        SaveSetting("Dorvelio SDK", "vbDriver", "SendPC2ForCapture", CStr(SendPC2ForCapture))
        SaveSetting("Dorvelio SDK", "vbDriver", "AutoIncrementOrderID", CStr(AutoIncrementOrderID))
        SaveSetting("Dorvelio SDK", "vbDriver", "Email", Email)
        SaveSetting("Dorvelio SDK", "vbDriver", "Phone", Phone)

		' Key case varies ("industryType" against the field IndustryType). A loader must read each
		' key with the same capitals: Mono's settings store, unlike the Windows registry, tells
		' "IndustryType" from "industryType".
		SaveSetting("Dorvelio SDK", "vbDriver", "industryType", IndustryType)
		SaveSetting("Dorvelio SDK", "vbDriver", "messageType", MessageType)
		SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn1", AMEXTranAdvAddn1)
		SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn2", AMEXTranAdvAddn2)
		SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn3", AMEXTranAdvAddn3)
		SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn4", AMEXTranAdvAddn4)
		SaveSetting("Dorvelio SDK", "vbDriver", "customerRefNum", customerRefNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "customerProfileOrderInd", customerProfileOrderInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "customerProfileOverrideInd", customerProfileOverrideInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "profileCRUDAction", profileCRUDAction)
		SaveSetting("Dorvelio SDK", "vbDriver", "customerAccountType", customerAccountType)
		SaveSetting("Dorvelio SDK", "vbDriver", "flexAction", flexAction)
		SaveSetting("Dorvelio SDK", "vbDriver", "autoAuthInd", autoAuthInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "partialRelationInd", partialRelationInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "batchFlexAction", batchFlexAction)
		SaveSetting("Dorvelio SDK", "vbDriver", "startAccountNumber", startAccountNumber)
		SaveSetting("Dorvelio SDK", "vbDriver", "activationCount", activationCount)
		SaveSetting("Dorvelio SDK", "vbDriver", "sequenceNumber", sequenceNumber)
        ' Like industryType, this key and bankPmtDelv below begin in lower case while their fields
        ' begin in upper case. The stored key name is the one a reader must match.
        SaveSetting("Dorvelio SDK", "vbDriver", "accountType", AccountType)
		SaveSetting("Dorvelio SDK", "vbDriver", "bankPmtDelv", BankPmtDelv)
		SaveSetting("Dorvelio SDK", "vbDriver", "CardBrand", CardBrand)
		SaveSetting("Dorvelio SDK", "vbDriver", "BillerReferenceNumber", BillerReferenceNumber)
		SaveSetting("Dorvelio SDK", "vbDriver", "FreightAmount", FreightAmount)
		SaveSetting("Dorvelio SDK", "vbDriver", "DutyAmount", DutyAmount)
		SaveSetting("Dorvelio SDK", "vbDriver", "DestCountryCd", DestCountryCd)
		SaveSetting("Dorvelio SDK", "vbDriver", "ShipFromZip", ShipFromZip)
		SaveSetting("Dorvelio SDK", "vbDriver", "DiscAmount", DiscAmount)
		SaveSetting("Dorvelio SDK", "vbDriver", "VATTaxAmount", VATTaxAmount)
		SaveSetting("Dorvelio SDK", "vbDriver", "VATTaxRate", VATTaxRate)
		SaveSetting("Dorvelio SDK", "vbDriver", "AltTaxInd", AltTaxInd)
		SaveSetting("Dorvelio SDK", "vbDriver", "AltTaxAmount", AltTaxAmount)
        SaveSetting("Dorvelio SDK", "vbDriver", "PriorAuthID", PriorAuthID)

		' First line-item set: each of these fourteen keys ends in 1, and the next block repeats
		' the same fourteen names ending in 2.
		SaveSetting("Dorvelio SDK", "vbDriver", "ProductCode1", ProductCode1)
		SaveSetting("Dorvelio SDK", "vbDriver", "Quantity1", Quantity1)
		SaveSetting("Dorvelio SDK", "vbDriver", "UOM1", UOM1)
		SaveSetting("Dorvelio SDK", "vbDriver", "TaxAmount1", TaxAmount1)
		SaveSetting("Dorvelio SDK", "vbDriver", "TaxRate1", TaxRate1)
		SaveSetting("Dorvelio SDK", "vbDriver", "LineItemTot1", LineItemTot1)
		SaveSetting("Dorvelio SDK", "vbDriver", "DiscAmount1", DiscAmount1)
		SaveSetting("Dorvelio SDK", "vbDriver", "CommCode1", CommCode1)
		SaveSetting("Dorvelio SDK", "vbDriver", "GrossNet1", GrossNet1)
		SaveSetting("Dorvelio SDK", "vbDriver", "UnitCost1", UnitCost1)
		SaveSetting("Dorvelio SDK", "vbDriver", "TaxType1", TaxType1)
		SaveSetting("Dorvelio SDK", "vbDriver", "DiscInd1", DiscInd1)
		SaveSetting("Dorvelio SDK", "vbDriver", "DebitCreditInd1", DebitCreditInd1)
		SaveSetting("Dorvelio SDK", "vbDriver", "PC3Desc1", PC3Desc1)

		SaveSetting("Dorvelio SDK", "vbDriver", "ProductCode2", ProductCode2)
		SaveSetting("Dorvelio SDK", "vbDriver", "Quantity2", Quantity2)
		SaveSetting("Dorvelio SDK", "vbDriver", "UOM2", UOM2)
		SaveSetting("Dorvelio SDK", "vbDriver", "TaxAmount2", TaxAmount2)
		SaveSetting("Dorvelio SDK", "vbDriver", "TaxRate2", TaxRate2)
		SaveSetting("Dorvelio SDK", "vbDriver", "LineItemTot2", LineItemTot2)
		SaveSetting("Dorvelio SDK", "vbDriver", "DiscAmount2", DiscAmount2)
		SaveSetting("Dorvelio SDK", "vbDriver", "CommCode2", CommCode2)
		SaveSetting("Dorvelio SDK", "vbDriver", "GrossNet2", GrossNet2)
		SaveSetting("Dorvelio SDK", "vbDriver", "UnitCost2", UnitCost2)
		SaveSetting("Dorvelio SDK", "vbDriver", "TaxType2", TaxType2)
		SaveSetting("Dorvelio SDK", "vbDriver", "DiscInd2", DiscInd2)
		SaveSetting("Dorvelio SDK", "vbDriver", "DebitCreditInd2", DebitCreditInd2)
		SaveSetting("Dorvelio SDK", "vbDriver", "PC3Desc2", PC3Desc2)

		' These keys keep a lower-case letter after "AVSDest", as in "AVSDestzip", unlike "AVSZip"
		' above, so the two address groups don't share one naming pattern.
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestzip", AVSDestzip)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestaddress1", AVSDestaddress1)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestcity", AVSDestcity)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDeststate", AVSDeststate)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestphoneNum", AVSDestphoneNum)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestname", AVSDestname)
		SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestcountryCode", AVSDestcountryCode)

		SaveSetting("Dorvelio SDK", "vbDriver", "BMLShippingCost", BMLShippingCost)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLTNCVersion", BMLTNCVersion)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerRegistrationDate", BMLCustomerRegistrationDate)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerTypeFlag", BMLCustomerTypeFlag)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLItemCategory", BMLItemCategory)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerBirthDate", BMLCustomerBirthDate)
		' Protected like the card number, so the stored text is Base64 of the encrypted bytes.
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSSN", Protect(BMLCustomerSSN))
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerAnnualIncome", BMLCustomerAnnualIncome)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerResidenceStatus", BMLCustomerResidenceStatus)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerCheckingAccount", BMLCustomerCheckingAccount)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSavingsAccount", BMLCustomerSavingsAccount)
		SaveSetting("Dorvelio SDK", "vbDriver", "BMLProductDeliveryType", BMLProductDeliveryType)
	End Sub
	''' <summary>
	''' The card number, card security value and SSN are saved through this: encrypted for the
	''' current user (DPAPI), so the settings store never holds them as plain text.
	''' </summary>
	Friend Shared Function Protect(ByVal value As String) As String
		' The string is turned into UTF-8 bytes and encrypted with no extra entropy. The result is
		' then Base64-encoded, because SaveSetting stores text only. Unprotect relies on each of
		' these steps, in reverse order.
		Return Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(value), Nothing, DataProtectionScope.CurrentUser))
	End Function
	''' <summary>
	''' Reads back a value saved by Protect. A default, or a value saved as plain text before, is
	''' returned as it is.
	''' </summary>
	Friend Shared Function Unprotect(ByVal stored As String) As String
		Try
			' Reverses Protect step by step: Base64 to bytes, decrypt for the same user, then
			' UTF-8 back to text. The scope is CurrentUser, so a value saved under another Windows
			' account fails to decrypt here and falls to the second catch.
			Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(stored), Nothing, DataProtectionScope.CurrentUser))
		Catch ex As FormatException
			' Text that isn't valid Base64 ends here and is returned unchanged. Examples are a
			' value with spaces or one whose length isn't a multiple of four.
			Return stored
		Catch ex As CryptographicException
			' Text that is valid Base64 but was never protected also lands here.
			' "1234567812345678" is sixteen Base64 characters and decodes to twelve bytes, which
			' fail to decrypt, so the string is returned as stored.
			Return stored
		End Try
	End Function
	Public Function Registry_Load() As Boolean
	End Function
	Private Sub Text1_Change()
	End Sub
	Private Sub pageMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
	End Sub
	Private Sub LineItem1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineItem1.CheckedChanged
		' Shows grpLineItems1 only while LineItem1 is checked and hides it whenever the box is
		' cleared.
		If LineItem1.Checked = True Then
			grpLineItems1.Visible = True
		Else
			grpLineItems1.Visible = False
		End If
	End Sub
	Private Sub LineItem2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineItem2.CheckedChanged
		' Applies the same rule to the second set: grpLineItems2 follows LineItem2.
		If LineItem2.Checked = True Then
			grpLineItems2.Visible = True
		Else
			grpLineItems2.Visible = False
		End If
	End Sub
	Private Sub txtProductCode1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProductCode1.TextChanged
	End Sub
	Private Sub txtQuantity1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQuantity1.TextChanged
	End Sub
	Private Sub txtUOM1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUOM1.TextChanged
	End Sub
End Class
