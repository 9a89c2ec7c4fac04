' Restores a large set of saved test values when the main form loads, and writes them back when it
' closes; a button opens a modal load-test window. Load first fills the transaction combo box and
' selects its first entry. It then copies each value from the per-user VB settings store into a
' property of frmSettings.DefInstance, passing three of them through frmSettings.Unprotect. That
' single default instance is the state that load and close share: whatever it holds when this form
' closes is saved by its Registry_Save before End stops the program.
Partial Friend Class Driver
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on the form's first load, before the user can act on it. The combo items get indexes in
	''' the order they are added: 0 for Credit Card Authorization up to 32 for FlexCache Void, 33
	''' entries in all. Inserting an entry ahead of another shifts every later index by one.
	''' </summary>
	Private Sub Driver_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Setup transaction suggestions
        comboTest.Items.Add("Credit Card Authorization")
        comboTest.Items.Add("Credit Card Capture")
        comboTest.Items.Add("Void")
        comboTest.Items.Add("PartialVoid")
        comboTest.Items.Add("Credit Card Recurring Auth-Capture")
        comboTest.Items.Add("eCommerce Refund")
        comboTest.Items.Add("Credit Card Recurring Refund")
        comboTest.Items.Add("Credit Card Forced Authorization")
        comboTest.Items.Add("ECP Authorization")
        comboTest.Items.Add("ECP Capture")
        comboTest.Items.Add("ECP Forced Authorization")
        comboTest.Items.Add("ECP Refund")
        comboTest.Items.Add("SwitchSolo Authorization")
        comboTest.Items.Add("SwitchSolo Capture")
        comboTest.Items.Add("SwitchSolo Refund")
        comboTest.Items.Add("Purchase Card 2 Auth")
        comboTest.Items.Add("Purchase Card 2 Recurring Auth-Capture")
        comboTest.Items.Add("eFalcon Auth-Capture")
        comboTest.Items.Add("Batch Settlement")
        comboTest.Items.Add("Profile CRUD")
        comboTest.Items.Add("Moto")
        comboTest.Items.Add("Moto Refund")
        comboTest.Items.Add("MC Secure Code")
        comboTest.Items.Add("Purchase Card 3 Auth")
        comboTest.Items.Add("Prior Authorization")
        comboTest.Items.Add("Verified By Visa")
        comboTest.Items.Add("BML Authorization")
        comboTest.Items.Add("PINless Debit Authorization")
        comboTest.Items.Add("EUDD")
        comboTest.Items.Add("FlexCache StandAlone Request")
        comboTest.Items.Add("FlexCache Batch Request")
        comboTest.Items.Add("FlexCache Mark For Capture")
        ' The default selection is set only after all Add calls, because setting SelectedIndex to
        ' 0 on an empty list throws ArgumentOutOfRangeException.
        comboTest.Items.Add("FlexCache Void")
        'Set the first transaction to be default value
        comboTest.SelectedIndex = 0

        ' Each saved test value is read from the per-user VB settings store (HKEY_CURRENT_USER,
        ' under "VB and VBA Program Settings\Dorvelio SDK\vbDriver"). When a key is absent, for
        ' example on first run, the default given here is returned. An empty-string default means
        ' the field starts blank.
        frmSettings.DefInstance.MessageType = GetSetting("Dorvelio SDK", "vbDriver", "messageType", "")
        ' Every read below follows one pattern: the application name and section are fixed, and
        ' the last argument comes back as is when the key is missing. GetSetting returns a String,
        ' so each assignment relies on VB's implicit conversion to the property's type. If a
        ' property is numeric, a stored text that does not convert raises an error during load.
        frmSettings.DefInstance.IndustryType = GetSetting("Dorvelio SDK", "vbDriver", "industryType", "")
        frmSettings.DefInstance.TraceNumber = GetSetting("Dorvelio SDK", "vbDriver", "TraceNumber", "")
        ' GetSetting's default parameter is a String, so False is passed as "False". On a first
        ' run useRetry receives that text, and the assignment converts it to the property's own
        ' type.
        frmSettings.DefInstance.useRetry = GetSetting("Dorvelio SDK", "vbDriver", "useRetry", False)
        ' Unlike the blank fields above, currency code and exponent have non-blank defaults, so a
        ' first run starts with "840" and "2" filled in.
        frmSettings.DefInstance.currencyCode = GetSetting("Dorvelio SDK", "vbDriver", "CurrencyCode", "840")
        frmSettings.DefInstance.currencyExp = GetSetting("Dorvelio SDK", "vbDriver", "CurrencyExponent", "2")
        ' TerminalID defaults to the same text as the currency code. The two keys are stored and
        ' read separately, so changing one leaves the other as it was.
        frmSettings.DefInstance.TerminalID = GetSetting("Dorvelio SDK", "vbDriver", "TerminalID", "840")
        frmSettings.DefInstance.useCurrencyCode = GetSetting("Dorvelio SDK", "vbDriver", "useCurrencyCode", False)
        frmSettings.DefInstance.useTransactionType = GetSetting("Dorvelio SDK", "vbDriver", "useTransactionType", False)
        frmSettings.DefInstance.TransactionType = GetSetting("Dorvelio SDK", "vbDriver", "TransactionType", "AC")
        ' Amount is read as the text "6030" by default; no scaling by the currency exponent
        ' happens here.
        frmSettings.DefInstance.Amount = GetSetting("Dorvelio SDK", "vbDriver", "Amount", "6030")
        frmSettings.DefInstance.AVSAddress1 = GetSetting("Dorvelio SDK", "vbDriver", "AVSAddress1", "Pine ST")
        frmSettings.DefInstance.AVSAddress2 = GetSetting("Dorvelio SDK", "vbDriver", "AVSAddress2", "")
        frmSettings.DefInstance.AVSCity = GetSetting("Dorvelio SDK", "vbDriver", "AVSCity", "Tampa")
        frmSettings.DefInstance.AVSState = GetSetting("Dorvelio SDK", "vbDriver", "AVSState", "FL")
        frmSettings.DefInstance.AVSName = GetSetting("Dorvelio SDK", "vbDriver", "AVSName", "Joe cool")
        frmSettings.DefInstance.AVSZip = GetSetting("Dorvelio SDK", "vbDriver", "AVSZip", "33615")
        frmSettings.DefInstance.AVSPhoneNum = GetSetting("Dorvelio SDK", "vbDriver", "AVSPhoneNum", "5555551212")
        frmSettings.DefInstance.AVSCountryCode = GetSetting("Dorvelio SDK", "vbDriver", "AVSCountryCode", "US")
        frmSettings.DefInstance.BIN = GetSetting("Dorvelio SDK", "vbDriver", "BIN", "000002")
        ' The card number goes through the shared frmSettings.Unprotect before it reaches the
        ' property. When the key is missing, the plain default literal is passed to Unprotect as
        ' well, so what a first run shows depends on how Unprotect treats that input.
        frmSettings.DefInstance.CreditCardNumber = frmSettings.Unprotect(GetSetting("Dorvelio SDK", "vbDriver", "CreditCardNumber", "4012888888881"))
        frmSettings.DefInstance.EUDDBankSortCode = GetSetting("Dorvelio SDK", "vbDriver", "EUDDBankSortCode", "")
        frmSettings.DefInstance.ExpDate = GetSetting("Dorvelio SDK", "vbDriver", "ExpDate", "1206")
        frmSettings.DefInstance.MerchantID = GetSetting("Dorvelio SDK", "vbDriver", "MerchantID", "YOUR_MERCHANT_ID")
        ' The integer default 10000 becomes "10000" for GetSetting's String parameter; a stored
        ' order ID, if present, replaces it.
        frmSettings.DefInstance.OrderID = GetSetting("Dorvelio SDK", "vbDriver", "OrderID", 10000)
        frmSettings.DefInstance.ShippingRef = GetSetting("Dorvelio SDK", "vbDriver", "ShippingRef", "FEDEX WB12345678 Pri 1")
        frmSettings.DefInstance.TxRefNum = GetSetting("Dorvelio SDK", "vbDriver", "TxRefNum", "")
        ' Like the card number, the card security value is passed through Unprotect whether or not
        ' a value was saved.
        frmSettings.DefInstance.cardSecVal = frmSettings.Unprotect(GetSetting("Dorvelio SDK", "vbDriver", "CardSecVal", ""))
        frmSettings.DefInstance.cardSecValInd = GetSetting("Dorvelio SDK", "vbDriver", "CardSecValInd", "")
        frmSettings.DefInstance.BillerReferenceNumber = GetSetting("Dorvelio SDK", "vbDriver", "BillerReferenceNumber", "")
        frmSettings.DefInstance.CheckDDA = GetSetting("Dorvelio SDK", "vbDriver", "CheckDDA", "896523658745")
        frmSettings.DefInstance.BCRtNum = GetSetting("Dorvelio SDK", "vbDriver", "BCRtNum", "031200730")
        ' All six purchase-card destination fields share the default "33615", the same text as the
        ' AVSZip default. A first run therefore fills name, address, city and state with that
        ' value too.
        frmSettings.DefInstance.PCDestName = GetSetting("Dorvelio SDK", "vbDriver", "PCDestName", "33615")
        frmSettings.DefInstance.PCDestAddress1 = GetSetting("Dorvelio SDK", "vbDriver", "PCDestAddress1", "33615")
        frmSettings.DefInstance.PCDestAddress2 = GetSetting("Dorvelio SDK", "vbDriver", "PCDestAddress2", "33615")
        frmSettings.DefInstance.PCDestCity = GetSetting("Dorvelio SDK", "vbDriver", "PCDestCity", "33615")
        frmSettings.DefInstance.PCDestState = GetSetting("Dorvelio SDK", "vbDriver", "PCDestState", "33615")
        frmSettings.DefInstance.PCDestZip = GetSetting("Dorvelio SDK", "vbDriver", "PCDestZip", "33615")
        frmSettings.DefInstance.PCOrderNum = GetSetting("Dorvelio SDK", "vbDriver", "PCOrderNum", "PO123456")
        ' TaxInd, Tax, IssueNum and MailOrderNum pass numeric defaults (1, 2030, 1, 2). VB turns
        ' them into strings for GetSetting, and the assignment converts the result back to each
        ' property's type.
        frmSettings.DefInstance.TaxInd = GetSetting("Dorvelio SDK", "vbDriver", "TaxInd", 1)
        frmSettings.DefInstance.Tax = GetSetting("Dorvelio SDK", "vbDriver", "Tax", 2030)
        ' This uses the same False-as-text default as useRetry.
        frmSettings.DefInstance.SendPC2ForCapture = GetSetting("Dorvelio SDK", "vbDriver", "SendPC2ForCapture", False)
        frmSettings.DefInstance.StartDate = GetSetting("Dorvelio SDK", "vbDriver", "StartDate", "")
        frmSettings.DefInstance.IssueNum = GetSetting("Dorvelio SDK", "vbDriver", "IssueNum", 1)
        frmSettings.DefInstance.AMEXTranAdvAddn1 = GetSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn1", "")
        frmSettings.DefInstance.AMEXTranAdvAddn2 = GetSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn2", "")
        frmSettings.DefInstance.AMEXTranAdvAddn3 = GetSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn3", "")
        frmSettings.DefInstance.AMEXTranAdvAddn4 = GetSetting("Dorvelio SDK", "vbDriver", "AMEXTranAdvAddn4", "")
        frmSettings.DefInstance.MailOrderNum = GetSetting("Dorvelio SDK", "vbDriver", "MailOrderNum", 2)
        frmSettings.DefInstance.XID = GetSetting("Dorvelio SDK", "vbDriver", "XID", "")
        frmSettings.DefInstance.CAVV = GetSetting("Dorvelio SDK", "vbDriver", "CAVV", "")
        frmSettings.DefInstance.MCAAV = GetSetting("Dorvelio SDK", "vbDriver", "MCAAV", "")
        ' AutoIncrementOrderID is only restored here, alongside OrderID. Nothing in this method
        ' changes OrderID.
        frmSettings.DefInstance.AutoIncrementOrderID = GetSetting("Dorvelio SDK", "vbDriver", "AutoIncrementOrderID", False)
        frmSettings.DefInstance.profileCRUDAction = GetSetting("Dorvelio SDK", "vbDriver", "profileCRUDAction", "")
        frmSettings.DefInstance.customerProfileOrderInd = GetSetting("Dorvelio SDK", "vbDriver", "customerProfileOrderInd", "")
        frmSettings.DefInstance.customerProfileOverrideInd = GetSetting("Dorvelio SDK", "vbDriver", "customerProfileOverrideInd", "")
        ' The stored value is found by the key string, not the property name, and with its
        ' capitals: Mono's settings store tells "CustomerRefNum" from "customerRefNum". Each key
        ' here must be written as Registry_Save writes it. Renaming a key string here makes this
        ' read return its default from then on.
        frmSettings.DefInstance.customerRefNum = GetSetting("Dorvelio SDK", "vbDriver", "customerRefNum", "")
        frmSettings.DefInstance.Email = GetSetting("Dorvelio SDK", "vbDriver", "Email", "")
        frmSettings.DefInstance.Phone = GetSetting("Dorvelio SDK", "vbDriver", "Phone", "")
        frmSettings.DefInstance.customerAccountType = GetSetting("Dorvelio SDK", "vbDriver", "customerAccountType", "")
        frmSettings.DefInstance.CardBrand = GetSetting("Dorvelio SDK", "vbDriver", "CardBrand", "EC")
        frmSettings.DefInstance.flexAction = GetSetting("Dorvelio SDK", "vbDriver", "flexAction", "")
        frmSettings.DefInstance.autoAuthInd = GetSetting("Dorvelio SDK", "vbDriver", "autoAuthInd", "")
        frmSettings.DefInstance.partialRelationInd = GetSetting("Dorvelio SDK", "vbDriver", "partialRelationInd", "")
        frmSettings.DefInstance.batchFlexAction = GetSetting("Dorvelio SDK", "vbDriver", "batchFlexAction", "")
        frmSettings.DefInstance.startAccountNumber = GetSetting("Dorvelio SDK", "vbDriver", "startAccountNumber", "")
        frmSettings.DefInstance.activationCount = GetSetting("Dorvelio SDK", "vbDriver", "activationCount", "")
        frmSettings.DefInstance.sequenceNumber = GetSetting("Dorvelio SDK", "vbDriver", "sequenceNumber", "")
        frmSettings.DefInstance.AccountType = GetSetting("Dorvelio SDK", "vbDriver", "accountType", "X")
        frmSettings.DefInstance.BankPmtDelv = GetSetting("Dorvelio SDK", "vbDriver", "bankPmtDelv", "B")
        frmSettings.DefInstance.FreightAmount = GetSetting("Dorvelio SDK", "vbDriver", "FreightAmount", "")
        frmSettings.DefInstance.DutyAmount = GetSetting("Dorvelio SDK", "vbDriver", "DutyAmount", "")
        frmSettings.DefInstance.DestCountryCd = GetSetting("Dorvelio SDK", "vbDriver", "DestCountryCd", "")
        frmSettings.DefInstance.ShipFromZip = GetSetting("Dorvelio SDK", "vbDriver", "ShipFromZip", "")
        frmSettings.DefInstance.DiscAmount = GetSetting("Dorvelio SDK", "vbDriver", "DiscAmount", "")
        frmSettings.DefInstance.VATTaxAmount = GetSetting("Dorvelio SDK", "vbDriver", "VATTaxAmount", "")
        frmSettings.DefInstance.VATTaxRate = GetSetting("Dorvelio SDK", "vbDriver", "VATTaxRate", "")
        frmSettings.DefInstance.AltTaxInd = GetSetting("Dorvelio SDK", "vbDriver", "AltTaxInd", "")
        frmSettings.DefInstance.AltTaxAmount = GetSetting("Dorvelio SDK", "vbDriver", "AltTaxAmount", "")
        frmSettings.DefInstance.PriorAuthID = GetSetting("Dorvelio SDK", "vbDriver", "PriorAuthID", "")
        ' Line-item fields come in two numbered sets, suffix 1 and suffix 2, read with keys that
        ' are identical apart from the suffix. A third set would need its own reads here.
        frmSettings.DefInstance.ProductCode1 = GetSetting("Dorvelio SDK", "vbDriver", "ProductCode1", "")
        frmSettings.DefInstance.Quantity1 = GetSetting("Dorvelio SDK", "vbDriver", "Quantity1", "")
        frmSettings.DefInstance.UOM1 = GetSetting("Dorvelio SDK", "vbDriver", "UOM1", "")
        frmSettings.DefInstance.TaxAmount1 = GetSetting("Dorvelio SDK", "vbDriver", "TaxAmount1", "")
        frmSettings.DefInstance.TaxRate1 = GetSetting("Dorvelio SDK", "vbDriver", "TaxRate1", "")
        frmSettings.DefInstance.LineItemTot1 = GetSetting("Dorvelio SDK", "vbDriver", "LineItemTot1", "")
        frmSettings.DefInstance.DiscAmount1 = GetSetting("Dorvelio SDK", "vbDriver", "DiscAmount1", "")
        frmSettings.DefInstance.CommCode1 = GetSetting("Dorvelio SDK", "vbDriver", "CommCode1", "")
        frmSettings.DefInstance.GrossNet1 = GetSetting("Dorvelio SDK", "vbDriver", "GrossNet1", "")
        frmSettings.DefInstance.UnitCost1 = GetSetting("Dorvelio SDK", "vbDriver", "UnitCost1", "")
        frmSettings.DefInstance.TaxType1 = GetSetting("Dorvelio SDK", "vbDriver", "TaxType1", "")
        frmSettings.DefInstance.DiscInd1 = GetSetting("Dorvelio SDK", "vbDriver", "DiscInd1", "")
        frmSettings.DefInstance.DebitCreditInd1 = GetSetting("Dorvelio SDK", "vbDriver", "DebitCreditInd1", "")
        frmSettings.DefInstance.PC3Desc1 = GetSetting("Dorvelio SDK", "vbDriver", "PC3Desc1", "")
        frmSettings.DefInstance.ProductCode2 = GetSetting("Dorvelio SDK", "vbDriver", "ProductCode2", "")
        frmSettings.DefInstance.Quantity2 = GetSetting("Dorvelio SDK", "vbDriver", "Quantity2", "")
        frmSettings.DefInstance.UOM2 = GetSetting("Dorvelio SDK", "vbDriver", "UOM2", "")
        frmSettings.DefInstance.TaxAmount2 = GetSetting("Dorvelio SDK", "vbDriver", "TaxAmount2", "")
        frmSettings.DefInstance.TaxRate2 = GetSetting("Dorvelio SDK", "vbDriver", "TaxRate2", "")
        frmSettings.DefInstance.LineItemTot2 = GetSetting("Dorvelio SDK", "vbDriver", "LineItemTot2", "")
        frmSettings.DefInstance.DiscAmount2 = GetSetting("Dorvelio SDK", "vbDriver", "DiscAmount2", "")
        frmSettings.DefInstance.CommCode2 = GetSetting("Dorvelio SDK", "vbDriver", "CommCode2", "")
        frmSettings.DefInstance.GrossNet2 = GetSetting("Dorvelio SDK", "vbDriver", "GrossNet2", "")
        frmSettings.DefInstance.UnitCost2 = GetSetting("Dorvelio SDK", "vbDriver", "UnitCost2", "")
        frmSettings.DefInstance.TaxType2 = GetSetting("Dorvelio SDK", "vbDriver", "TaxType2", "")
        frmSettings.DefInstance.DiscInd2 = GetSetting("Dorvelio SDK", "vbDriver", "DiscInd2", "")
        frmSettings.DefInstance.DebitCreditInd2 = GetSetting("Dorvelio SDK", "vbDriver", "DebitCreditInd2", "")
        frmSettings.DefInstance.PC3Desc2 = GetSetting("Dorvelio SDK", "vbDriver", "PC3Desc2", "")
        ' Destination AVS fields default to blank, unlike the billing AVS fields above, which
        ' start with sample values.
        frmSettings.DefInstance.AVSDestzip = GetSetting("Dorvelio SDK", "vbDriver", "AVSDestzip", "")
        frmSettings.DefInstance.AVSDestaddress1 = GetSetting("Dorvelio SDK", "vbDriver", "AVSDestaddress1", "")
        frmSettings.DefInstance.AVSDestcity = GetSetting("Dorvelio SDK", "vbDriver", "AVSDestcity", "")
        frmSettings.DefInstance.AVSDeststate = GetSetting("Dorvelio SDK", "vbDriver", "AVSDeststate", "")
        frmSettings.DefInstance.AVSDestphoneNum = GetSetting("Dorvelio SDK", "vbDriver", "AVSDestphoneNum", "")
        frmSettings.DefInstance.AVSDestname = GetSetting("Dorvelio SDK", "vbDriver", "AVSDestname", "")
        frmSettings.DefInstance.AVSDestcountryCode = GetSetting("Dorvelio SDK", "vbDriver", "AVSDestcountryCode", "")
        ' The BML fields all default to blank; of these, only the SSN goes through Unprotect.
        frmSettings.DefInstance.BMLShippingCost = GetSetting("Dorvelio SDK", "vbDriver", "BMLShippingCost", "")
        frmSettings.DefInstance.BMLTNCVersion = GetSetting("Dorvelio SDK", "vbDriver", "BMLTNCVersion", "")
        frmSettings.DefInstance.BMLCustomerRegistrationDate = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerRegistrationDate", "")
        frmSettings.DefInstance.BMLCustomerTypeFlag = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerTypeFlag", "")
        frmSettings.DefInstance.BMLItemCategory = GetSetting("Dorvelio SDK", "vbDriver", "BMLItemCategory", "")
        frmSettings.DefInstance.BMLCustomerBirthDate = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerBirthDate", "")
        ' This is the third and last value passed through Unprotect; every other key in this
        ' method is assigned exactly as stored.
        frmSettings.DefInstance.BMLCustomerSSN = frmSettings.Unprotect(GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSSN", ""))
        frmSettings.DefInstance.BMLCustomerAnnualIncome = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerAnnualIncome", "")
        frmSettings.DefInstance.BMLCustomerResidenceStatus = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerResidenceStatus", "")
        frmSettings.DefInstance.BMLCustomerCheckingAccount = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerCheckingAccount", "")
        frmSettings.DefInstance.BMLCustomerSavingsAccount = GetSetting("Dorvelio SDK", "vbDriver", "BMLCustomerSavingsAccount", "")
        ' This is the last read. Any property of frmSettings.DefInstance not loaded in this method
        ' keeps whatever value that instance already held.
        frmSettings.DefInstance.BMLProductDeliveryType = GetSetting("Dorvelio SDK", "vbDriver", "BMLProductDeliveryType", "")

    End Sub

    ''' <summary>
    ''' Runs after the form has closed. It persists the values in frmSettings.DefInstance, the same
    ''' instance that Driver_Load filled, so edits made during the session are available at the next
    ''' start. If the process ends in some other way, this handler does not run and those edits are
    ''' not saved.
    ''' </summary>
    Private Sub Driver_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed

        ' Saving has to come before End. End stops the program at once, so no statement after it
        ' runs and other open forms get no closing events.
        frmSettings.DefInstance.Registry_Save()
        End

    End Sub

    Private Sub Text1_Change()

    End Sub

    Private Sub btnLoadTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadTest.Click
        ' The load-test form gets this form as a constructor argument. It is shown modally with
        ' this form as owner, so this handler does not return until that dialog is closed; then
        ' it is disposed.
        Dim f As New LoadTest(Me)
        f.ShowDialog(Me)
        ' A form shown with ShowDialog is only hidden when the user closes it, not disposed. This
        ' call frees its window and resources; without it, each click would leave one undisposed
        ' LoadTest behind until finalization.
        f.Dispose()
    End Sub

    Private Sub Driver_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
