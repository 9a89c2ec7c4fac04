' Edits a large set of payment request settings: one group of text boxes, combo boxes and check
' boxes maps to same-named setting variables. Load fills the combo lists once and copies every
' setting into its control. Apply copies every control back and then calls Registry_Save. Cancel
' hides the form and re-runs Load, so unapplied edits are overwritten by the stored values. The
' shared DefInstance property keeps one live form, recreating it only when none exists or the
' previous one was disposed.
Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	Public Shared Property DefInstance() As frmSettings
		Get
			' A disposed form cannot be shown again, so IsDisposed is treated like Nothing and a
			' fresh form is built; otherwise every caller gets the same instance and its current
			' control contents.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag is True only while the constructor runs, so code that checks it can
				' tell construction from later use; if New throws, the assignment on the next line
				' but one is skipped and the flag stays True.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New frmSettings()
				m_InitializingDefInstance = False
			End If
			' Assigning to the property's own name sets the Get return value, here the cached
			' instance.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As frmSettings)
			' Replaces the cached instance without disposing the old one; assigning Nothing makes
			' the next Get build a new form.
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	''' <summary>
	''' Copies every control into its setting variable, with no validation or conversion of the
	''' text, and calls Registry_Save last so it runs after every value has been assigned.
	''' OKButton_Click calls this directly, so any new field must be added here and in
	''' frmSettings_Load to round-trip.
	''' </summary>
	Sub ApplyButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ApplyButton.Click
		'all set methods called from here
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
        ' TransactionType and currencyCode are stored whatever the use check boxes say, so
        ' unchecking a box keeps the typed value for later.
        TransactionType = txtTransactionType.Text
        currencyCode = txtCurrencyCode.Text
        TraceNumber = txtTraceNumber.Text
        ' For a combo box, Text is whatever the box shows, so a typed value that is not in the
        ' list is stored as is.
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
		AVSPhoneNum = txtPhoneNum.Text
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
        'begin pc2 values
        PCOrderNum = txtPCOrderNum.Text
		PCDestName = txtPCDestName.Text
		PCDestAddress1 = txtPCDestAddress1.Text
		PCDestAddress2 = txtPCDestAddress2.Text
		PCDestCity = txtPCDestCity.Text
		PCDestState = txtPCDestState.Text
		PCDestZip = txtPCDestZip.Text
		TaxInd = txtTaxInd.Text
		Tax = txtTax.Text
		'end pc2 values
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
        ' PC3 fields are split into ApplyPC3Changes, mirrored by UpdatePC3Changes at the end of
        ' Load; both must list the same fields or a value is saved but not shown, or shown but not
        ' saved.
        ApplyPC3Changes()
        'begin profile values
        customerRefNum = txtCustomerRefNum.Text
        customerProfileOrderInd = cmbCustomerProfileOrderIndicator.Text
        customerProfileOverrideInd = cmbCustomerProfileOrderOverrideIndicator.Text
        profileCRUDAction = cmbCrudOperations.Text
        'end profile values
        'begin auth only values
        Email = txtEmail.Text
        Phone = txtCustomerPhone.Text
        'end auth only values

        customerAccountType = cmbCustomerAccountType.Text


        flexAction = cmbFlexAction.Text


		'begin Push/Card-to-Card values
		IndustryType = cmbIndustryType.Text
		MessageType = txtMessageType.Text
        autoAuthInd = cmbAutoAuthInd.Text
        partialRelationInd = cmbPartialRedemptionInd.Text
        batchFlexAction = cmbBatchFlexAction.Text
        startAccountNumber = txtStartAccountNumber.Text
        activationCount = txtActivationCount.Text
        sequenceNumber = txtSequenceNumber.Text
		'end Push/Card-to-Card values
		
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
		BMLCustomerCheckingAccount =  txtBMLCustomerCheckingAccount.Text
		BMLCustomerSavingsAccount = txtBMLCustomerSavingsAccount.Text
		BMLProductDeliveryType = txtBMLProductDeliveryType.Text
		' Called only after every assignment above, including those in ApplyPC3Changes, has
		' finished.
		Registry_Save()
	End Sub
	
    ''' <summary>
    ''' Copies the PC3 order-level fields and then two fixed line-item sets, suffixes 1 and 2, from
    ''' their text boxes into the setting variables. Each item has fourteen fields, and there is no
    ''' loop, so adding a third item means repeating every line.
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
    ''' Exact reverse of ApplyPC3Changes, writing each PC3 setting variable back into its text box.
    ''' It is called at the end of frmSettings_Load.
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


    ''' <summary>
    ''' Discards edits by reloading the controls from the stored settings. Calling the Load handler
    ''' directly is harmless for the combo lists because each fill is guarded by an item count of
    ''' zero.
    ''' </summary>
    Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
        ' Hide keeps this instance undisposed, so DefInstance keeps returning it rather than
        ' building a new form.
        Hide()
        frmSettings_Load(Me, New System.EventArgs())
	End Sub

    Private Sub Check1_Click()


    End Sub

	''' <summary>
	''' Fills only the text box from TxRefNumHold; the TxRefNum setting changes only when Apply or
	''' OK runs.
	''' </summary>
	Private Sub CopyTxRefNum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CopyTxRefNum.Click
		txtTxRefNum.Text = TxRefNumHold
	End Sub
	
	''' <summary>
	''' Runs on the first show and again from Cancel. It fills the fixed combo lists only when they
	''' are empty, then copies every setting variable into its control, ending with
	''' UpdatePC3Changes.
	''' </summary>
	Private Sub frmSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
 
        ' Without the count check, each Cancel would append another copy of every item, for
        ' example C, R, U, D, C, R, U, D after one cancel.
        If cmbCrudOperations.Items.Count = 0 Then
            cmbCrudOperations.Items.Add("C")
            cmbCrudOperations.Items.Add("R")
            cmbCrudOperations.Items.Add("U")
            cmbCrudOperations.Items.Add("D")
        End If

        If cmbCustomerProfileOrderIndicator.Items.Count = 0 Then
            ' EMPTY is a literal list entry, so choosing it stores the four-letter text EMPTY in
            ' customerProfileOrderInd, not an empty string.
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
            ' The empty entry lets the user pick a blank indicator, which Apply stores as an empty
            ' string and Load shows again.
            cmbAutoAuthInd.Items.Add("")
            cmbAutoAuthInd.Items.Add("N")
            cmbAutoAuthInd.Items.Add("Y")
        End If

		'begin Push/Card-to-Card values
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

        ' Assignment order here differs from Apply, which is fine because each line sets an
        ' independent control.
        txtTransactionType.Text = TransactionType
        txtCurrencyCode.Text = currencyCode
		txtTraceNumber.Text = TraceNumber
        txtCurrencyExp.Text = currencyExp
        txtTerminalID.Text = TerminalID

        ' A False setting always unchecks the box, so a box left Indeterminate is reset.
        If useTransactionType = True Then
            chbUseTransactionType.CheckState = CheckState.Checked
        Else
            chbUseTransactionType.CheckState = CheckState.Unchecked
        End If
        If useCurrencyCode = True Then
            chbUseCurrencyCode.CheckState = CheckState.Checked
        Else
            chbUseCurrencyCode.CheckState = CheckState.Unchecked
        End If
        If useRetry = True Then
            chbUseRetry.CheckState = CheckState.Checked
        Else
            chbUseRetry.CheckState = CheckState.Unchecked
        End If
        If SendPC2ForCapture = True Then
            chbSendPC2ForCapture.CheckState = CheckState.Checked
        Else
            chbSendPC2ForCapture.CheckState = CheckState.Unchecked
        End If
        If AutoIncrementOrderID = True Then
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
		txtPhoneNum.Text = AVSPhoneNum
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
        ' Setting combo Text shows the stored value even when the list lacks it, depending on the
        ' box's DropDownStyle.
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
        ' Index 0 is the fallback when no list entry matches CardBrand. This needs cmbCardBrand to
        ' hold at least one item, since SelectedIndex 0 on an empty list throws.
        cmbCardBrand.SelectedIndex = 0
        ' Linear search for the first entry equal to CardBrand. With entries A, B, C and CardBrand
        ' B, i stops at 1; with CardBrand Z, no entry matches and the selection stays at 0.
        For i = 0 To cmbCardBrand.Items.Count - 1
            ' Compares an Object list item to a String with late binding, so the item's text is
            ' what gets matched.
            If cmbCardBrand.Items(i) = CardBrand Then
                cmbCardBrand.SelectedIndex = i
                Exit For
            End If
        Next i
        'end of Push/Card-to-Card values
		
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
		
		' Called last so the PC3 boxes are refreshed on every Load, including the call from
		' Cancel.
		UpdatePC3Changes()
	End Sub
	
	Private Sub Frame9_DragDrop(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)
		
	End Sub

    ''' <summary>
    ''' Applies through the same handler as the Apply button before hiding, so OK saves exactly what
    ''' Apply would save.
    ''' </summary>
    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        ' ApplyButton is passed as sender to match a real click, although the Apply handler
        ' ignores both arguments.
        ApplyButton_Click(ApplyButton, New System.EventArgs())
        Hide()
    End Sub
End Class
