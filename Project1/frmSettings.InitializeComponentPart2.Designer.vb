Option Strict Off
Option Explicit On

Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.txtMerchantID.BackColor = System.Drawing.SystemColors.Window
        Me.txtMerchantID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMerchantID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMerchantID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMerchantID.Location = New System.Drawing.Point(104, 8)
        Me.txtMerchantID.MaxLength = 0
        Me.txtMerchantID.Name = "txtMerchantID"
        Me.txtMerchantID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMerchantID.Size = New System.Drawing.Size(153, 19)
        Me.txtMerchantID.TabIndex = 11
        Me.txtMerchantID.Text = ""
        Me.CancelButton_Renamed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton_Renamed.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton_Renamed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(408, 412)
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.CancelButton_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton_Renamed.TabIndex = 1
        Me.CancelButton_Renamed.Text = "Cancel"
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(328, 412)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "OK"
        Me.txtBCRtNum.AcceptsReturn = True
        Me.txtBCRtNum.AutoSize = False
        Me.txtBCRtNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtBCRtNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBCRtNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCRtNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBCRtNum.Location = New System.Drawing.Point(280, 92)
        Me.txtBCRtNum.MaxLength = 0
        Me.txtBCRtNum.Name = "txtBCRtNum"
        Me.txtBCRtNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBCRtNum.Size = New System.Drawing.Size(97, 19)
        Me.txtBCRtNum.TabIndex = 29
        Me.txtBCRtNum.Text = ""
        Me.txtCheckDDA.AcceptsReturn = True
        Me.txtCheckDDA.AutoSize = False
        Me.txtCheckDDA.BackColor = System.Drawing.SystemColors.Window
        Me.txtCheckDDA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCheckDDA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheckDDA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheckDDA.Location = New System.Drawing.Point(280, 44)
        Me.txtCheckDDA.MaxLength = 0
        Me.txtCheckDDA.Name = "txtCheckDDA"
        Me.txtCheckDDA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCheckDDA.Size = New System.Drawing.Size(97, 20)
        Me.txtCheckDDA.TabIndex = 27
        Me.txtCheckDDA.Text = ""
        Me._Label14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label14_0.Location = New System.Drawing.Point(144, 92)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(96, 17)
        Me._Label14_0.TabIndex = 30
        Me._Label14_0.Text = "Routing Number"
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(144, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(73, 17)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Check DDA"
        Me.txtXID.AcceptsReturn = True
        Me.txtXID.AutoSize = False
        Me.txtXID.BackColor = System.Drawing.SystemColors.Window
        Me.txtXID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtXID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXID.Location = New System.Drawing.Point(88, 8)
        Me.txtXID.MaxLength = 0
        Me.txtXID.Name = "txtXID"
        Me.txtXID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXID.Size = New System.Drawing.Size(153, 19)
        Me.txtXID.TabIndex = 69
        Me.txtXID.Text = ""
        Me.txtCAVV.AcceptsReturn = True
        Me.txtCAVV.AutoSize = False
        Me.txtCAVV.BackColor = System.Drawing.SystemColors.Window
        Me.txtCAVV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCAVV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAVV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCAVV.Location = New System.Drawing.Point(88, 32)
        Me.txtCAVV.MaxLength = 0
        Me.txtCAVV.Name = "txtCAVV"
        Me.txtCAVV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCAVV.Size = New System.Drawing.Size(153, 19)
        Me.txtCAVV.TabIndex = 68
        Me.txtCAVV.Text = ""
        Me.txtMCAAV.AcceptsReturn = True
        Me.txtMCAAV.AutoSize = False
        Me.txtMCAAV.BackColor = System.Drawing.SystemColors.Window
        Me.txtMCAAV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMCAAV.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCAAV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMCAAV.Location = New System.Drawing.Point(352, 8)
        Me.txtMCAAV.MaxLength = 0
        Me.txtMCAAV.Name = "txtMCAAV"
        Me.txtMCAAV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMCAAV.Size = New System.Drawing.Size(150, 19)
        Me.txtMCAAV.TabIndex = 67
        Me.txtMCAAV.Text = ""
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(272, 8)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(57, 17)
        Me.Label31.TabIndex = 72
        Me.Label31.Text = "MC AAV"
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(24, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(41, 17)
        Me.Label30.TabIndex = 71
        Me.Label30.Text = "CAVV"
        Me._Label29_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label29_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label29_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label29_0.Location = New System.Drawing.Point(24, 8)
        Me._Label29_0.Name = "_Label29_0"
        Me._Label29_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_0.Size = New System.Drawing.Size(41, 17)
        Me._Label29_0.TabIndex = 70
        Me._Label29_0.Text = "XID"
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(8, 276)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(41, 17)
        Me.Label36.TabIndex = 65
        Me.Label36.Text = "Email"
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(408, 260)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(81, 17)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Trace Number"
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(8, 256)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(96, 17)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Card Sec Val / Ind"
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(408, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(83, 17)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "Currency Code"
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(408, 232)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(89, 17)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "Transaction Type"
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(8, 240)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(72, 17)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Amount"
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 216)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(88, 17)
        Me.Label22.TabIndex = 47
        Me.Label22.Text = "Mail Order Num"
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(8, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(81, 17)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Auth Code"
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(81, 17)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Shipping Ref"
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(89, 17)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Order ID"
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "txRefNum"
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Expiration Date"
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(81, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Bin"
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Account Number"
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Merchant ID"
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.pageMain.Controls.Add(Me.Label118)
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
        Me.txtEUDDBankSortCode.Location = New System.Drawing.Point(392, 284)
        Me.txtEUDDBankSortCode.Name = "txtEUDDBankSortCode"
        Me.txtEUDDBankSortCode.Size = New System.Drawing.Size(152, 20)
        Me.txtEUDDBankSortCode.TabIndex = 96
        Me.txtEUDDBankSortCode.Text = "TextBox1"
        Me.Label118.Location = New System.Drawing.Point(272, 288)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(120, 16)
        Me.Label118.TabIndex = 95
        Me.Label118.Text = "EUDD Bank Sort Code"
        Me.Label117.BackColor = System.Drawing.SystemColors.Control
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label117.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(296, 124)
        Me.Label117.Name = "Label117"
        Me.Label117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label117.Size = New System.Drawing.Size(88, 28)
        Me.Label117.TabIndex = 93
        Me.Label117.Text = "Biller Reference Number"
        Me.txtBillerReferenceNumber.AcceptsReturn = True
        Me.txtBillerReferenceNumber.AutoSize = False
        Me.txtBillerReferenceNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtBillerReferenceNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBillerReferenceNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillerReferenceNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBillerReferenceNumber.Location = New System.Drawing.Point(392, 124)
        Me.txtBillerReferenceNumber.MaxLength = 0
        Me.txtBillerReferenceNumber.Name = "txtBillerReferenceNumber"
        Me.txtBillerReferenceNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBillerReferenceNumber.Size = New System.Drawing.Size(153, 19)
        Me.txtBillerReferenceNumber.TabIndex = 94
        Me.txtBillerReferenceNumber.Text = ""
        Me.Label115.BackColor = System.Drawing.SystemColors.Control
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label115.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(408, 192)
        Me.Label115.Name = "Label115"
        Me.Label115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label115.Size = New System.Drawing.Size(83, 17)
        Me.Label115.TabIndex = 92
        Me.Label115.Text = "Currency Exp."
        Me.txtCurrencyExp.AcceptsReturn = True
        Me.txtCurrencyExp.AutoSize = False
        Me.txtCurrencyExp.BackColor = System.Drawing.SystemColors.Window
        Me.txtCurrencyExp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCurrencyExp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrencyExp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCurrencyExp.Location = New System.Drawing.Point(496, 192)
        Me.txtCurrencyExp.MaxLength = 0
        Me.txtCurrencyExp.Name = "txtCurrencyExp"
        Me.txtCurrencyExp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCurrencyExp.Size = New System.Drawing.Size(49, 19)
        Me.txtCurrencyExp.TabIndex = 91
        Me.txtCurrencyExp.Text = ""
        Me.Label114.BackColor = System.Drawing.SystemColors.Control
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(296, 96)
        Me.Label114.Name = "Label114"
        Me.Label114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label114.Size = New System.Drawing.Size(88, 17)
        Me.Label114.TabIndex = 89
        Me.Label114.Text = "Terminal ID"
        Me.txtTerminalID.AcceptsReturn = True
        Me.txtTerminalID.AutoSize = False
        Me.txtTerminalID.BackColor = System.Drawing.SystemColors.Window
        Me.txtTerminalID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTerminalID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerminalID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTerminalID.Location = New System.Drawing.Point(392, 96)
        Me.txtTerminalID.MaxLength = 0
        Me.txtTerminalID.Name = "txtTerminalID"
        Me.txtTerminalID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTerminalID.Size = New System.Drawing.Size(153, 19)
        Me.txtTerminalID.TabIndex = 90
        Me.txtTerminalID.Text = ""
        Me.cmbCardBrand.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCardBrand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCardBrand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCardBrand.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCardBrand.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCardBrand.Items.AddRange(New Object() {"SW", "ED", "EC", "BL", "DP"})
        Me.cmbCardBrand.Location = New System.Drawing.Point(392, 64)
        Me.cmbCardBrand.Name = "cmbCardBrand"
        Me.cmbCardBrand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCardBrand.Size = New System.Drawing.Size(97, 22)
        Me.cmbCardBrand.TabIndex = 88
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(296, 64)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(80, 17)
        Me.Label55.TabIndex = 87
        Me.Label55.Text = "Card Brand"
        Me.cmbIndustryType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbIndustryType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbIndustryType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIndustryType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbIndustryType.Location = New System.Drawing.Point(392, 8)
        Me.cmbIndustryType.Name = "cmbIndustryType"
        Me.cmbIndustryType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbIndustryType.Size = New System.Drawing.Size(97, 22)
        Me.cmbIndustryType.TabIndex = 86
        Me.cmbIndustryType.Text = "EC"
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(296, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(88, 17)
        Me.Label29.TabIndex = 84
        Me.Label29.Text = "Message Type"
        Me.txtMessageType.AcceptsReturn = True
        Me.txtMessageType.AutoSize = False
        Me.txtMessageType.BackColor = System.Drawing.SystemColors.Window
        Me.txtMessageType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMessageType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessageType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMessageType.Location = New System.Drawing.Point(392, 36)
        Me.txtMessageType.MaxLength = 0
        Me.txtMessageType.Name = "txtMessageType"
        Me.txtMessageType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMessageType.Size = New System.Drawing.Size(153, 19)
        Me.txtMessageType.TabIndex = 85
        Me.txtMessageType.Text = ""
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.pageAddress.Controls.Add(Me.txtPhone)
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
        Me.txtAVSCountryCode.AutoSize = False
        Me.txtAVSCountryCode.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSCountryCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSCountryCode.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSCountryCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSCountryCode.Location = New System.Drawing.Point(112, 152)
        Me.txtAVSCountryCode.MaxLength = 0
        Me.txtAVSCountryCode.Name = "txtAVSCountryCode"
        Me.txtAVSCountryCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSCountryCode.Size = New System.Drawing.Size(65, 19)
        Me.txtAVSCountryCode.TabIndex = 105
        Me.txtAVSCountryCode.Text = ""
        Me.Label116.BackColor = System.Drawing.SystemColors.Control
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(16, 152)
        Me.Label116.Name = "Label116"
        Me.Label116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label116.Size = New System.Drawing.Size(80, 17)
        Me.Label116.TabIndex = 104
        Me.Label116.Text = "Country Code"
        Me.Label100.BackColor = System.Drawing.SystemColors.Control
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(16, 184)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(49, 17)
        Me.Label100.TabIndex = 102
        Me.Label100.Text = "Phone"
        Me.txtPhone.AcceptsReturn = True
    End Sub
	
End Class
