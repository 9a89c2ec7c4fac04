Imports System.Windows.Forms
Imports Dorvelio.SDK

Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.Label24.Size = New System.Drawing.Size(89, 17)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Transaction Type"
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(72, 17)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Amount"
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 216)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(88, 17)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Mail Order Num"
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(81, 17)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Auth Code"
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(81, 17)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Shipping Ref"
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(89, 17)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Order ID"
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "txRefNum"
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Expiration Date"
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Bin"
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Account Number"
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Merchant ID"
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.pageMain)
        Me.TabControl1.Controls.Add(Me.pageAddress)
        Me.TabControl1.Controls.Add(Me.pageFlex)
        Me.TabControl1.Controls.Add(Me.pagePCard)
        Me.TabControl1.Controls.Add(Me.pageProfiles)
        Me.TabControl1.Controls.Add(Me.pageECP)
        Me.TabControl1.Controls.Add(Me.pageSwitchSolo)
        Me.TabControl1.Controls.Add(Me.pageVBV)
        Me.TabControl1.Controls.Add(Me.pageAmex)
        Me.TabControl1.Controls.Add(Me.pageBML)
        Me.TabControl1.Controls.Add(Me.pagePC3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(560, 396)
        Me.TabControl1.TabIndex = 82
        Me.pageMain.Controls.Add(Me.txtEUDDBankSortCode)
        Me.pageMain.Controls.Add(Me.Label37)
        Me.pageMain.Controls.Add(Me.Label117)
        Me.pageMain.Controls.Add(Me.txtBillerReferenceNumber)
        Me.pageMain.Controls.Add(Me.Label115)
        Me.pageMain.Controls.Add(Me.txtCurrencyExp)
        Me.pageMain.Controls.Add(Me.Label114)
        Me.pageMain.Controls.Add(Me.txtTerminalID)
        Me.pageMain.Controls.Add(Me.cmbCardBrand)
        Me.pageMain.Controls.Add(Me.Label55)
        Me.pageMain.Controls.Add(Me.cmbIndustryType)
        Me.pageMain.Controls.Add(Me.Label29)
        Me.pageMain.Controls.Add(Me.txtMessageType)
        Me.pageMain.Controls.Add(Me.Label27)
        Me.pageMain.Controls.Add(Me.Label2)
        Me.pageMain.Controls.Add(Me.chbAutoIncrementOrderID)
        Me.pageMain.Controls.Add(Me.txtTransactionType)
        Me.pageMain.Controls.Add(Me.Label1)
        Me.pageMain.Controls.Add(Me.Label22)
        Me.pageMain.Controls.Add(Me.Label23)
        Me.pageMain.Controls.Add(Me.Label10)
        Me.pageMain.Controls.Add(Me.Label24)
        Me.pageMain.Controls.Add(Me.Label11)
        Me.pageMain.Controls.Add(Me.txtAccountNum)
        Me.pageMain.Controls.Add(Me.Label26)
        Me.pageMain.Controls.Add(Me.Label3)
        Me.pageMain.Controls.Add(Me.Label4)
        Me.pageMain.Controls.Add(Me.Label36)
        Me.pageMain.Controls.Add(Me.txtAmount)
        Me.pageMain.Controls.Add(Me.txtTxRefNum)
        Me.pageMain.Controls.Add(Me.txtEmail)
        Me.pageMain.Controls.Add(Me.Label119)
        Me.pageMain.Controls.Add(Me.txtCustomerPhone)
        Me.pageMain.Controls.Add(Me.txtShippingRef)
        Me.pageMain.Controls.Add(Me.txtMailOrderNum)
        Me.pageMain.Controls.Add(Me.CopyTxRefNum)
        Me.pageMain.Controls.Add(Me.txtCardSecValInd)
        Me.pageMain.Controls.Add(Me.txtOrderID)
        Me.pageMain.Controls.Add(Me.txtExpDate)
        Me.pageMain.Controls.Add(Me.txtTraceNumber)
        Me.pageMain.Controls.Add(Me.Label12)
        Me.pageMain.Controls.Add(Me.chbUseRetry)
        Me.pageMain.Controls.Add(Me.txtBIN)
        Me.pageMain.Controls.Add(Me.Label25)
        Me.pageMain.Controls.Add(Me.txtCardSecVal)
        Me.pageMain.Controls.Add(Me.txtMerchantID)
        Me.pageMain.Controls.Add(Me.Label28)
        Me.pageMain.Controls.Add(Me.chbUseTransactionType)
        Me.pageMain.Controls.Add(Me.txtAuthCode)
        Me.pageMain.Controls.Add(Me.chbUseCurrencyCode)
        Me.pageMain.Controls.Add(Me.txtCurrencyCode)
        Me.pageMain.Controls.Add(Me.Label19)
        Me.pageMain.Location = New System.Drawing.Point(4, 42)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Size = New System.Drawing.Size(552, 350)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main"
        Me.txtEUDDBankSortCode.Location = New System.Drawing.Point(381, 278)
        Me.txtEUDDBankSortCode.Name = "txtEUDDBankSortCode"
        Me.txtEUDDBankSortCode.Size = New System.Drawing.Size(163, 20)
        Me.txtEUDDBankSortCode.TabIndex = 96
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(263, 281)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(112, 14)
        Me.Label37.TabIndex = 95
        Me.Label37.Text = "EUDD Bank Sort Code"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(296, 124)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(88, 28)
        Me.Label117.TabIndex = 93
        Me.Label117.Text = "Biller Reference Number"
        Me.txtBillerReferenceNumber.AcceptsReturn = True
        Me.txtBillerReferenceNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtBillerReferenceNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBillerReferenceNumber.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillerReferenceNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBillerReferenceNumber.Location = New System.Drawing.Point(392, 124)
        Me.txtBillerReferenceNumber.MaxLength = 0
        Me.txtBillerReferenceNumber.Name = "txtBillerReferenceNumber"
        Me.txtBillerReferenceNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBillerReferenceNumber.Size = New System.Drawing.Size(153, 20)
        Me.txtBillerReferenceNumber.TabIndex = 94
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(407, 188)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(83, 17)
        Me.Label115.TabIndex = 92
        Me.Label115.Text = "Currency Exp."
        Me.txtCurrencyExp.AcceptsReturn = True
        Me.txtCurrencyExp.BackColor = System.Drawing.SystemColors.Window
        Me.txtCurrencyExp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCurrencyExp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrencyExp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCurrencyExp.Location = New System.Drawing.Point(495, 188)
        Me.txtCurrencyExp.MaxLength = 0
        Me.txtCurrencyExp.Name = "txtCurrencyExp"
        Me.txtCurrencyExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCurrencyExp.Size = New System.Drawing.Size(49, 20)
        Me.txtCurrencyExp.TabIndex = 91
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(296, 96)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(88, 17)
        Me.Label114.TabIndex = 89
        Me.Label114.Text = "Terminal ID"
        Me.txtTerminalID.AcceptsReturn = True
        Me.txtTerminalID.BackColor = System.Drawing.SystemColors.Window
        Me.txtTerminalID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTerminalID.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerminalID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTerminalID.Location = New System.Drawing.Point(392, 96)
        Me.txtTerminalID.MaxLength = 0
        Me.txtTerminalID.Name = "txtTerminalID"
        Me.txtTerminalID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTerminalID.Size = New System.Drawing.Size(153, 20)
        Me.txtTerminalID.TabIndex = 90
        Me.cmbCardBrand.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCardBrand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCardBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardBrand.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardBrand.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCardBrand.Items.AddRange(New Object() {"SW", "ED", "EC", "BL", "DP"})
        Me.cmbCardBrand.Location = New System.Drawing.Point(392, 64)
        Me.cmbCardBrand.Name = "cmbCardBrand"
        Me.cmbCardBrand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCardBrand.Size = New System.Drawing.Size(97, 22)
        Me.cmbCardBrand.TabIndex = 88
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(296, 64)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(80, 17)
        Me.Label55.TabIndex = 87
        Me.Label55.Text = "Card Brand"
        Me.cmbIndustryType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIndustryType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIndustryType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIndustryType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIndustryType.Location = New System.Drawing.Point(392, 8)
        Me.cmbIndustryType.Name = "cmbIndustryType"
        Me.cmbIndustryType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIndustryType.Size = New System.Drawing.Size(97, 22)
        Me.cmbIndustryType.TabIndex = 86
        Me.cmbIndustryType.Text = "EC"
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(296, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(88, 17)
        Me.Label29.TabIndex = 84
        Me.Label29.Text = "Message Type"
        Me.txtMessageType.AcceptsReturn = True
        Me.txtMessageType.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessageType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMessageType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessageType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMessageType.Location = New System.Drawing.Point(392, 36)
        Me.txtMessageType.MaxLength = 0
        Me.txtMessageType.Name = "txtMessageType"
        Me.txtMessageType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMessageType.Size = New System.Drawing.Size(153, 20)
        Me.txtMessageType.TabIndex = 85
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(296, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(80, 17)
        Me.Label27.TabIndex = 82
        Me.Label27.Text = "Industry Type"
        Me.pageAddress.Controls.Add(Me.txtAVSCountryCode)
        Me.pageAddress.Controls.Add(Me.Label116)
        Me.pageAddress.Controls.Add(Me.Label100)
        Me.pageAddress.Controls.Add(Me.txtPhoneNum)
        Me.pageAddress.Controls.Add(Me.Label8)
        Me.pageAddress.Controls.Add(Me.txtZip)
        Me.pageAddress.Controls.Add(Me.Label9)
        Me.pageAddress.Controls.Add(Me.Label7)
        Me.pageAddress.Controls.Add(Me.txtState)
        Me.pageAddress.Controls.Add(Me.txtCity)
        Me.pageAddress.Controls.Add(Me.Label5)
        Me.pageAddress.Controls.Add(Me.Label6)
        Me.pageAddress.Controls.Add(Me.txtAddress2)
        Me.pageAddress.Controls.Add(Me.txtAddress)
        Me.pageAddress.Controls.Add(Me.txtName)
        Me.pageAddress.Location = New System.Drawing.Point(4, 42)
        Me.pageAddress.Name = "pageAddress"
        Me.pageAddress.Size = New System.Drawing.Size(552, 350)
        Me.pageAddress.TabIndex = 10
        Me.pageAddress.Text = "Cardholder"
        Me.txtAVSCountryCode.AcceptsReturn = True
        Me.txtAVSCountryCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSCountryCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSCountryCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSCountryCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSCountryCode.Location = New System.Drawing.Point(112, 152)
        Me.txtAVSCountryCode.MaxLength = 0
        Me.txtAVSCountryCode.Name = "txtAVSCountryCode"
        Me.txtAVSCountryCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSCountryCode.Size = New System.Drawing.Size(65, 20)
        Me.txtAVSCountryCode.TabIndex = 105
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(16, 152)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(80, 17)
        Me.Label116.TabIndex = 104
        Me.Label116.Text = "Country Code"
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(16, 178)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(49, 17)
        Me.Label100.TabIndex = 102
        Me.Label100.Text = "Phone"
        Me.txtPhoneNum.AcceptsReturn = True
        Me.txtPhoneNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtPhoneNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhoneNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhoneNum.Location = New System.Drawing.Point(112, 176)
        Me.txtPhoneNum.MaxLength = 0
        Me.txtPhoneNum.Name = "txtPhoneNum"
        Me.txtPhoneNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneNum.Size = New System.Drawing.Size(153, 20)
        Me.txtPhoneNum.TabIndex = 103
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "State"
        Me.txtZip.AcceptsReturn = True
        Me.txtZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZip.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZip.Location = New System.Drawing.Point(112, 128)
        Me.txtZip.MaxLength = 0
        Me.txtZip.Name = "txtZip"
        Me.txtZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtZip.Size = New System.Drawing.Size(65, 20)
        Me.txtZip.TabIndex = 100
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(16, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(25, 17)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "Zip"
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(25, 17)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "City"
        Me.txtState.AcceptsReturn = True
        Me.txtState.BackColor = System.Drawing.SystemColors.Window
        Me.txtState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtState.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtState.Location = New System.Drawing.Point(112, 104)
        Me.txtState.MaxLength = 0
        Me.txtState.Name = "txtState"
        Me.txtState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtState.Size = New System.Drawing.Size(33, 20)
        Me.txtState.TabIndex = 99
        Me.txtCity.AcceptsReturn = True
        Me.txtCity.BackColor = System.Drawing.SystemColors.Window
        Me.txtCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCity.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCity.Location = New System.Drawing.Point(112, 80)
        Me.txtCity.MaxLength = 0
        Me.txtCity.Name = "txtCity"
        Me.txtCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCity.Size = New System.Drawing.Size(153, 20)
        Me.txtCity.TabIndex = 98
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(16, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Name"
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(49, 17)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "Address"
        Me.txtAddress2.AcceptsReturn = True
        Me.txtAddress2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress2.Location = New System.Drawing.Point(112, 56)
        Me.txtAddress2.MaxLength = 0
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress2.Size = New System.Drawing.Size(153, 20)
        Me.txtAddress2.TabIndex = 101
        Me.txtAddress.AcceptsReturn = True
        Me.txtAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAddress.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAddress.Location = New System.Drawing.Point(112, 32)
        Me.txtAddress.MaxLength = 0
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAddress.Size = New System.Drawing.Size(153, 20)
        Me.txtAddress.TabIndex = 97
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(112, 8)
        Me.txtName.MaxLength = 0
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(153, 20)
        Me.txtName.TabIndex = 96
        Me.pageFlex.Controls.Add(Me.Frame8)
        Me.pageFlex.Controls.Add(Me.cmbAutoAuthInd)
        Me.pageFlex.Controls.Add(Me.cmbPartialRedemptionInd)
        Me.pageFlex.Controls.Add(Me.cmbBatchFlexAction)
        Me.pageFlex.Controls.Add(Me.cmbFlexAction)
        Me.pageFlex.Controls.Add(Me.txtStartAccountNumber)
        Me.pageFlex.Controls.Add(Me.txtActivationCount)
        Me.pageFlex.Controls.Add(Me.txtSequenceNumber)
        Me.pageFlex.Controls.Add(Me.lblStandAlone)
        Me.pageFlex.Controls.Add(Me.Label40)
        Me.pageFlex.Controls.Add(Me.Label42)
        Me.pageFlex.Controls.Add(Me.Label43)
        Me.pageFlex.Controls.Add(Me.lblFlexAction)
        Me.pageFlex.Controls.Add(Me.Label41)
        Me.pageFlex.Controls.Add(Me.Label44)
        Me.pageFlex.Controls.Add(Me.Label45)
        Me.pageFlex.Controls.Add(Me.Label46)
        Me.pageFlex.Location = New System.Drawing.Point(4, 23)
        Me.pageFlex.Name = "pageFlex"
        Me.pageFlex.Size = New System.Drawing.Size(552, 369)
        Me.pageFlex.TabIndex = 1
        Me.pageFlex.Text = "Flex Cache"
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(0, 148)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(544, 4)
        Me.Frame8.TabIndex = 30
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Frame8"
        Me.cmbAutoAuthInd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbAutoAuthInd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbAutoAuthInd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAutoAuthInd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbAutoAuthInd.Location = New System.Drawing.Point(288, 68)
        Me.cmbAutoAuthInd.Name = "cmbAutoAuthInd"
        Me.cmbAutoAuthInd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbAutoAuthInd.Size = New System.Drawing.Size(97, 22)
        Me.cmbAutoAuthInd.TabIndex = 29
        Me.cmbPartialRedemptionInd.BackColor = System.Drawing.SystemColors.Window
        Me.cmbPartialRedemptionInd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPartialRedemptionInd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPartialRedemptionInd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbPartialRedemptionInd.Location = New System.Drawing.Point(288, 96)
        Me.cmbPartialRedemptionInd.Name = "cmbPartialRedemptionInd"
        Me.cmbPartialRedemptionInd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbPartialRedemptionInd.Size = New System.Drawing.Size(96, 22)
        Me.cmbPartialRedemptionInd.TabIndex = 28
        Me.cmbBatchFlexAction.BackColor = System.Drawing.SystemColors.Window
        Me.cmbBatchFlexAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbBatchFlexAction.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBatchFlexAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbBatchFlexAction.Location = New System.Drawing.Point(288, 212)
        Me.cmbBatchFlexAction.Name = "cmbBatchFlexAction"
        Me.cmbBatchFlexAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbBatchFlexAction.Size = New System.Drawing.Size(97, 22)
        Me.cmbBatchFlexAction.TabIndex = 27
        Me.cmbFlexAction.BackColor = System.Drawing.SystemColors.Window
        Me.cmbFlexAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFlexAction.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFlexAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbFlexAction.Location = New System.Drawing.Point(288, 40)
        Me.cmbFlexAction.Name = "cmbFlexAction"
        Me.cmbFlexAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbFlexAction.Size = New System.Drawing.Size(97, 22)
        Me.cmbFlexAction.TabIndex = 26
        Me.txtStartAccountNumber.AcceptsReturn = True
        Me.txtStartAccountNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtStartAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStartAccountNumber.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStartAccountNumber.Location = New System.Drawing.Point(288, 240)
        Me.txtStartAccountNumber.MaxLength = 0
        Me.txtStartAccountNumber.Name = "txtStartAccountNumber"
        Me.txtStartAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStartAccountNumber.Size = New System.Drawing.Size(97, 20)
        Me.txtStartAccountNumber.TabIndex = 25
        Me.txtActivationCount.AcceptsReturn = True
        Me.txtActivationCount.BackColor = System.Drawing.SystemColors.Window
        Me.txtActivationCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtActivationCount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtActivationCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtActivationCount.Location = New System.Drawing.Point(288, 264)
        Me.txtActivationCount.MaxLength = 0
        Me.txtActivationCount.Name = "txtActivationCount"
        Me.txtActivationCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtActivationCount.Size = New System.Drawing.Size(97, 20)
        Me.txtActivationCount.TabIndex = 24
        Me.txtSequenceNumber.AcceptsReturn = True
        Me.txtSequenceNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtSequenceNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSequenceNumber.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSequenceNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSequenceNumber.Location = New System.Drawing.Point(288, 288)
        Me.txtSequenceNumber.MaxLength = 0
        Me.txtSequenceNumber.Name = "txtSequenceNumber"
        Me.txtSequenceNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSequenceNumber.Size = New System.Drawing.Size(97, 20)
        Me.txtSequenceNumber.TabIndex = 23
        Me.lblStandAlone.BackColor = System.Drawing.SystemColors.Control
        Me.lblStandAlone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStandAlone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStandAlone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblStandAlone.Location = New System.Drawing.Point(96, 20)
        Me.lblStandAlone.Name = "lblStandAlone"
        Me.lblStandAlone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStandAlone.Size = New System.Drawing.Size(297, 16)
        Me.lblStandAlone.TabIndex = 40
        Me.lblStandAlone.Text = "Stand Alone Request"
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(96, 188)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(297, 25)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "Batch Request"
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(96, 68)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(193, 17)
        Me.Label42.TabIndex = 38
        Me.Label42.Text = "Automatic Authorization Ind (optional)"
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(96, 96)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(176, 17)
        Me.Label43.TabIndex = 37
        Me.Label43.Text = "Partial Redemption Ind (optional)"
        Me.lblFlexAction.BackColor = System.Drawing.SystemColors.Control
        Me.lblFlexAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlexAction.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlexAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlexAction.Location = New System.Drawing.Point(96, 40)
        Me.lblFlexAction.Name = "lblFlexAction"
        Me.lblFlexAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlexAction.Size = New System.Drawing.Size(73, 17)
        Me.lblFlexAction.TabIndex = 36
        Me.lblFlexAction.Text = "Flex Action"
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(96, 212)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(105, 17)
        Me.Label41.TabIndex = 35
        Me.Label41.Text = "Flex Action"
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(96, 240)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(121, 17)
        Me.Label44.TabIndex = 34
        Me.Label44.Text = "Start Account Number"
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(96, 268)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(137, 17)
        Me.Label45.TabIndex = 33
        Me.Label45.Text = "Activation Count"
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(96, 296)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(145, 17)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Sequence Number"
        Me.pagePCard.Controls.Add(Me.txtPCDestState)
        Me.pagePCard.Controls.Add(Me.Label50)
        Me.pagePCard.Controls.Add(Me.txtPCDestCity)
        Me.pagePCard.Controls.Add(Me.Label49)
        Me.pagePCard.Controls.Add(Me.txtPCDestAddress2)
        Me.pagePCard.Controls.Add(Me.Label48)
        Me.pagePCard.Controls.Add(Me.txtPCDestAddress1)
        Me.pagePCard.Controls.Add(Me.Label47)
        Me.pagePCard.Controls.Add(Me.txtPCDestName)
        Me.pagePCard.Controls.Add(Me.Label39)
        Me.pagePCard.Controls.Add(Me.Label15)
        Me.pagePCard.Controls.Add(Me.txtPCDestZip)
        Me.pagePCard.Controls.Add(Me.chbSendPC2ForCapture)
        Me.pagePCard.Controls.Add(Me._Label17_0)
        Me.pagePCard.Controls.Add(Me.txtPCOrderNum)
        Me.pagePCard.Controls.Add(Me.txtTax)
        Me.pagePCard.Controls.Add(Me.txtTaxInd)
        Me.pagePCard.Controls.Add(Me.Label16)
        Me.pagePCard.Controls.Add(Me.Label18)
        Me.pagePCard.Location = New System.Drawing.Point(4, 23)
        Me.pagePCard.Name = "pagePCard"
        Me.pagePCard.Size = New System.Drawing.Size(552, 369)
        Me.pagePCard.TabIndex = 2
        Me.pagePCard.Text = "Purchase Card 2"
        Me.txtPCDestState.AcceptsReturn = True
        Me.txtPCDestState.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCDestState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCDestState.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDestState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCDestState.Location = New System.Drawing.Point(104, 176)
        Me.txtPCDestState.MaxLength = 0
        Me.txtPCDestState.Name = "txtPCDestState"
        Me.txtPCDestState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCDestState.Size = New System.Drawing.Size(129, 20)
        Me.txtPCDestState.TabIndex = 83
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(16, 176)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(57, 17)
        Me.Label50.TabIndex = 82
        Me.Label50.Text = "State"
        Me.txtPCDestCity.AcceptsReturn = True
        Me.txtPCDestCity.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCDestCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCDestCity.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDestCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCDestCity.Location = New System.Drawing.Point(104, 148)
        Me.txtPCDestCity.MaxLength = 0
        Me.txtPCDestCity.Name = "txtPCDestCity"
        Me.txtPCDestCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCDestCity.Size = New System.Drawing.Size(129, 20)
        Me.txtPCDestCity.TabIndex = 81
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(16, 148)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(57, 17)
        Me.Label49.TabIndex = 80
        Me.Label49.Text = "City"
        Me.txtPCDestAddress2.AcceptsReturn = True
        Me.txtPCDestAddress2.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCDestAddress2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCDestAddress2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDestAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCDestAddress2.Location = New System.Drawing.Point(104, 120)
        Me.txtPCDestAddress2.MaxLength = 0
        Me.txtPCDestAddress2.Name = "txtPCDestAddress2"
        Me.txtPCDestAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCDestAddress2.Size = New System.Drawing.Size(129, 20)
        Me.txtPCDestAddress2.TabIndex = 79
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(16, 120)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(57, 17)
        Me.Label48.TabIndex = 78
        Me.Label48.Text = "Address 2"
        Me.txtPCDestAddress1.AcceptsReturn = True
        Me.txtPCDestAddress1.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCDestAddress1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCDestAddress1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDestAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCDestAddress1.Location = New System.Drawing.Point(104, 92)
        Me.txtPCDestAddress1.MaxLength = 0
        Me.txtPCDestAddress1.Name = "txtPCDestAddress1"
        Me.txtPCDestAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region
End Class
