Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.txtCardSecValInd = New System.Windows.Forms.TextBox
        Me.txtAccountNum = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.txtCustomerPhone = New System.Windows.Forms.TextBox
        Me.chbAutoIncrementOrderID = New System.Windows.Forms.CheckBox
        Me.txtOrderID = New System.Windows.Forms.TextBox
        Me.txtTraceNumber = New System.Windows.Forms.TextBox
        Me.chbUseRetry = New System.Windows.Forms.CheckBox
        Me.txtCardSecVal = New System.Windows.Forms.TextBox
        Me.chbUseTransactionType = New System.Windows.Forms.CheckBox
        Me.chbUseCurrencyCode = New System.Windows.Forms.CheckBox
        Me.txtCurrencyCode = New System.Windows.Forms.TextBox
        Me.txtTransactionType = New System.Windows.Forms.TextBox
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.txtMailOrderNum = New System.Windows.Forms.TextBox
        Me.txtIssueNum = New System.Windows.Forms.TextBox
        Me.txtStartDate = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtAuthCode = New System.Windows.Forms.TextBox
        Me.chbSendPC2ForCapture = New System.Windows.Forms.CheckBox
        Me.txtTax = New System.Windows.Forms.TextBox
        Me.txtTaxInd = New System.Windows.Forms.TextBox
        Me.txtPCDestZip = New System.Windows.Forms.TextBox
        Me.txtPCOrderNum = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me._Label17_0 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtShippingRef = New System.Windows.Forms.TextBox
        Me.CopyTxRefNum = New System.Windows.Forms.Button
        Me.txtTxRefNum = New System.Windows.Forms.TextBox
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.txtExpDate = New System.Windows.Forms.TextBox
        Me.txtBIN = New System.Windows.Forms.TextBox
        Me.txtMerchantID = New System.Windows.Forms.TextBox
        Me.CancelButton_Renamed = New System.Windows.Forms.Button
        Me.OKButton = New System.Windows.Forms.Button
        Me.txtBCRtNum = New System.Windows.Forms.TextBox
        Me.txtCheckDDA = New System.Windows.Forms.TextBox
        Me._Label14_0 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtXID = New System.Windows.Forms.TextBox
        Me.txtCAVV = New System.Windows.Forms.TextBox
        Me.txtMCAAV = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me._Label29_0 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.pageMain = New System.Windows.Forms.TabPage
        Me.txtEUDDBankSortCode = New System.Windows.Forms.TextBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.txtBillerReferenceNumber = New System.Windows.Forms.TextBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.txtCurrencyExp = New System.Windows.Forms.TextBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.txtTerminalID = New System.Windows.Forms.TextBox
        Me.cmbCardBrand = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.cmbIndustryType = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtMessageType = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.pageAddress = New System.Windows.Forms.TabPage
        Me.txtAVSCountryCode = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtZip = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAddress2 = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.pageFlex = New System.Windows.Forms.TabPage
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.cmbAutoAuthInd = New System.Windows.Forms.ComboBox
        Me.cmbPartialRedemptionInd = New System.Windows.Forms.ComboBox
        Me.cmbBatchFlexAction = New System.Windows.Forms.ComboBox
        Me.cmbFlexAction = New System.Windows.Forms.ComboBox
        Me.txtStartAccountNumber = New System.Windows.Forms.TextBox
        Me.txtActivationCount = New System.Windows.Forms.TextBox
        Me.txtSequenceNumber = New System.Windows.Forms.TextBox
        Me.lblStandAlone = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.lblFlexAction = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.pagePCard = New System.Windows.Forms.TabPage
        Me.txtPCDestState = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtPCDestCity = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtPCDestAddress2 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtPCDestAddress1 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtPCDestName = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.pageProfiles = New System.Windows.Forms.TabPage
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.cmbCrudOperations = New System.Windows.Forms.ComboBox
        Me.cmbCustomerAccountType = New System.Windows.Forms.ComboBox
        Me.txtCustomerRefNum = New System.Windows.Forms.TextBox
        Me.cmbCustomerProfileOrderIndicator = New System.Windows.Forms.ComboBox
        Me.cmbCustomerProfileOrderOverrideIndicator = New System.Windows.Forms.ComboBox
        Me.cbUseProfile = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.pageECP = New System.Windows.Forms.TabPage
        Me.cmbBankPmtDelv = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbAccountType = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.pageSwitchSolo = New System.Windows.Forms.TabPage
        Me.pageVBV = New System.Windows.Forms.TabPage
        Me.pageAmex = New System.Windows.Forms.TabPage
        Me.Label54 = New System.Windows.Forms.Label
        Me.txtAMEXTranAdvAddn4 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.txtAMEXTranAdvAddn3 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.txtAMEXTranAdvAddn2 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtAMEXTranAdvAddn1 = New System.Windows.Forms.TextBox
        Me.pageBML = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.txtBMLCustomerSSN = New System.Windows.Forms.TextBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.txtBMLCustomerBirthDate = New System.Windows.Forms.TextBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.txtBMLItemCategory = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.txtBMLProductDeliveryType = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.txtBMLCustomerSavingsAccount = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.txtBMLCustomerCheckingAccount = New System.Windows.Forms.TextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.txtBMLCustomerResidenceStatus = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.txtBMLCustomerAnnualIncome = New System.Windows.Forms.TextBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.txtBMLCustomerType = New System.Windows.Forms.TextBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.txtBMLCustomerRegDate = New System.Windows.Forms.TextBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.txtBMLTNCVersion = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.txtBMLShippingCost = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtAVSDestCountryCd = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.txtAVSDestPhone = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.txtAVSDestZip = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtAVSDestState = New System.Windows.Forms.TextBox
        Me.txtAVSDestCity = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.txtAVSDestAddress2 = New System.Windows.Forms.TextBox
        Me.txtAVSDestAddress1 = New System.Windows.Forms.TextBox
        Me.txtAVSDestName = New System.Windows.Forms.TextBox
        Me.pagePC3 = New System.Windows.Forms.TabPage
        Me.grpLineItems2 = New System.Windows.Forms.GroupBox
        Me.txtPC3Desc2 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtDebitCreditInd2 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.txtDiscInd2 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtTaxType2 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtGrossNet2 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtUnitCost2 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtCommCode2 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.txtDiscAmount2 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.txtLineItemTot2 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.txtTaxRate2 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtTaxAmount2 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtUOM2 = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.txtQuantity2 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtProductCode2 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.grpLineItems1 = New System.Windows.Forms.GroupBox
        Me.txtPC3Desc1 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtDebitCreditInd1 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtDiscInd1 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtTaxType1 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.txtGrossNet1 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtUnitCost1 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.txtCommCode1 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txtDiscAmount1 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txtLineItemTot1 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txtTaxRate1 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.txtTaxAmount1 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtUOM1 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtQuantity1 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.txtProductCode1 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.LineItem2 = New System.Windows.Forms.RadioButton
        Me.LineItem1 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtPriorAuthID = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtAltTaxAmount = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.txtAltTaxInd = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtVATTaxRate = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txtVATTaxAmount = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.txtDiscAmount = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.txtShipFromZip = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtDestCountryCd = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtDutyAmount = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.txtFreightAmount = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.pageAddress.SuspendLayout()
        Me.pageFlex.SuspendLayout()
        Me.pagePCard.SuspendLayout()
        Me.pageProfiles.SuspendLayout()
        Me.pageECP.SuspendLayout()
        Me.pageSwitchSolo.SuspendLayout()
        Me.pageVBV.SuspendLayout()
        Me.pageAmex.SuspendLayout()
        Me.pageBML.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pagePC3.SuspendLayout()
        Me.grpLineItems2.SuspendLayout()
        Me.grpLineItems1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCardSecValInd
        '
        Me.txtCardSecValInd.AcceptsReturn = True
        Me.txtCardSecValInd.AutoSize = False
        Me.txtCardSecValInd.BackColor = System.Drawing.SystemColors.Window
        Me.txtCardSecValInd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCardSecValInd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardSecValInd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCardSecValInd.Location = New System.Drawing.Point(216, 256)
        Me.txtCardSecValInd.MaxLength = 0
        Me.txtCardSecValInd.Name = "txtCardSecValInd"
        Me.txtCardSecValInd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCardSecValInd.Size = New System.Drawing.Size(41, 19)
        Me.txtCardSecValInd.TabIndex = 81
        Me.txtCardSecValInd.Text = ""
        '
        'txtAccountNum
        '
        Me.txtAccountNum.AcceptsReturn = True
        Me.txtAccountNum.AutoSize = False
        Me.txtAccountNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtAccountNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAccountNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAccountNum.Location = New System.Drawing.Point(104, 48)
        Me.txtAccountNum.MaxLength = 0
        Me.txtAccountNum.Name = "txtAccountNum"
        Me.txtAccountNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAccountNum.Size = New System.Drawing.Size(153, 19)
        Me.txtAccountNum.TabIndex = 77
        Me.txtAccountNum.Text = ""
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.AutoSize = False
        Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(104, 276)
        Me.txtEmail.MaxLength = 0
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(153, 19)
        Me.txtEmail.TabIndex = 66
        Me.txtEmail.Text = ""
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(8, 300)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(41, 17)
        Me.Label119.TabIndex = 107
        Me.Label119.Text = "Phone"
        '
        'txtCustomerPhone
        '
        Me.txtCustomerPhone.AutoSize = False
        Me.txtCustomerPhone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerPhone.Location = New System.Drawing.Point(104, 300)
        Me.txtCustomerPhone.Name = "txtCustomerPhone"
        Me.txtCustomerPhone.Size = New System.Drawing.Size(153, 19)
        Me.txtCustomerPhone.TabIndex = 108
        Me.txtCustomerPhone.Text = ""
        '
        'chbAutoIncrementOrderID
        '
        Me.chbAutoIncrementOrderID.BackColor = System.Drawing.SystemColors.Control
        Me.chbAutoIncrementOrderID.Cursor = System.Windows.Forms.Cursors.Default
        Me.chbAutoIncrementOrderID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbAutoIncrementOrderID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chbAutoIncrementOrderID.Location = New System.Drawing.Point(104, 112)
        Me.chbAutoIncrementOrderID.Name = "chbAutoIncrementOrderID"
        Me.chbAutoIncrementOrderID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbAutoIncrementOrderID.Size = New System.Drawing.Size(153, 17)
        Me.chbAutoIncrementOrderID.TabIndex = 64
        Me.chbAutoIncrementOrderID.Text = "Auto Increment Order ID"
        '
        'txtOrderID
        '
        Me.txtOrderID.AcceptsReturn = True
        Me.txtOrderID.AutoSize = False
        Me.txtOrderID.BackColor = System.Drawing.SystemColors.Window
        Me.txtOrderID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOrderID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOrderID.Location = New System.Drawing.Point(104, 88)
        Me.txtOrderID.MaxLength = 0
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOrderID.Size = New System.Drawing.Size(153, 19)
        Me.txtOrderID.TabIndex = 63
        Me.txtOrderID.Text = ""
        '
        'txtTraceNumber
        '
        Me.txtTraceNumber.AcceptsReturn = True
        Me.txtTraceNumber.AutoSize = False
        Me.txtTraceNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtTraceNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTraceNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTraceNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTraceNumber.Location = New System.Drawing.Point(496, 260)
        Me.txtTraceNumber.MaxLength = 0
        Me.txtTraceNumber.Name = "txtTraceNumber"
        Me.txtTraceNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTraceNumber.Size = New System.Drawing.Size(49, 19)
        Me.txtTraceNumber.TabIndex = 61
        Me.txtTraceNumber.Text = ""
        '
        'chbUseRetry
        '
        Me.chbUseRetry.BackColor = System.Drawing.SystemColors.Control
        Me.chbUseRetry.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbUseRetry.Cursor = System.Windows.Forms.Cursors.Default
        Me.chbUseRetry.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbUseRetry.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chbUseRetry.Location = New System.Drawing.Point(312, 256)
        Me.chbUseRetry.Name = "chbUseRetry"
        Me.chbUseRetry.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbUseRetry.Size = New System.Drawing.Size(88, 24)
        Me.chbUseRetry.TabIndex = 59
        Me.chbUseRetry.Text = "Use Retry"
        '
        'txtCardSecVal
        '
        Me.txtCardSecVal.AcceptsReturn = True
        Me.txtCardSecVal.AutoSize = False
        Me.txtCardSecVal.BackColor = System.Drawing.SystemColors.Window
        Me.txtCardSecVal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCardSecVal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardSecVal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCardSecVal.Location = New System.Drawing.Point(104, 256)
        Me.txtCardSecVal.MaxLength = 0
        Me.txtCardSecVal.Name = "txtCardSecVal"
        Me.txtCardSecVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCardSecVal.Size = New System.Drawing.Size(109, 19)
        Me.txtCardSecVal.TabIndex = 58
        Me.txtCardSecVal.Text = ""
        '
        'chbUseTransactionType
        '
        Me.chbUseTransactionType.BackColor = System.Drawing.SystemColors.Control
        Me.chbUseTransactionType.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbUseTransactionType.Cursor = System.Windows.Forms.Cursors.Default
        Me.chbUseTransactionType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbUseTransactionType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chbUseTransactionType.Location = New System.Drawing.Point(264, 224)
        Me.chbUseTransactionType.Name = "chbUseTransactionType"
        Me.chbUseTransactionType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbUseTransactionType.Size = New System.Drawing.Size(136, 33)
        Me.chbUseTransactionType.TabIndex = 56
        Me.chbUseTransactionType.Text = "Use Transaction Type"
        '
        'chbUseCurrencyCode
        '
        Me.chbUseCurrencyCode.BackColor = System.Drawing.SystemColors.Control
        Me.chbUseCurrencyCode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chbUseCurrencyCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.chbUseCurrencyCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbUseCurrencyCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chbUseCurrencyCode.Location = New System.Drawing.Point(264, 156)
        Me.chbUseCurrencyCode.Name = "chbUseCurrencyCode"
        Me.chbUseCurrencyCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbUseCurrencyCode.Size = New System.Drawing.Size(136, 33)
        Me.chbUseCurrencyCode.TabIndex = 55
        Me.chbUseCurrencyCode.Text = "Use Currency Code"
        '
        'txtCurrencyCode
        '
        Me.txtCurrencyCode.AcceptsReturn = True
        Me.txtCurrencyCode.AutoSize = False
        Me.txtCurrencyCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtCurrencyCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCurrencyCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrencyCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCurrencyCode.Location = New System.Drawing.Point(496, 164)
        Me.txtCurrencyCode.MaxLength = 0
        Me.txtCurrencyCode.Name = "txtCurrencyCode"
        Me.txtCurrencyCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCurrencyCode.Size = New System.Drawing.Size(49, 19)
        Me.txtCurrencyCode.TabIndex = 53
        Me.txtCurrencyCode.Text = ""
        '
        'txtTransactionType
        '
        Me.txtTransactionType.AcceptsReturn = True
        Me.txtTransactionType.AutoSize = False
        Me.txtTransactionType.BackColor = System.Drawing.SystemColors.Window
        Me.txtTransactionType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTransactionType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransactionType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTransactionType.Location = New System.Drawing.Point(496, 228)
        Me.txtTransactionType.MaxLength = 0
        Me.txtTransactionType.Name = "txtTransactionType"
        Me.txtTransactionType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTransactionType.Size = New System.Drawing.Size(49, 19)
        Me.txtTransactionType.TabIndex = 51
        Me.txtTransactionType.Text = ""
        '
        'txtAmount
        '
        Me.txtAmount.AcceptsReturn = True
        Me.txtAmount.AutoSize = False
        Me.txtAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmount.Location = New System.Drawing.Point(104, 236)
        Me.txtAmount.MaxLength = 0
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmount.Size = New System.Drawing.Size(153, 19)
        Me.txtAmount.TabIndex = 50
        Me.txtAmount.Text = ""
        '
        'txtMailOrderNum
        '
        Me.txtMailOrderNum.AcceptsReturn = True
        Me.txtMailOrderNum.AutoSize = False
        Me.txtMailOrderNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtMailOrderNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMailOrderNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMailOrderNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMailOrderNum.Location = New System.Drawing.Point(104, 216)
        Me.txtMailOrderNum.MaxLength = 0
        Me.txtMailOrderNum.Name = "txtMailOrderNum"
        Me.txtMailOrderNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMailOrderNum.Size = New System.Drawing.Size(153, 19)
        Me.txtMailOrderNum.TabIndex = 48
        Me.txtMailOrderNum.Text = ""
        '
        'txtIssueNum
        '
        Me.txtIssueNum.AcceptsReturn = True
        Me.txtIssueNum.AutoSize = False
        Me.txtIssueNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtIssueNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIssueNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIssueNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIssueNum.Location = New System.Drawing.Point(368, 24)
        Me.txtIssueNum.MaxLength = 0
        Me.txtIssueNum.Name = "txtIssueNum"
        Me.txtIssueNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIssueNum.Size = New System.Drawing.Size(100, 19)
        Me.txtIssueNum.TabIndex = 46
        Me.txtIssueNum.Text = ""
        '
        'txtStartDate
        '
        Me.txtStartDate.AcceptsReturn = True
        Me.txtStartDate.AutoSize = False
        Me.txtStartDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtStartDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStartDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStartDate.Location = New System.Drawing.Point(128, 24)
        Me.txtStartDate.MaxLength = 0
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStartDate.Size = New System.Drawing.Size(93, 19)
        Me.txtStartDate.TabIndex = 45
        Me.txtStartDate.Text = ""
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(264, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(65, 17)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "Issue Num"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(16, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(65, 17)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "Start Date"
        '
        'txtAuthCode
        '
        Me.txtAuthCode.AcceptsReturn = True
        Me.txtAuthCode.AutoSize = False
        Me.txtAuthCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtAuthCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAuthCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuthCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAuthCode.Location = New System.Drawing.Point(104, 196)
        Me.txtAuthCode.MaxLength = 0
        Me.txtAuthCode.Name = "txtAuthCode"
        Me.txtAuthCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAuthCode.Size = New System.Drawing.Size(153, 19)
        Me.txtAuthCode.TabIndex = 41
        Me.txtAuthCode.Text = ""
        '
        'chbSendPC2ForCapture
        '
        Me.chbSendPC2ForCapture.BackColor = System.Drawing.SystemColors.Control
        Me.chbSendPC2ForCapture.Cursor = System.Windows.Forms.Cursors.Default
        Me.chbSendPC2ForCapture.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbSendPC2ForCapture.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chbSendPC2ForCapture.Location = New System.Drawing.Point(176, 296)
        Me.chbSendPC2ForCapture.Name = "chbSendPC2ForCapture"
        Me.chbSendPC2ForCapture.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chbSendPC2ForCapture.Size = New System.Drawing.Size(153, 18)
        Me.chbSendPC2ForCapture.TabIndex = 73
        Me.chbSendPC2ForCapture.Text = "Send PC2 For Capture"
        '
        'txtTax
        '
        Me.txtTax.AcceptsReturn = True
        Me.txtTax.AutoSize = False
        Me.txtTax.BackColor = System.Drawing.SystemColors.Window
        Me.txtTax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTax.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTax.Location = New System.Drawing.Point(360, 40)
        Me.txtTax.MaxLength = 0
        Me.txtTax.Name = "txtTax"
        Me.txtTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTax.Size = New System.Drawing.Size(129, 19)
        Me.txtTax.TabIndex = 39
        Me.txtTax.Text = ""
        '
        'txtTaxInd
        '
        Me.txtTaxInd.AcceptsReturn = True
        Me.txtTaxInd.AutoSize = False
        Me.txtTaxInd.BackColor = System.Drawing.SystemColors.Window
        Me.txtTaxInd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxInd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxInd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxInd.Location = New System.Drawing.Point(360, 16)
        Me.txtTaxInd.MaxLength = 0
        Me.txtTaxInd.Name = "txtTaxInd"
        Me.txtTaxInd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxInd.Size = New System.Drawing.Size(129, 19)
        Me.txtTaxInd.TabIndex = 38
        Me.txtTaxInd.Text = ""
        '
        'txtPCDestZip
        '
        Me.txtPCDestZip.AcceptsReturn = True
        Me.txtPCDestZip.AutoSize = False
        Me.txtPCDestZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCDestZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCDestZip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDestZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCDestZip.Location = New System.Drawing.Point(104, 204)
        Me.txtPCDestZip.MaxLength = 0
        Me.txtPCDestZip.Name = "txtPCDestZip"
        Me.txtPCDestZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCDestZip.Size = New System.Drawing.Size(129, 19)
        Me.txtPCDestZip.TabIndex = 37
        Me.txtPCDestZip.Text = ""
        '
        'txtPCOrderNum
        '
        Me.txtPCOrderNum.AcceptsReturn = True
        Me.txtPCOrderNum.AutoSize = False
        Me.txtPCOrderNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCOrderNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCOrderNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCOrderNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCOrderNum.Location = New System.Drawing.Point(104, 16)
        Me.txtPCOrderNum.MaxLength = 0
        Me.txtPCOrderNum.Name = "txtPCOrderNum"
        Me.txtPCOrderNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCOrderNum.Size = New System.Drawing.Size(129, 19)
        Me.txtPCOrderNum.TabIndex = 36
        Me.txtPCOrderNum.Text = ""
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(264, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(33, 17)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "Tax"
        '
        '_Label17_0
        '
        Me._Label17_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label17_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label17_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label17_0.Location = New System.Drawing.Point(264, 16)
        Me._Label17_0.Name = "_Label17_0"
        Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label17_0.Size = New System.Drawing.Size(73, 17)
        Me._Label17_0.TabIndex = 34
        Me._Label17_0.Text = "Tax Indicator"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(16, 204)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(57, 17)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "Zip Code"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(16, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(81, 17)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Order Number"
        '
        'txtShippingRef
        '
        Me.txtShippingRef.AcceptsReturn = True
        Me.txtShippingRef.AutoSize = False
        Me.txtShippingRef.BackColor = System.Drawing.SystemColors.Window
        Me.txtShippingRef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShippingRef.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShippingRef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShippingRef.Location = New System.Drawing.Point(104, 128)
        Me.txtShippingRef.MaxLength = 0
        Me.txtShippingRef.Name = "txtShippingRef"
        Me.txtShippingRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShippingRef.Size = New System.Drawing.Size(153, 19)
        Me.txtShippingRef.TabIndex = 25
        Me.txtShippingRef.Text = ""
        '
        'CopyTxRefNum
        '
        Me.CopyTxRefNum.BackColor = System.Drawing.SystemColors.Control
        Me.CopyTxRefNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.CopyTxRefNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyTxRefNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CopyTxRefNum.Location = New System.Drawing.Point(104, 176)
        Me.CopyTxRefNum.Name = "CopyTxRefNum"
        Me.CopyTxRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CopyTxRefNum.Size = New System.Drawing.Size(153, 20)
        Me.CopyTxRefNum.TabIndex = 22
        Me.CopyTxRefNum.Text = "Copy From Output"
        '
        'txtTxRefNum
        '
        Me.txtTxRefNum.AcceptsReturn = True
        Me.txtTxRefNum.AutoSize = False
        Me.txtTxRefNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtTxRefNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTxRefNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTxRefNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTxRefNum.Location = New System.Drawing.Point(104, 152)
        Me.txtTxRefNum.MaxLength = 0
        Me.txtTxRefNum.Name = "txtTxRefNum"
        Me.txtTxRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTxRefNum.Size = New System.Drawing.Size(153, 19)
        Me.txtTxRefNum.TabIndex = 21
        Me.txtTxRefNum.Text = ""
        '
        'ApplyButton
        '
        Me.ApplyButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ApplyButton.BackColor = System.Drawing.SystemColors.Control
        Me.ApplyButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ApplyButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ApplyButton.Location = New System.Drawing.Point(488, 412)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ApplyButton.TabIndex = 19
        Me.ApplyButton.Text = "Apply"
        '
        'txtExpDate
        '
        Me.txtExpDate.AcceptsReturn = True
        Me.txtExpDate.AutoSize = False
        Me.txtExpDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtExpDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExpDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExpDate.Location = New System.Drawing.Point(104, 68)
        Me.txtExpDate.MaxLength = 0
        Me.txtExpDate.Name = "txtExpDate"
        Me.txtExpDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExpDate.Size = New System.Drawing.Size(153, 19)
        Me.txtExpDate.TabIndex = 13
        Me.txtExpDate.Text = ""
        '
        'txtBIN
        '
        Me.txtBIN.AcceptsReturn = True
        Me.txtBIN.AutoSize = False
        Me.txtBIN.BackColor = System.Drawing.SystemColors.Window
        Me.txtBIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBIN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBIN.Location = New System.Drawing.Point(104, 28)
        Me.txtBIN.MaxLength = 0
        Me.txtBIN.Name = "txtBIN"
        Me.txtBIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBIN.Size = New System.Drawing.Size(153, 19)
        Me.txtBIN.TabIndex = 12
        Me.txtBIN.Text = ""
        '
        'txtMerchantID
        '
        Me.txtMerchantID.AcceptsReturn = True
        Me.txtMerchantID.AutoSize = False
        Me.txtMerchantID.BackColor = System.Drawing.SystemColors.Window
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
