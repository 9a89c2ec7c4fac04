Option Strict Off
Option Explicit On 

Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form
	
	
	'Purchasing Card (Level 2) Frames
	'Purchasing Card (Level 3) Frames
    'Line Item 1
    'Line Item 2
    'AVS Destination
    'BML values


		Public Sub Registry_Save()

			' Each call writes one string under the application name "Dorvelio SDK" and section
			' "vbDriver", keyed by the third argument, and overwrites any earlier value for that
			' key. The values come from the form's fields, not from the controls, so
			' ApplyButton_Click must copy the controls into the fields first; calling this alone
			' saves whatever the fields already hold. An empty field still writes its key, with an
			' empty string.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "CurrencyCode", currencyCode)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "CurrencyExponent", currencyExp)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "TerminalID", TerminalID)

			' CStr turns each Boolean into the text "True" or "False", so a reader must convert
			' the stored string back, e.g. CBool("True") gives True.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "useCurrencyCode", CStr(useCurrencyCode))
			Call SaveSetting("Dorvelio SDK", "vbDriver", "useTransactionType", CStr(useTransactionType))
			Call SaveSetting("Dorvelio SDK", "vbDriver", "useRetry", CStr(useRetry))

			' TransactionType and TraceNumber are saved whether or not useTransactionType is set.
			' The flag is stored under its own key, so a cleared flag and its text both persist.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "TransactionType", TransactionType)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "TraceNumber", TraceNumber)

			' Amount is stored exactly as typed, e.g. "10.00" stays "10.00", with no numeric check
			' or formatting on the way.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "Amount", Amount)
			' The stored value is whatever Protect returns for cardSecVal, not the typed text, so
			' anything that reads this key back gets Protect's output and must treat it that way.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "CardSecVal", Project1.frmSettings.Protect(cardSecVal))
			Call SaveSetting("Dorvelio SDK", "vbDriver", "CardSecValInd", cardSecValInd)
			' The billing AVS fields are saved in this order, but each key is independent, so the
			' order has no effect on what is read back.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSAddress1", AVSAddress1)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSAddress2", AVSAddress2)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSCity", AVSCity)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSState", AVSState)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSName", AVSName)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSZip", AVSZip)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSPhoneNum", AVSPhoneNum)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSCountryCode", AVSCountryCode)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "BIN", BIN)
			' As with the security value, the card number key holds Protect's result rather than
			' the entered number.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "CreditCardNumber", Project1.frmSettings.Protect(CreditCardNumber))
			Call SaveSetting("Dorvelio SDK", "vbDriver", "ExpDate", ExpDate)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "MerchantID", MerchantID)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "OrderID", OrderID)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "ShippingRef", ShippingRef)
			' TxRefNum is the text from txtTxRefNum as last applied. CopyTxRefNum_Click only fills
			' the box, and TxRefNumHold has no key here, so a copied reference is stored only
			' after Apply or OK.
			Call SaveSetting("Dorvelio SDK", "vbDriver", "TxRefNum", TxRefNum)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "CheckDDA", CheckDDA)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BCRtNum", BCRtNum)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCDestName", PCDestName)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCDestAddress1", PCDestAddress1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCDestAddress2", PCDestAddress2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCDestCity", PCDestCity)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCDestState", PCDestState)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCDestZip", PCDestZip)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PCOrderNum", PCOrderNum)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxInd", TaxInd)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "Tax", Tax)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "StartDate", StartDate)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "IssueNum", IssueNum)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "MailOrderNum", MailOrderNum)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "XID", XID)
			Call SaveSetting("Dorvelio SDK", "vbDriver", "CAVV", CAVV)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "MCAAV", MCAAV)
            ' SendPC2ForCapture is a Boolean like the three flags above and is stored as "True" or
            ' "False" text.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "SendPC2ForCapture", CStr(SendPC2ForCapture))
            Call SaveSetting("Dorvelio SDK", "vbDriver", "Email", Email)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "Phone", Phone)
    		' From here on several keys begin with a lowercase letter while their fields do not,
    		' e.g. "industryType" for IndustryType; the key string is the name a reader must use.
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "industryType", IndustryType)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "messageType", MessageType)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn1", AMEXTranAdvAddn1)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn2", AMEXTranAdvAddn2)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn3", AMEXTranAdvAddn3)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn4", AMEXTranAdvAddn4)
    		' These profile values hold combo text, so a value typed into a combo box is saved
    		' even if it matches no list entry filled in Load.
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "customerRefNum", customerRefNum)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "customerProfileOrderInd", customerProfileOrderInd)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "customerProfileOverrideInd", customerProfileOverrideInd)
    		' profileCRUDAction is normally one of the four letters added in Load, e.g. "U", but
    		' any typed text is stored as it stands.
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "profileCRUDAction", profileCRUDAction)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "customerAccountType", customerAccountType)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "EUDDBankSortCode", EUDDBankSortCode)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "flexAction", flexAction)
    		' The blank first entry of the auto-auth and partial-redemption lists is still
    		' written, as a key with an empty string.
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "autoAuthInd", autoAuthInd)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "partialRelationInd", partialRelationInd)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "batchFlexAction", batchFlexAction)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "startAccountNumber", startAccountNumber)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "activationCount", activationCount)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "sequenceNumber", sequenceNumber)

    		' AccountType and BankPmtDelv come from combo text and are stored under the lowercase
    		' keys "accountType" and "bankPmtDelv".
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "accountType", AccountType)
    		Call SaveSetting("Dorvelio SDK", "vbDriver", "bankPmtDelv", BankPmtDelv)
            ' CardBrand is saved as the selected item's text. When that text later matches no
            ' item, Load leaves index 0 selected and the next Apply stores the first brand
            ' instead.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "CardBrand", CardBrand)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BillerReferenceNumber", BillerReferenceNumber)

            ' The order-level purchasing-card fields saved next are the ones ApplyPC3Changes
            ' fills, so each key here must keep its field in both ApplyPC3Changes and
            ' UpdatePC3Changes.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "FreightAmount", FreightAmount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DutyAmount", DutyAmount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DestCountryCd", DestCountryCd)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "ShipFromZip", ShipFromZip)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DiscAmount", DiscAmount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "VATTaxAmount", VATTaxAmount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "VATTaxRate", VATTaxRate)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AltTaxInd", AltTaxInd)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AltTaxAmount", AltTaxAmount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PriorAuthID", PriorAuthID)

    		'Line Item 1
            Call SaveSetting("Dorvelio SDK", "vbDriver", "ProductCode1", ProductCode1)
            ' Line-item keys carry the suffix 1 or 2 of their controls. They are saved whether or
            ' not the LineItem1 box is checked, since hiding the group leaves its text in place.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "Quantity1", Quantity1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "UOM1", UOM1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxAmount1", TaxAmount1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxRate1", TaxRate1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "LineItemTot1", LineItemTot1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DiscAmount1", DiscAmount1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "CommCode1", CommCode1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "GrossNet1", GrossNet1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "UnitCost1", UnitCost1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxType1", TaxType1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DiscInd1", DiscInd1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DebitCreditInd1", DebitCreditInd1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PC3Desc1", PC3Desc1)

    		'Line Item 2
            Call SaveSetting("Dorvelio SDK", "vbDriver", "ProductCode2", ProductCode2)
            ' The second line item mirrors the first key for key, with suffix 2, and is saved
            ' regardless of LineItem2.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "Quantity2", Quantity2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "UOM2", UOM2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxAmount2", TaxAmount2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxRate2", TaxRate2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "LineItemTot2", LineItemTot2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DiscAmount2", DiscAmount2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "CommCode2", CommCode2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "GrossNet2", GrossNet2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "UnitCost2", UnitCost2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "TaxType2", TaxType2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DiscInd2", DiscInd2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "DebitCreditInd2", DebitCreditInd2)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "PC3Desc2", PC3Desc2)

    		'AVS Destination
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestzip", AVSDestzip)
            ' Destination AVS keys use the fields' mixed case, e.g. "AVSDestzip", which differs
            ' from the billing AVS keys such as "AVSZip".
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestaddress1", AVSDestaddress1)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestcity", AVSDestcity)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDeststate", AVSDeststate)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestphoneNum", AVSDestphoneNum)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestname", AVSDestname)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "AVSDestcountryCode", AVSDestcountryCode)

    		'BML values
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLShippingCost", BMLShippingCost)
            ' The BML values are saved as plain text except the SSN below.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLTNCVersion", BMLTNCVersion)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerRegistrationDate", BMLCustomerRegistrationDate)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerTypeFlag", BMLCustomerTypeFlag)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLItemCategory", BMLItemCategory)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerBirthDate", BMLCustomerBirthDate)
            ' The SSN key, like the card number, holds the value Protect returns rather than the
            ' entered text.
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSSN", Project1.frmSettings.Protect(BMLCustomerSSN))
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerAnnualIncome", BMLCustomerAnnualIncome)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerResidenceStatus", BMLCustomerResidenceStatus)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerCheckingAccount", BMLCustomerCheckingAccount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSavingsAccount", BMLCustomerSavingsAccount)
            Call SaveSetting("Dorvelio SDK", "vbDriver", "BMLProductDeliveryType", BMLProductDeliveryType)
		End Sub
		
		
		Public Function Registry_Load() As Boolean
			
		End Function
		
		
		 
		Private Sub Text1_Change()
			
		End Sub
		
		
		Private Sub pageMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pageMain.Click
			

		End Sub
		
		
		''' <summary>
		''' Checking LineItem1 shows grpLineItems1 and clearing it hides the group. Only visibility
		''' changes: the controls keep their text, and Apply copies and saves it either way.
		''' </summary>
		Private Sub LineItem1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineItem1.CheckedChanged
			
			' Checked maps directly to Visible, e.g. a checked box gives a visible group.
			If LineItem1.Checked Then
				grpLineItems1.Visible = True
				
			Else
				grpLineItems1.Visible = False
			End If
			
		End Sub
		
		
		''' <summary>
		''' Mirrors the first line-item handler for the second group, so a change to one toggle
		''' belongs in both.
		''' </summary>
		Private Sub LineItem2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineItem2.CheckedChanged
			
			' A cleared LineItem2 hides grpLineItems2 but leaves its values in the fields and the
			' saved settings.
			If LineItem2.Checked Then
				grpLineItems2.Visible = True
				
			Else
				grpLineItems2.Visible = False
			End If
			
		End Sub
		
		
		Private Sub txtProductCode1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProductCode1.TextChanged
			
		End Sub
		
		
		Private Sub txtQuantity1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantity1.TextChanged
			
		End Sub
		
		
		Private Sub txtUOM1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUOM1.TextChanged
			
		End Sub
End Class
