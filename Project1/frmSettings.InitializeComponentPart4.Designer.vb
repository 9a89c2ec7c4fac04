Partial Class frmSettings
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		
		'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		Label35.BackColor = System.Drawing.SystemColors.Control
		Label35.Cursor = System.Windows.Forms.Cursors.Default
		Label35.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Label35.Location = New System.Drawing.Point(144, 200)
		Label35.Name = "Label35"
		Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label35.Size = New System.Drawing.Size(145, 17)
		Label35.TabIndex = 26
		Label35.Text = "CRUD Operation"
		Label38.BackColor = System.Drawing.SystemColors.Control
		Label38.Cursor = System.Windows.Forms.Cursors.Default
		Label38.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Label38.Location = New System.Drawing.Point(144, 224)
		Label38.Name = "Label38"
		Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label38.Size = New System.Drawing.Size(161, 17)
		Label38.TabIndex = 25
		Label38.Text = "Customer Account Type"
		Label33.BackColor = System.Drawing.SystemColors.Control
		Label33.Cursor = System.Windows.Forms.Cursors.Default
		Label33.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Label33.Location = New System.Drawing.Point(112, 48)
		Label33.Name = "Label33"
		Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label33.Size = New System.Drawing.Size(177, 17)
		Label33.TabIndex = 22
		Label33.Text = "Customer Ref #"
		Label32.BackColor = System.Drawing.SystemColors.Control
		Label32.Cursor = System.Windows.Forms.Cursors.Default
		Label32.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Label32.Location = New System.Drawing.Point(112, 72)
		Label32.Name = "Label32"
		Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label32.Size = New System.Drawing.Size(177, 17)
		Label32.TabIndex = 21
		Label32.Text = "Order Indicator"
		Label34.BackColor = System.Drawing.SystemColors.Control
		Label34.Cursor = System.Windows.Forms.Cursors.Default
		Label34.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Label34.Location = New System.Drawing.Point(112, 96)
		Label34.Name = "Label34"
		Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label34.Size = New System.Drawing.Size(144, 17)
		Label34.TabIndex = 20
		Label34.Text = "Order Override Indicator"
		Me.pageECP.Controls.Add(cmbBankPmtDelv)
		Me.pageECP.Controls.Add(Label17)
		Me.pageECP.Controls.Add(cmbAccountType)
		Me.pageECP.Controls.Add(Label14)
		Me.pageECP.Controls.Add(Label13)
		Me.pageECP.Controls.Add(_Label14_0)
		Me.pageECP.Controls.Add(txtCheckDDA)
		Me.pageECP.Controls.Add(txtBCRtNum)
		Me.pageECP.Location = New System.Drawing.Point(4, 42)
		Me.pageECP.Name = "pageECP"
		Me.pageECP.Size = New System.Drawing.Size(552, 350)
		Me.pageECP.TabIndex = 4
		Me.pageECP.Text = "ECP"
		Me.cmbBankPmtDelv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbBankPmtDelv.Items.AddRange(New Object(){"B", "A"})
		Me.cmbBankPmtDelv.Location = New System.Drawing.Point(280, 192)
		Me.cmbBankPmtDelv.Name = "cmbBankPmtDelv"
		Me.cmbBankPmtDelv.Size = New System.Drawing.Size(48, 22)
		Me.cmbBankPmtDelv.TabIndex = 34
		Label17.Location = New System.Drawing.Point(144, 192)
		Label17.Name = "Label17"
		Label17.TabIndex = 33
		Label17.Text = "Bank PmtDelv"
		Me.cmbAccountType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbAccountType.Items.AddRange(New Object(){"C", "S", "X"})
		Me.cmbAccountType.Location = New System.Drawing.Point(280, 140)
		Me.cmbAccountType.Name = "cmbAccountType"
		Me.cmbAccountType.Size = New System.Drawing.Size(48, 22)
		Me.cmbAccountType.TabIndex = 32
		Label14.Location = New System.Drawing.Point(144, 140)
		Label14.Name = "Label14"
		Label14.TabIndex = 31
		Label14.Text = "Account Type"
		Me.pageSwitchSolo.Controls.Add(Label21)
		Me.pageSwitchSolo.Controls.Add(txtStartDate)
		Me.pageSwitchSolo.Controls.Add(txtIssueNum)
		Me.pageSwitchSolo.Controls.Add(Label20)
		Me.pageSwitchSolo.Location = New System.Drawing.Point(4, 42)
		Me.pageSwitchSolo.Name = "pageSwitchSolo"
		Me.pageSwitchSolo.Size = New System.Drawing.Size(552, 350)
		Me.pageSwitchSolo.TabIndex = 5
		Me.pageSwitchSolo.Text = "Switch-Solo"
		Me.pageVBV.Controls.Add(_Label29_0)
		Me.pageVBV.Controls.Add(Label30)
		Me.pageVBV.Controls.Add(Label31)
		Me.pageVBV.Controls.Add(txtMCAAV)
		Me.pageVBV.Controls.Add(txtCAVV)
		Me.pageVBV.Controls.Add(txtXID)
		Me.pageVBV.Location = New System.Drawing.Point(4, 42)
		Me.pageVBV.Name = "pageVBV"
		Me.pageVBV.Size = New System.Drawing.Size(552, 350)
		Me.pageVBV.TabIndex = 6
		Me.pageVBV.Text = "vBv / MCSecure"
		Me.pageAmex.Controls.Add(Label54)
		Me.pageAmex.Controls.Add(txtAMEXTranAdvAddn4)
		Me.pageAmex.Controls.Add(Label53)
		Me.pageAmex.Controls.Add(txtAMEXTranAdvAddn3)
		Me.pageAmex.Controls.Add(Label52)
		Me.pageAmex.Controls.Add(txtAMEXTranAdvAddn2)
		Me.pageAmex.Controls.Add(Label51)
		Me.pageAmex.Controls.Add(txtAMEXTranAdvAddn1)
		Me.pageAmex.Location = New System.Drawing.Point(4, 42)
		Me.pageAmex.Name = "pageAmex"
		Me.pageAmex.Size = New System.Drawing.Size(552, 350)
		Me.pageAmex.TabIndex = 7
		Me.pageAmex.Text = "Amex"
		Label54.BackColor = System.Drawing.SystemColors.Control
		Label54.Cursor = System.Windows.Forms.Cursors.Default
		Label54.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label54.ForeColor = System.Drawing.SystemColors.ControlText
		Label54.Location = New System.Drawing.Point(16, 120)
		Label54.Name = "Label54"
		Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label54.Size = New System.Drawing.Size(41, 17)
		Label54.TabIndex = 21
		Label54.Text = "Addn4"
		txtAMEXTranAdvAddn4.AcceptsReturn = True
		txtAMEXTranAdvAddn4.AutoSize = false
		txtAMEXTranAdvAddn4.BackColor = System.Drawing.SystemColors.Window
		txtAMEXTranAdvAddn4.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAMEXTranAdvAddn4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAMEXTranAdvAddn4.ForeColor = System.Drawing.SystemColors.WindowText
		txtAMEXTranAdvAddn4.Location = New System.Drawing.Point(64, 120)
		txtAMEXTranAdvAddn4.MaxLength = 0
		txtAMEXTranAdvAddn4.Name = "txtAMEXTranAdvAddn4"
		txtAMEXTranAdvAddn4.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAMEXTranAdvAddn4.Size = New System.Drawing.Size(153, 19)
		txtAMEXTranAdvAddn4.TabIndex = 22
		txtAMEXTranAdvAddn4.Text = ""
		Label53.BackColor = System.Drawing.SystemColors.Control
		Label53.Cursor = System.Windows.Forms.Cursors.Default
		Label53.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label53.ForeColor = System.Drawing.SystemColors.ControlText
		Label53.Location = New System.Drawing.Point(16, 88)
		Label53.Name = "Label53"
		Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label53.Size = New System.Drawing.Size(41, 17)
		Label53.TabIndex = 19
		Label53.Text = "Addn3"
		txtAMEXTranAdvAddn3.AcceptsReturn = True
		txtAMEXTranAdvAddn3.AutoSize = false
		txtAMEXTranAdvAddn3.BackColor = System.Drawing.SystemColors.Window
		txtAMEXTranAdvAddn3.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAMEXTranAdvAddn3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAMEXTranAdvAddn3.ForeColor = System.Drawing.SystemColors.WindowText
		txtAMEXTranAdvAddn3.Location = New System.Drawing.Point(64, 88)
		txtAMEXTranAdvAddn3.MaxLength = 0
		txtAMEXTranAdvAddn3.Name = "txtAMEXTranAdvAddn3"
		txtAMEXTranAdvAddn3.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAMEXTranAdvAddn3.Size = New System.Drawing.Size(153, 19)
		txtAMEXTranAdvAddn3.TabIndex = 20
		txtAMEXTranAdvAddn3.Text = ""
		Label52.BackColor = System.Drawing.SystemColors.Control
		Label52.Cursor = System.Windows.Forms.Cursors.Default
		Label52.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label52.ForeColor = System.Drawing.SystemColors.ControlText
		Label52.Location = New System.Drawing.Point(16, 56)
		Label52.Name = "Label52"
		Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label52.Size = New System.Drawing.Size(41, 17)
		Label52.TabIndex = 17
		Label52.Text = "Addn2"
		txtAMEXTranAdvAddn2.AcceptsReturn = True
		txtAMEXTranAdvAddn2.AutoSize = false
		txtAMEXTranAdvAddn2.BackColor = System.Drawing.SystemColors.Window
		txtAMEXTranAdvAddn2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAMEXTranAdvAddn2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAMEXTranAdvAddn2.ForeColor = System.Drawing.SystemColors.WindowText
		txtAMEXTranAdvAddn2.Location = New System.Drawing.Point(64, 56)
		txtAMEXTranAdvAddn2.MaxLength = 0
		txtAMEXTranAdvAddn2.Name = "txtAMEXTranAdvAddn2"
		txtAMEXTranAdvAddn2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAMEXTranAdvAddn2.Size = New System.Drawing.Size(153, 19)
		txtAMEXTranAdvAddn2.TabIndex = 18
		txtAMEXTranAdvAddn2.Text = ""
		Label51.BackColor = System.Drawing.SystemColors.Control
		Label51.Cursor = System.Windows.Forms.Cursors.Default
		Label51.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label51.ForeColor = System.Drawing.SystemColors.ControlText
		Label51.Location = New System.Drawing.Point(16, 24)
		Label51.Name = "Label51"
		Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label51.Size = New System.Drawing.Size(41, 17)
		Label51.TabIndex = 15
		Label51.Text = "Addn1"
		txtAMEXTranAdvAddn1.AcceptsReturn = True
		txtAMEXTranAdvAddn1.AutoSize = false
		txtAMEXTranAdvAddn1.BackColor = System.Drawing.SystemColors.Window
		txtAMEXTranAdvAddn1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAMEXTranAdvAddn1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAMEXTranAdvAddn1.ForeColor = System.Drawing.SystemColors.WindowText
		txtAMEXTranAdvAddn1.Location = New System.Drawing.Point(64, 24)
		txtAMEXTranAdvAddn1.MaxLength = 0
		txtAMEXTranAdvAddn1.Name = "txtAMEXTranAdvAddn1"
		txtAMEXTranAdvAddn1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAMEXTranAdvAddn1.Size = New System.Drawing.Size(153, 19)
		txtAMEXTranAdvAddn1.TabIndex = 16
		txtAMEXTranAdvAddn1.Text = ""
		Me.pageBML.Controls.Add(GroupBox3)
		Me.pageBML.Controls.Add(GroupBox2)
		Me.pageBML.Location = New System.Drawing.Point(4, 42)
		Me.pageBML.Name = "pageBML"
		Me.pageBML.Size = New System.Drawing.Size(552, 350)
		Me.pageBML.TabIndex = 9
		Me.pageBML.Text = "BML"
		Me.GroupBox3.Controls.Add(Label107)
		Me.GroupBox3.Controls.Add(txtBMLCustomerSSN)
		Me.GroupBox3.Controls.Add(Label108)
		Me.GroupBox3.Controls.Add(txtBMLCustomerBirthDate)
		Me.GroupBox3.Controls.Add(Label109)
		Me.GroupBox3.Controls.Add(txtBMLItemCategory)
		Me.GroupBox3.Controls.Add(Label110)
		Me.GroupBox3.Controls.Add(txtBMLProductDeliveryType)
		Me.GroupBox3.Controls.Add(Label111)
		Me.GroupBox3.Controls.Add(txtBMLCustomerSavingsAccount)
		Me.GroupBox3.Controls.Add(Label112)
		Me.GroupBox3.Controls.Add(txtBMLCustomerCheckingAccount)
		Me.GroupBox3.Controls.Add(Label106)
		Me.GroupBox3.Controls.Add(txtBMLCustomerResidenceStatus)
		Me.GroupBox3.Controls.Add(Label105)
		Me.GroupBox3.Controls.Add(txtBMLCustomerAnnualIncome)
		Me.GroupBox3.Controls.Add(Label104)
		Me.GroupBox3.Controls.Add(txtBMLCustomerType)
		Me.GroupBox3.Controls.Add(Label103)
		Me.GroupBox3.Controls.Add(txtBMLCustomerRegDate)
		Me.GroupBox3.Controls.Add(Label102)
		Me.GroupBox3.Controls.Add(txtBMLTNCVersion)
		Me.GroupBox3.Controls.Add(Label101)
		Me.GroupBox3.Controls.Add(txtBMLShippingCost)
		Me.GroupBox3.Location = New System.Drawing.Point(272, 16)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(272, 264)
		Me.GroupBox3.TabIndex = 1
		Me.GroupBox3.TabStop = False
		Label107.BackColor = System.Drawing.SystemColors.Control
		Label107.Cursor = System.Windows.Forms.Cursors.Default
		Label107.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label107.ForeColor = System.Drawing.SystemColors.ControlText
		Label107.Location = New System.Drawing.Point(144, 216)
		Label107.Name = "Label107"
		Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label107.Size = New System.Drawing.Size(80, 17)
		Label107.TabIndex = 105
		Label107.Text = "SSN"
		txtBMLCustomerSSN.AcceptsReturn = True
		txtBMLCustomerSSN.AutoSize = false
		txtBMLCustomerSSN.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerSSN.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerSSN.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerSSN.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerSSN.Location = New System.Drawing.Point(144, 232)
		txtBMLCustomerSSN.MaxLength = 0
		txtBMLCustomerSSN.Name = "txtBMLCustomerSSN"
		txtBMLCustomerSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerSSN.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerSSN.TabIndex = 106
		txtBMLCustomerSSN.Text = ""
		Label108.BackColor = System.Drawing.SystemColors.Control
		Label108.Cursor = System.Windows.Forms.Cursors.Default
		Label108.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label108.ForeColor = System.Drawing.SystemColors.ControlText
		Label108.Location = New System.Drawing.Point(144, 176)
		Label108.Name = "Label108"
		Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label108.Size = New System.Drawing.Size(80, 17)
		Label108.TabIndex = 103
		Label108.Text = "Birth Date"
		txtBMLCustomerBirthDate.AcceptsReturn = True
		txtBMLCustomerBirthDate.AutoSize = false
		txtBMLCustomerBirthDate.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerBirthDate.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerBirthDate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerBirthDate.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerBirthDate.Location = New System.Drawing.Point(144, 192)
		txtBMLCustomerBirthDate.MaxLength = 0
		txtBMLCustomerBirthDate.Name = "txtBMLCustomerBirthDate"
		txtBMLCustomerBirthDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerBirthDate.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerBirthDate.TabIndex = 104
		txtBMLCustomerBirthDate.Text = ""
		Label109.BackColor = System.Drawing.SystemColors.Control
		Label109.Cursor = System.Windows.Forms.Cursors.Default
		Label109.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label109.ForeColor = System.Drawing.SystemColors.ControlText
		Label109.Location = New System.Drawing.Point(144, 136)
		Label109.Name = "Label109"
		Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label109.Size = New System.Drawing.Size(80, 17)
		Label109.TabIndex = 101
		Label109.Text = "Item Category"
		txtBMLItemCategory.AcceptsReturn = True
		txtBMLItemCategory.AutoSize = false
		txtBMLItemCategory.BackColor = System.Drawing.SystemColors.Window
		txtBMLItemCategory.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLItemCategory.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLItemCategory.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLItemCategory.Location = New System.Drawing.Point(144, 152)
		txtBMLItemCategory.MaxLength = 0
		txtBMLItemCategory.Name = "txtBMLItemCategory"
		txtBMLItemCategory.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLItemCategory.Size = New System.Drawing.Size(112, 19)
		txtBMLItemCategory.TabIndex = 102
		txtBMLItemCategory.Text = ""
		Label110.BackColor = System.Drawing.SystemColors.Control
		Label110.Cursor = System.Windows.Forms.Cursors.Default
		Label110.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label110.ForeColor = System.Drawing.SystemColors.ControlText
		Label110.Location = New System.Drawing.Point(144, 96)
		Label110.Name = "Label110"
		Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label110.Size = New System.Drawing.Size(80, 17)
		Label110.TabIndex = 99
		Label110.Text = "Delivery Type"
		txtBMLProductDeliveryType.AcceptsReturn = True
		txtBMLProductDeliveryType.AutoSize = false
		txtBMLProductDeliveryType.BackColor = System.Drawing.SystemColors.Window
		txtBMLProductDeliveryType.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLProductDeliveryType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLProductDeliveryType.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLProductDeliveryType.Location = New System.Drawing.Point(144, 112)
		txtBMLProductDeliveryType.MaxLength = 0
		txtBMLProductDeliveryType.Name = "txtBMLProductDeliveryType"
		txtBMLProductDeliveryType.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLProductDeliveryType.Size = New System.Drawing.Size(112, 19)
		txtBMLProductDeliveryType.TabIndex = 100
		txtBMLProductDeliveryType.Text = ""
		Label111.BackColor = System.Drawing.SystemColors.Control
		Label111.Cursor = System.Windows.Forms.Cursors.Default
		Label111.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label111.ForeColor = System.Drawing.SystemColors.ControlText
		Label111.Location = New System.Drawing.Point(144, 56)
		Label111.Name = "Label111"
		Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label111.Size = New System.Drawing.Size(112, 17)
		Label111.TabIndex = 97
		Label111.Text = "Savings Account"
		txtBMLCustomerSavingsAccount.AcceptsReturn = True
		txtBMLCustomerSavingsAccount.AutoSize = false
		txtBMLCustomerSavingsAccount.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerSavingsAccount.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerSavingsAccount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerSavingsAccount.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerSavingsAccount.Location = New System.Drawing.Point(144, 72)
		txtBMLCustomerSavingsAccount.MaxLength = 0
		txtBMLCustomerSavingsAccount.Name = "txtBMLCustomerSavingsAccount"
		txtBMLCustomerSavingsAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerSavingsAccount.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerSavingsAccount.TabIndex = 98
		txtBMLCustomerSavingsAccount.Text = ""
		Label112.BackColor = System.Drawing.SystemColors.Control
		Label112.Cursor = System.Windows.Forms.Cursors.Default
		Label112.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label112.ForeColor = System.Drawing.SystemColors.ControlText
		Label112.Location = New System.Drawing.Point(144, 16)
		Label112.Name = "Label112"
		Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label112.Size = New System.Drawing.Size(104, 17)
		Label112.TabIndex = 95
		Label112.Text = "Checking Account"
		txtBMLCustomerCheckingAccount.AcceptsReturn = True
		txtBMLCustomerCheckingAccount.AutoSize = false
		txtBMLCustomerCheckingAccount.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerCheckingAccount.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerCheckingAccount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerCheckingAccount.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerCheckingAccount.Location = New System.Drawing.Point(144, 32)
		txtBMLCustomerCheckingAccount.MaxLength = 0
		txtBMLCustomerCheckingAccount.Name = "txtBMLCustomerCheckingAccount"
		txtBMLCustomerCheckingAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerCheckingAccount.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerCheckingAccount.TabIndex = 96
		txtBMLCustomerCheckingAccount.Text = ""
		Label106.BackColor = System.Drawing.SystemColors.Control
		Label106.Cursor = System.Windows.Forms.Cursors.Default
		Label106.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label106.ForeColor = System.Drawing.SystemColors.ControlText
		Label106.Location = New System.Drawing.Point(8, 216)
		Label106.Name = "Label106"
		Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label106.Size = New System.Drawing.Size(96, 17)
		Label106.TabIndex = 93
		Label106.Text = "Residence Status"
		txtBMLCustomerResidenceStatus.AcceptsReturn = True
		txtBMLCustomerResidenceStatus.AutoSize = false
		txtBMLCustomerResidenceStatus.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerResidenceStatus.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerResidenceStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerResidenceStatus.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerResidenceStatus.Location = New System.Drawing.Point(8, 232)
		txtBMLCustomerResidenceStatus.MaxLength = 0
		txtBMLCustomerResidenceStatus.Name = "txtBMLCustomerResidenceStatus"
		txtBMLCustomerResidenceStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerResidenceStatus.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerResidenceStatus.TabIndex = 94
		txtBMLCustomerResidenceStatus.Text = ""
		Label105.BackColor = System.Drawing.SystemColors.Control
		Label105.Cursor = System.Windows.Forms.Cursors.Default
		Label105.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label105.ForeColor = System.Drawing.SystemColors.ControlText
		Label105.Location = New System.Drawing.Point(8, 176)
		Label105.Name = "Label105"
		Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label105.Size = New System.Drawing.Size(80, 17)
		Label105.TabIndex = 91
		Label105.Text = "Annual Income"
		txtBMLCustomerAnnualIncome.AcceptsReturn = True
		txtBMLCustomerAnnualIncome.AutoSize = false
		txtBMLCustomerAnnualIncome.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerAnnualIncome.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerAnnualIncome.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerAnnualIncome.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerAnnualIncome.Location = New System.Drawing.Point(8, 192)
		txtBMLCustomerAnnualIncome.MaxLength = 0
		txtBMLCustomerAnnualIncome.Name = "txtBMLCustomerAnnualIncome"
		txtBMLCustomerAnnualIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerAnnualIncome.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerAnnualIncome.TabIndex = 92
		txtBMLCustomerAnnualIncome.Text = ""
		Label104.BackColor = System.Drawing.SystemColors.Control
		Label104.Cursor = System.Windows.Forms.Cursors.Default
		Label104.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label104.ForeColor = System.Drawing.SystemColors.ControlText
		Label104.Location = New System.Drawing.Point(8, 136)
		Label104.Name = "Label104"
		Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label104.Size = New System.Drawing.Size(80, 17)
		Label104.TabIndex = 89
		Label104.Text = "Customer Type"
		txtBMLCustomerType.AcceptsReturn = True
		txtBMLCustomerType.AutoSize = false
		txtBMLCustomerType.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerType.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerType.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerType.Location = New System.Drawing.Point(8, 152)
		txtBMLCustomerType.MaxLength = 0
		txtBMLCustomerType.Name = "txtBMLCustomerType"
		txtBMLCustomerType.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerType.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerType.TabIndex = 90
		txtBMLCustomerType.Text = ""
		Label103.BackColor = System.Drawing.SystemColors.Control
		Label103.Cursor = System.Windows.Forms.Cursors.Default
		Label103.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label103.ForeColor = System.Drawing.SystemColors.ControlText
		Label103.Location = New System.Drawing.Point(8, 96)
		Label103.Name = "Label103"
		Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label103.Size = New System.Drawing.Size(112, 17)
		Label103.TabIndex = 87
		Label103.Text = "Customer Reg Date"
		txtBMLCustomerRegDate.AcceptsReturn = True
		txtBMLCustomerRegDate.AutoSize = false
		txtBMLCustomerRegDate.BackColor = System.Drawing.SystemColors.Window
		txtBMLCustomerRegDate.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLCustomerRegDate.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLCustomerRegDate.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLCustomerRegDate.Location = New System.Drawing.Point(8, 112)
		txtBMLCustomerRegDate.MaxLength = 0
		txtBMLCustomerRegDate.Name = "txtBMLCustomerRegDate"
		txtBMLCustomerRegDate.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLCustomerRegDate.Size = New System.Drawing.Size(112, 19)
		txtBMLCustomerRegDate.TabIndex = 88
		txtBMLCustomerRegDate.Text = ""
		Label102.BackColor = System.Drawing.SystemColors.Control
		Label102.Cursor = System.Windows.Forms.Cursors.Default
		Label102.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label102.ForeColor = System.Drawing.SystemColors.ControlText
		Label102.Location = New System.Drawing.Point(8, 56)
		Label102.Name = "Label102"
		Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label102.Size = New System.Drawing.Size(80, 17)
		Label102.TabIndex = 85
		Label102.Text = "TNC Version"
		txtBMLTNCVersion.AcceptsReturn = True
		txtBMLTNCVersion.AutoSize = false
		txtBMLTNCVersion.BackColor = System.Drawing.SystemColors.Window
		txtBMLTNCVersion.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLTNCVersion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLTNCVersion.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLTNCVersion.Location = New System.Drawing.Point(8, 72)
		txtBMLTNCVersion.MaxLength = 0
		txtBMLTNCVersion.Name = "txtBMLTNCVersion"
		txtBMLTNCVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLTNCVersion.Size = New System.Drawing.Size(112, 19)
		txtBMLTNCVersion.TabIndex = 86
		txtBMLTNCVersion.Text = ""
		Label101.BackColor = System.Drawing.SystemColors.Control
		Label101.Cursor = System.Windows.Forms.Cursors.Default
		Label101.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label101.ForeColor = System.Drawing.SystemColors.ControlText
		Label101.Location = New System.Drawing.Point(8, 16)
		Label101.Name = "Label101"
		Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label101.Size = New System.Drawing.Size(80, 17)
		Label101.TabIndex = 83
		Label101.Text = "Shipping Cost"
		txtBMLShippingCost.AcceptsReturn = True
		txtBMLShippingCost.AutoSize = false
		txtBMLShippingCost.BackColor = System.Drawing.SystemColors.Window
		txtBMLShippingCost.Cursor = System.Windows.Forms.Cursors.IBeam
		txtBMLShippingCost.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtBMLShippingCost.ForeColor = System.Drawing.SystemColors.WindowText
		txtBMLShippingCost.Location = New System.Drawing.Point(8, 32)
		txtBMLShippingCost.MaxLength = 0
		txtBMLShippingCost.Name = "txtBMLShippingCost"
		txtBMLShippingCost.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtBMLShippingCost.Size = New System.Drawing.Size(112, 19)
		txtBMLShippingCost.TabIndex = 84
		txtBMLShippingCost.Text = ""
		Me.GroupBox2.Controls.Add(txtAVSDestCountryCd)
		Me.GroupBox2.Controls.Add(Label113)
		Me.GroupBox2.Controls.Add(Label99)
		Me.GroupBox2.Controls.Add(txtAVSDestPhone)
		Me.GroupBox2.Controls.Add(Label94)
		Me.GroupBox2.Controls.Add(txtAVSDestZip)
		Me.GroupBox2.Controls.Add(Label95)
		Me.GroupBox2.Controls.Add(Label96)
		Me.GroupBox2.Controls.Add(txtAVSDestState)
		Me.GroupBox2.Controls.Add(txtAVSDestCity)
		Me.GroupBox2.Controls.Add(Label97)
		Me.GroupBox2.Controls.Add(Label98)
		Me.GroupBox2.Controls.Add(txtAVSDestAddress2)
		Me.GroupBox2.Controls.Add(txtAVSDestAddress1)
		Me.GroupBox2.Controls.Add(txtAVSDestName)
		Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(256, 224)
		Me.GroupBox2.TabIndex = 0
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "AVS Destination Address"
		txtAVSDestCountryCd.AcceptsReturn = True
		txtAVSDestCountryCd.AutoSize = false
		txtAVSDestCountryCd.BackColor = System.Drawing.SystemColors.Window
		txtAVSDestCountryCd.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAVSDestCountryCd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAVSDestCountryCd.ForeColor = System.Drawing.SystemColors.WindowText
		txtAVSDestCountryCd.Location = New System.Drawing.Point(88, 160)
		txtAVSDestCountryCd.MaxLength = 0
		txtAVSDestCountryCd.Name = "txtAVSDestCountryCd"
		txtAVSDestCountryCd.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAVSDestCountryCd.Size = New System.Drawing.Size(65, 19)
		txtAVSDestCountryCd.TabIndex = 91
		txtAVSDestCountryCd.Text = ""
		Label113.BackColor = System.Drawing.SystemColors.Control
	End Sub
#End Region 
End Class
