' Implements the settings dialog by copying values between shared settings variables and the
' form's controls, in both directions. Load fills each fixed combo list once, then pushes every
' stored value into its control. Apply reads every control back into the variables and saves them.
' OK runs Apply and then closes the dialog; Cancel closes it and re-runs Load so that unsaved
' edits are discarded. The PC3 line-item fields go through a matched pair of helpers, so a field
' added on one side must be added to the other. DefInstance hands out one lazily created form for
' callers that use the default-instance style.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Builds the form on first read and rebuilds it after disposal, so a caller reading
	''' DefInstance always gets a form it can show. m_InitializingDefInstance is True only while the
	''' constructor runs inside this getter. Assigning Nothing through the setter makes the next
	''' read create a fresh form.
	''' </summary>
	Public Shared Property DefInstance() As frmSettings
		Get
			' A disposed form cannot be shown again, so IsDisposed is treated the same as never
			' having been created.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmSettings()
				m_InitializingDefInstance = False
			End If
			' Assigning to the property name sets the getter's return value, which is the cached
			' instance whether it was just built or already existed.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	
	''' <summary>
	''' Copies every field back into the stored settings, then saves. Only CheckState.Checked counts
	''' as True; Indeterminate becomes False.
	''' </summary>
	Public Sub ApplyButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ApplyButton.Click
		If chbUseTransactionType.CheckState = CheckState.Checked Then
			useTransactionType = True
		Else
			useTransactionType = False
		End If
        
		If chbUseCurrencyCode.CheckState = CheckState.Checked Then
			useCurrencyCode = True
		Else
			useCurrencyCode = False
		End If
        
		If chbUseRetry.CheckState = CheckState.Checked Then
			useRetry = True
		Else
			useRetry = False
		End If
        
		If chbSendPC2ForCapture.CheckState = CheckState.Checked Then
			SendPC2ForCapture = True
		Else
			SendPC2ForCapture = False
		End If
        
		If chbAutoIncrementOrderID.CheckState = CheckState.Checked Then
			AutoIncrementOrderID = True
		Else
			AutoIncrementOrderID = False
		End If
		' Text is copied as typed, with no trimming or validation, so an empty box stores an empty
		' string.
		TransactionType = txtTransactionType.Text
		currencyCode = txtCurrencyCode.Text
		TraceNumber = txtTraceNumber.Text
		' The combo's Text is stored rather than its index; Load later finds the matching item by
		' this text.
		CardBrand = cmbCardBrand.Text
		BillerReferenceNumber = txtBillerReferenceNumber.Text
		MerchantID = txtMerchantID.Text
		BIN = txtBIN.Text
		CreditCardNumber = txtAccountNum.Text
		EUDDBankSortCode = txtEUDDBankSortCode.Text
		ExpDate = txtExpDate.Text
		AVSName = txtName.Text
		AVSAddress1 = txtAddress.Text
		AVSAddress2 = txtAddress2.Text
		AVSCity = txtCity.Text
		AVSState = txtState.Text
		AVSZip = txtZip.Text
		AVSPhoneNum = txtPhone.Text
		AVSCountryCode = txtAVSCountryCode.Text
		TxRefNum = txtTxRefNum.Text
		OrderID = txtOrderID.Text
		ShippingRef = txtShippingRef.Text
		BCRtNum = txtBCRtNum.Text
		CheckDDA = txtCheckDDA.Text
		AccountType = cmbAccountType.Text
		BankPmtDelv = cmbBankPmtDelv.Text
		currencyExp = txtCurrencyExp.Text
		TerminalID = txtTerminalID.Text
		
		PCOrderNum = txtPCOrderNum.Text
		PCDestName = txtPCDestName.Text
		PCDestAddress1 = txtPCDestAddress1.Text
		PCDestAddress2 = txtPCDestAddress2.Text
		PCDestCity = txtPCDestCity.Text
		PCDestState = txtPCDestState.Text
		PCDestZip = txtPCDestZip.Text
		TaxInd = txtTaxInd.Text
		Tax = txtTax.Text
		AuthCode = txtAuthCode.Text
		MailOrderNum = txtMailOrderNum.Text
		Amount = txtAmount.Text
		cardSecVal = txtCardSecVal.Text
		cardSecValInd = txtCardSecValInd.Text
		IssueNum = txtIssueNum.Text
		StartDate = txtStartDate.Text
		XID = txtXID.Text
		CAVV = txtCAVV.Text
		MCAAV = txtMCAAV.Text
		AMEXTranAdvAddn1 = txtAMEXTranAdvAddn1.Text
		AMEXTranAdvAddn2 = txtAMEXTranAdvAddn2.Text
		AMEXTranAdvAddn3 = txtAMEXTranAdvAddn3.Text
		AMEXTranAdvAddn4 = txtAMEXTranAdvAddn4.Text
        
        ' The PC3 fields are applied partway through the copy, but none of them depends on the
        ' others, so their position in the sequence does not matter.
        ApplyPC3Changes()
		
		customerRefNum = txtCustomerRefNum.Text
		customerProfileOrderInd = cmbCustomerProfileOrderIndicator.Text
		customerProfileOverrideInd = cmbCustomerProfileOrderOverrideIndicator.Text
		profileCRUDAction = cmbCrudOperations.Text
		Email = txtEmail.Text
		Phone = txtCustomerPhone.Text
		customerAccountType = cmbCustomerAccountType.Text
		flexAction = cmbFlexAction.Text
		IndustryType = cmbIndustryType.Text
		MessageType = txtMessageType.Text
		autoAuthInd = cmbAutoAuthInd.Text
		partialRelationInd = cmbPartialRedemptionInd.Text
		batchFlexAction = cmbBatchFlexAction.Text
		startAccountNumber = txtStartAccountNumber.Text
		activationCount = txtActivationCount.Text
		sequenceNumber = txtSequenceNumber.Text
		AVSDestzip = txtAVSDestZip.Text
		AVSDestaddress1 = txtAVSDestAddress1.Text
		AVSDestcity = txtAVSDestCity.Text
		AVSDeststate = txtAVSDestState.Text
		AVSDestphoneNum = txtAVSDestPhone.Text
		AVSDestname = txtAVSDestName.Text
		AVSDestcountryCode = txtAVSDestCountryCd.Text
		
		BMLShippingCost = txtBMLShippingCost.Text
		BMLTNCVersion = txtBMLTNCVersion.Text
		BMLCustomerRegistrationDate = txtBMLCustomerRegDate.Text
		BMLCustomerTypeFlag = txtBMLCustomerType.Text
		BMLItemCategory = txtBMLItemCategory.Text
		BMLCustomerBirthDate = txtBMLCustomerBirthDate.Text
		BMLCustomerSSN = txtBMLCustomerSSN.Text
		BMLCustomerAnnualIncome = txtBMLCustomerAnnualIncome.Text
		BMLCustomerResidenceStatus = txtBMLCustomerResidenceStatus.Text
		BMLCustomerCheckingAccount = txtBMLCustomerCheckingAccount.Text
		BMLCustomerSavingsAccount = txtBMLCustomerSavingsAccount.Text
		BMLProductDeliveryType = txtBMLProductDeliveryType.Text

		' Saving runs last, after every variable has been updated, so what is persisted matches
		' the form. Moving this call earlier would save the old values. Apply leaves the dialog
		' open.
		Registry_Save()
	End Sub
	
	''' <summary>
	''' Copies the PC3 controls into their variables. This is the write half of the pair;
	''' UpdatePC3Changes is the read half and must list the same fields.
	''' </summary>
	Private Sub ApplyPC3Changes()
		FreightAmount = txtFreightAmount.Text
		DutyAmount = txtDutyAmount.Text
		DestCountryCd = txtDestCountryCd.Text
		ShipFromZip = txtShipFromZip.Text
		DiscAmount = txtDiscAmount.Text
		VATTaxAmount = txtVATTaxAmount.Text
		VATTaxRate = txtVATTaxRate.Text
		AltTaxInd = txtAltTaxInd.Text
		AltTaxAmount = txtAltTaxAmount.Text
		PriorAuthID = txtPriorAuthID.Text
		ProductCode1 = txtProductCode1.Text
		Quantity1 = txtQuantity1.Text
		UOM1 = txtUOM1.Text
		TaxAmount1 = txtTaxAmount1.Text
		TaxRate1 = txtTaxRate1.Text
		LineItemTot1 = txtLineItemTot1.Text
		DiscAmount1 = txtDiscAmount1.Text
		CommCode1 = txtCommCode1.Text
		GrossNet1 = txtGrossNet1.Text
		UnitCost1 = txtUnitCost1.Text
		TaxType1 = txtTaxType1.Text
		DiscInd1 = txtDiscInd1.Text
		DebitCreditInd1 = txtDebitCreditInd1.Text
		PC3Desc1 = txtPC3Desc1.Text
		ProductCode2 = txtProductCode2.Text
		Quantity2 = txtQuantity2.Text
		UOM2 = txtUOM2.Text
		TaxAmount2 = txtTaxAmount2.Text
		TaxRate2 = txtTaxRate2.Text
		LineItemTot2 = txtLineItemTot2.Text
		DiscAmount2 = txtDiscAmount2.Text
		CommCode2 = txtCommCode2.Text
		GrossNet2 = txtGrossNet2.Text
		UnitCost2 = txtUnitCost2.Text
		TaxType2 = txtTaxType2.Text
		DiscInd2 = txtDiscInd2.Text
		DebitCreditInd2 = txtDebitCreditInd2.Text
		PC3Desc2 = txtPC3Desc2.Text
	End Sub
	
	''' <summary>
	''' Pushes the PC3 variables into their controls. It is the reverse of ApplyPC3Changes and is
	''' called at the end of Load.
	''' </summary>
	Private Sub UpdatePC3Changes()
		txtFreightAmount.Text = FreightAmount
		txtDutyAmount.Text = DutyAmount
		txtDestCountryCd.Text = DestCountryCd
		txtShipFromZip.Text = ShipFromZip
		txtDiscAmount.Text = DiscAmount
		txtVATTaxAmount.Text = VATTaxAmount
		txtVATTaxRate.Text = VATTaxRate
		txtAltTaxInd.Text = AltTaxInd
		txtAltTaxAmount.Text = AltTaxAmount
		txtPriorAuthID.Text = PriorAuthID
		txtProductCode1.Text = ProductCode1
		txtQuantity1.Text = Quantity1
		txtUOM1.Text = UOM1
		txtTaxAmount1.Text = TaxAmount1
		txtTaxRate1.Text = TaxRate1
		txtLineItemTot1.Text = LineItemTot1
		txtDiscAmount1.Text = DiscAmount1
		txtCommCode1.Text = CommCode1
		txtGrossNet1.Text = GrossNet1
		txtUnitCost1.Text = UnitCost1
		txtTaxType1.Text = TaxType1
		txtDiscInd1.Text = DiscInd1
		txtDebitCreditInd1.Text = DebitCreditInd1
		txtPC3Desc1.Text = PC3Desc1
		txtProductCode2.Text = ProductCode2
		txtQuantity2.Text = Quantity2
		txtUOM2.Text = UOM2
		txtTaxAmount2.Text = TaxAmount2
		txtTaxRate2.Text = TaxRate2
		txtLineItemTot2.Text = LineItemTot2
		txtDiscAmount2.Text = DiscAmount2
		txtCommCode2.Text = CommCode2
		txtGrossNet2.Text = GrossNet2
		txtUnitCost2.Text = UnitCost2
		txtTaxType2.Text = TaxType2
		txtDiscInd2.Text = DiscInd2
		txtDebitCreditInd2.Text = DebitCreditInd2
		txtPC3Desc2.Text = PC3Desc2
	End Sub
	
	Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
		' DialogResult ends ShowDialog; under Mono, Hide alone leaves the main window disabled.
		Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Hide()
		' Re-running Load overwrites every control with the stored values, so edits made before
		' Cancel do not reappear when the hidden form is shown again. The combo lists are not
		' duplicated because each is filled only while empty.
		frmSettings_Load(Me, New System.EventArgs())
	End Sub
	
	Private Sub Check1_Click()
		
	End Sub
	
	''' <summary>
	''' Only the text box changes here. TxRefNum itself takes TxRefNumHold only when Apply or OK
	''' copies the box back.
	''' </summary>
	Private Sub CopyTxRefNum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CopyTxRefNum.Click
		txtTxRefNum.Text = TxRefNumHold
	End Sub
	
	''' <summary>
	''' Runs on the form's Load event and again from Cancel, so every step here must be safe to
	''' repeat.
	''' </summary>
	Private Sub frmSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
		' The Count = 0 guards make filling the lists idempotent. The first call adds the items,
		' and later calls leave the lists as they are.
		If cmbCrudOperations.Items.Count = 0 Then
			cmbCrudOperations.Items.Add("C")
			cmbCrudOperations.Items.Add("R")
			cmbCrudOperations.Items.Add("U")
			cmbCrudOperations.Items.Add("D")
		End If
		
		If cmbCustomerProfileOrderIndicator.Items.Count = 0 Then
			cmbCustomerProfileOrderIndicator.Items.Add("EMPTY")
			cmbCustomerProfileOrderIndicator.Items.Add("A")
			cmbCustomerProfileOrderIndicator.Items.Add("O")
			cmbCustomerProfileOrderIndicator.Items.Add("S")
			cmbCustomerProfileOrderIndicator.Items.Add("I")
		End If
		
		If cmbCustomerProfileOrderOverrideIndicator.Items.Count = 0 Then
			cmbCustomerProfileOrderOverrideIndicator.Items.Add("NO")
			cmbCustomerProfileOrderOverrideIndicator.Items.Add("OI")
			cmbCustomerProfileOrderOverrideIndicator.Items.Add("OD")
			cmbCustomerProfileOrderOverrideIndicator.Items.Add("OA")
		End If
		
		If cmbCustomerAccountType.Items.Count = 0 Then
			cmbCustomerAccountType.Items.Add("CC")
			cmbCustomerAccountType.Items.Add("SW")
			cmbCustomerAccountType.Items.Add("EC")
		End If
		
		If cmbFlexAction.Items.Count = 0 Then
			cmbFlexAction.Items.Add("BalanceInquiry")
			cmbFlexAction.Items.Add("AddValue")
			cmbFlexAction.Items.Add("Redemption")
			cmbFlexAction.Items.Add("RedemptionCompletion")
			cmbFlexAction.Items.Add("Refund")
			cmbFlexAction.Items.Add("Auth")
			cmbFlexAction.Items.Add("Activate")
			cmbFlexAction.Items.Add("Deactivate")
			cmbFlexAction.Items.Add("ReActivate")
		End If
		
		If cmbBatchFlexAction.Items.Count = 0 Then
			cmbBatchFlexAction.Items.Add("Activate")
		End If
		
		If cmbAutoAuthInd.Items.Count = 0 Then
			' The empty-string item lets a blank value be chosen from the list as well as typed.
			cmbAutoAuthInd.Items.Add("")
			cmbAutoAuthInd.Items.Add("N")
			cmbAutoAuthInd.Items.Add("Y")
		End If
		
		If cmbIndustryType.Items.Count = 0 Then
			cmbIndustryType.Items.Add("EC")
			cmbIndustryType.Items.Add("MO")
			cmbIndustryType.Items.Add("RC")
			cmbIndustryType.Items.Add("IV")
		End If
		
		If cmbPartialRedemptionInd.Items.Count = 0 Then
			cmbPartialRedemptionInd.Items.Add("")
			cmbPartialRedemptionInd.Items.Add("N")
			cmbPartialRedemptionInd.Items.Add("Y")
		End If
        
		' From here on, stored values are written into controls; Apply mirrors this in the
		' opposite direction.
		txtTransactionType.Text = TransactionType
		txtCurrencyCode.Text = currencyCode
		txtTraceNumber.Text = TraceNumber
		txtCurrencyExp.Text = currencyExp
		txtTerminalID.Text = TerminalID
		' Booleans map only to Checked or Unchecked, never Indeterminate, so a Load followed by an
		' Apply returns the same flag values.
		If useTransactionType Then
			chbUseTransactionType.CheckState = CheckState.Checked
		Else
			chbUseTransactionType.CheckState = CheckState.Unchecked
		End If
        
		If useCurrencyCode Then
			chbUseCurrencyCode.CheckState = CheckState.Checked
		Else
			chbUseCurrencyCode.CheckState = CheckState.Unchecked
		End If
        
		If useRetry Then
			chbUseRetry.CheckState = CheckState.Checked
		Else
			chbUseRetry.CheckState = CheckState.Unchecked
		End If
        
		If SendPC2ForCapture Then
			chbSendPC2ForCapture.CheckState = CheckState.Checked
		Else
			chbSendPC2ForCapture.CheckState = CheckState.Unchecked
		End If
        
		If AutoIncrementOrderID Then
			chbAutoIncrementOrderID.CheckState = CheckState.Checked
		Else
			chbAutoIncrementOrderID.CheckState = CheckState.Unchecked
		End If
		txtMerchantID.Text = MerchantID
		txtBIN.Text = BIN
		txtAccountNum.Text = CreditCardNumber
		txtEUDDBankSortCode.Text = EUDDBankSortCode
		txtExpDate.Text = ExpDate
		txtName.Text = AVSName
		txtAddress.Text = AVSAddress1
		txtAddress2.Text = AVSAddress2
		txtCity.Text = AVSCity
		txtState.Text = AVSState
		txtZip.Text = AVSZip
		txtPhone.Text = AVSPhoneNum
		txtAVSCountryCode.Text = AVSCountryCode
		txtTxRefNum.Text = TxRefNum
		txtOrderID.Text = OrderID
		txtShippingRef.Text = ShippingRef
		txtBCRtNum.Text = BCRtNum
		txtCheckDDA.Text = CheckDDA
		txtTaxInd.Text = TaxInd
		txtTax.Text = Tax
		txtPCOrderNum.Text = PCOrderNum
		txtPCDestName.Text = PCDestName
		txtPCDestAddress1.Text = PCDestAddress1
		txtPCDestAddress2.Text = PCDestAddress2
		txtPCDestCity.Text = PCDestCity
		txtPCDestState.Text = PCDestState
		txtPCDestZip.Text = PCDestZip
		txtAuthCode.Text = AuthCode
		txtStartDate.Text = StartDate
		txtIssueNum.Text = IssueNum
		txtMailOrderNum.Text = MailOrderNum
		txtAmount.Text = Amount
		txtCardSecVal.Text = cardSecVal
		txtCardSecValInd.Text = cardSecValInd
		txtXID.Text = XID
		txtCAVV.Text = CAVV
		txtMCAAV.Text = MCAAV
		txtEmail.Text = Email
		txtCustomerPhone.Text = Phone
		' Combo values are restored through Text, matching the way Apply reads them back through
		' Text.
		cmbIndustryType.Text = IndustryType
		txtMessageType.Text = MessageType
		txtAMEXTranAdvAddn1.Text = AMEXTranAdvAddn1
		txtAMEXTranAdvAddn2.Text = AMEXTranAdvAddn2
		txtAMEXTranAdvAddn3.Text = AMEXTranAdvAddn3
		txtAMEXTranAdvAddn4.Text = AMEXTranAdvAddn4
		txtCustomerRefNum.Text = customerRefNum
		cmbCrudOperations.Text = profileCRUDAction
		cmbCustomerProfileOrderIndicator.Text = customerProfileOrderInd
		cmbCustomerProfileOrderOverrideIndicator.Text = customerProfileOverrideInd
		cmbCustomerAccountType.Text = customerAccountType
		cmbFlexAction.Text = flexAction
		cmbAutoAuthInd.Text = autoAuthInd
		cmbPartialRedemptionInd.Text = partialRelationInd
		cmbBatchFlexAction.Text = batchFlexAction
		txtStartAccountNumber.Text = startAccountNumber
		txtActivationCount.Text = activationCount
		txtSequenceNumber.Text = sequenceNumber
		cmbAccountType.Text = AccountType
		cmbBankPmtDelv.Text = BankPmtDelv
		
		txtBillerReferenceNumber.Text = BillerReferenceNumber
		' Index 0 is the fallback when CardBrand matches no item. For example, with items A, B, C,
		' a stored "B" selects index 1, while a stored "Z" leaves index 0. This step needs at
		' least one item in the list, because setting index 0 on an empty list raises an
		' exception.
		cmbCardBrand.SelectedIndex = 0
		
		For i = 0 To cmbCardBrand.Items.Count - 1
			' Items(i) is an Object compared with a String through late binding, which Option
			' Strict Off allows.
			If cmbCardBrand.Items(i) = CardBrand Then
				cmbCardBrand.SelectedIndex = i
				' The first matching item wins, so duplicate entries after it are never selected.
				Exit For
			End If
		Next 
		
		txtAVSDestZip.Text = AVSDestzip
		txtAVSDestAddress1.Text = AVSDestaddress1
		txtAVSDestCity.Text = AVSDestcity
		txtAVSDestState.Text = AVSDeststate
		txtAVSDestPhone.Text = AVSDestphoneNum
		txtAVSDestName.Text = AVSDestname
		txtAVSDestCountryCd.Text = AVSDestcountryCode
		
		txtBMLShippingCost.Text = BMLShippingCost
		txtBMLTNCVersion.Text = BMLTNCVersion
		txtBMLCustomerRegDate.Text = BMLCustomerRegistrationDate
		txtBMLCustomerType.Text = BMLCustomerTypeFlag
		txtBMLItemCategory.Text = BMLItemCategory
		txtBMLCustomerBirthDate.Text = BMLCustomerBirthDate
		txtBMLCustomerSSN.Text = BMLCustomerSSN
		txtBMLCustomerAnnualIncome.Text = BMLCustomerAnnualIncome
		txtBMLCustomerResidenceStatus.Text = BMLCustomerResidenceStatus
		txtBMLCustomerCheckingAccount.Text = BMLCustomerCheckingAccount
		txtBMLCustomerSavingsAccount.Text = BMLCustomerSavingsAccount
		txtBMLProductDeliveryType.Text = BMLProductDeliveryType

		' PC3 controls are filled last; they do not depend on any earlier step.
		UpdatePC3Changes()
	End Sub
	
	Private Sub Frame9_DragDrop(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)
		
	End Sub
	
	''' <summary>
	''' Applies and saves first, then ends the dialog, so callers waiting on ShowDialog see OK only
	''' after the values are stored.
	''' </summary>
	Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
		' Calls the Apply handler directly to reuse its copy-and-save path. The handler does not
		' read its sender or its arguments.
		ApplyButton_Click(ApplyButton, New System.EventArgs())
		Me.DialogResult = System.Windows.Forms.DialogResult.OK
		' Hiding rather than closing keeps the same instance alive, so DefInstance returns it
		' again without rebuilding it.
		Me.Hide()
	End Sub
End Class
