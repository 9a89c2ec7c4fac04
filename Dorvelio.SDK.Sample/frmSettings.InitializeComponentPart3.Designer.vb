Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtPCDestAddress1.Size = New System.Drawing.Size(129, 20)
        Me.txtPCDestAddress1.TabIndex = 77
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(16, 92)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(57, 17)
        Me.Label47.TabIndex = 76
        Me.Label47.Text = "Address 1"
        Me.txtPCDestName.AcceptsReturn = True
        Me.txtPCDestName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPCDestName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPCDestName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCDestName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPCDestName.Location = New System.Drawing.Point(104, 64)
        Me.txtPCDestName.MaxLength = 0
        Me.txtPCDestName.Name = "txtPCDestName"
        Me.txtPCDestName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPCDestName.Size = New System.Drawing.Size(129, 20)
        Me.txtPCDestName.TabIndex = 75
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(16, 64)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(57, 17)
        Me.Label39.TabIndex = 74
        Me.Label39.Text = "Name"
        Me.pageProfiles.Controls.Add(Me.Frame2)
        Me.pageProfiles.Controls.Add(Me.cmbCrudOperations)
        Me.pageProfiles.Controls.Add(Me.cmbCustomerAccountType)
        Me.pageProfiles.Controls.Add(Me.txtCustomerRefNum)
        Me.pageProfiles.Controls.Add(Me.cmbCustomerProfileOrderIndicator)
        Me.pageProfiles.Controls.Add(Me.cmbCustomerProfileOrderOverrideIndicator)
        Me.pageProfiles.Controls.Add(Me.cbUseProfile)
        Me.pageProfiles.Controls.Add(Me.Label35)
        Me.pageProfiles.Controls.Add(Me.Label38)
        Me.pageProfiles.Controls.Add(Me.Label33)
        Me.pageProfiles.Controls.Add(Me.Label32)
        Me.pageProfiles.Controls.Add(Me.Label34)
        Me.pageProfiles.Location = New System.Drawing.Point(4, 23)
        Me.pageProfiles.Name = "pageProfiles"
        Me.pageProfiles.Size = New System.Drawing.Size(552, 369)
        Me.pageProfiles.TabIndex = 3
        Me.pageProfiles.Text = "Profiles"
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 148)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(512, 4)
        Me.Frame2.TabIndex = 27
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Frame2"
        Me.cmbCrudOperations.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCrudOperations.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCrudOperations.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCrudOperations.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCrudOperations.Location = New System.Drawing.Point(280, 200)
        Me.cmbCrudOperations.Name = "cmbCrudOperations"
        Me.cmbCrudOperations.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCrudOperations.Size = New System.Drawing.Size(109, 22)
        Me.cmbCrudOperations.TabIndex = 24
        Me.cmbCustomerAccountType.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCustomerAccountType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCustomerAccountType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustomerAccountType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCustomerAccountType.Location = New System.Drawing.Point(280, 224)
        Me.cmbCustomerAccountType.Name = "cmbCustomerAccountType"
        Me.cmbCustomerAccountType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCustomerAccountType.Size = New System.Drawing.Size(109, 22)
        Me.cmbCustomerAccountType.TabIndex = 23
        Me.txtCustomerRefNum.AcceptsReturn = True
        Me.txtCustomerRefNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtCustomerRefNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustomerRefNum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerRefNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCustomerRefNum.Location = New System.Drawing.Point(296, 48)
        Me.txtCustomerRefNum.MaxLength = 0
        Me.txtCustomerRefNum.Name = "txtCustomerRefNum"
        Me.txtCustomerRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustomerRefNum.Size = New System.Drawing.Size(109, 20)
        Me.txtCustomerRefNum.TabIndex = 19
        Me.cmbCustomerProfileOrderIndicator.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCustomerProfileOrderIndicator.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCustomerProfileOrderIndicator.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustomerProfileOrderIndicator.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCustomerProfileOrderIndicator.Location = New System.Drawing.Point(296, 72)
        Me.cmbCustomerProfileOrderIndicator.Name = "cmbCustomerProfileOrderIndicator"
        Me.cmbCustomerProfileOrderIndicator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCustomerProfileOrderIndicator.Size = New System.Drawing.Size(109, 22)
        Me.cmbCustomerProfileOrderIndicator.TabIndex = 18
        Me.cmbCustomerProfileOrderOverrideIndicator.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCustomerProfileOrderOverrideIndicator.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCustomerProfileOrderOverrideIndicator.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCustomerProfileOrderOverrideIndicator.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCustomerProfileOrderOverrideIndicator.Location = New System.Drawing.Point(296, 96)
        Me.cmbCustomerProfileOrderOverrideIndicator.Name = "cmbCustomerProfileOrderOverrideIndicator"
        Me.cmbCustomerProfileOrderOverrideIndicator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbCustomerProfileOrderOverrideIndicator.Size = New System.Drawing.Size(109, 22)
        Me.cmbCustomerProfileOrderOverrideIndicator.TabIndex = 17
        Me.cbUseProfile.BackColor = System.Drawing.SystemColors.Control
        Me.cbUseProfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbUseProfile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbUseProfile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cbUseProfile.Location = New System.Drawing.Point(112, 16)
        Me.cbUseProfile.Name = "cbUseProfile"
        Me.cbUseProfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbUseProfile.Size = New System.Drawing.Size(89, 15)
        Me.cbUseProfile.TabIndex = 16
        Me.cbUseProfile.Text = "Use Profile"
        Me.cbUseProfile.UseVisualStyleBackColor = False
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(144, 200)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(145, 17)
        Me.Label35.TabIndex = 26
        Me.Label35.Text = "CRUD Operation"
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(144, 224)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(161, 17)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "Customer Account Type"
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(112, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(177, 17)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "Customer Ref #"
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(112, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(177, 17)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Order Indicator"
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(112, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(144, 17)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "Order Override Indicator"
        Me.pageECP.Controls.Add(Me.cmbBankPmtDelv)
        Me.pageECP.Controls.Add(Me.Label17)
        Me.pageECP.Controls.Add(Me.cmbAccountType)
        Me.pageECP.Controls.Add(Me.Label14)
        Me.pageECP.Controls.Add(Me.Label13)
        Me.pageECP.Controls.Add(Me._Label14_0)
        Me.pageECP.Controls.Add(Me.txtCheckDDA)
        Me.pageECP.Controls.Add(Me.txtBCRtNum)
        Me.pageECP.Location = New System.Drawing.Point(4, 23)
        Me.pageECP.Name = "pageECP"
        Me.pageECP.Size = New System.Drawing.Size(552, 369)
        Me.pageECP.TabIndex = 4
        Me.pageECP.Text = "ECP"
        Me.cmbBankPmtDelv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBankPmtDelv.Items.AddRange(New Object() {"B", "A"})
        Me.cmbBankPmtDelv.Location = New System.Drawing.Point(280, 192)
        Me.cmbBankPmtDelv.Name = "cmbBankPmtDelv"
        Me.cmbBankPmtDelv.Size = New System.Drawing.Size(48, 22)
        Me.cmbBankPmtDelv.TabIndex = 34
        Me.Label17.Location = New System.Drawing.Point(144, 192)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Bank PmtDelv"
        Me.cmbAccountType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccountType.Items.AddRange(New Object() {"C", "S", "X"})
        Me.cmbAccountType.Location = New System.Drawing.Point(280, 140)
        Me.cmbAccountType.Name = "cmbAccountType"
        Me.cmbAccountType.Size = New System.Drawing.Size(48, 22)
        Me.cmbAccountType.TabIndex = 32
        Me.Label14.Location = New System.Drawing.Point(144, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "Account Type"
        Me.pageSwitchSolo.Controls.Add(Me.Label21)
        Me.pageSwitchSolo.Controls.Add(Me.txtStartDate)
        Me.pageSwitchSolo.Controls.Add(Me.txtIssueNum)
        Me.pageSwitchSolo.Controls.Add(Me.Label20)
        Me.pageSwitchSolo.Location = New System.Drawing.Point(4, 23)
        Me.pageSwitchSolo.Name = "pageSwitchSolo"
        Me.pageSwitchSolo.Size = New System.Drawing.Size(552, 369)
        Me.pageSwitchSolo.TabIndex = 5
        Me.pageSwitchSolo.Text = "Switch-Solo"
        Me.pageVBV.Controls.Add(Me._Label29_0)
        Me.pageVBV.Controls.Add(Me.Label30)
        Me.pageVBV.Controls.Add(Me.Label31)
        Me.pageVBV.Controls.Add(Me.txtMCAAV)
        Me.pageVBV.Controls.Add(Me.txtCAVV)
        Me.pageVBV.Controls.Add(Me.txtXID)
        Me.pageVBV.Location = New System.Drawing.Point(4, 23)
        Me.pageVBV.Name = "pageVBV"
        Me.pageVBV.Size = New System.Drawing.Size(552, 369)
        Me.pageVBV.TabIndex = 6
        Me.pageVBV.Text = "vBv / MCSecure"
        Me.pageAmex.Controls.Add(Me.Label54)
        Me.pageAmex.Controls.Add(Me.txtAMEXTranAdvAddn4)
        Me.pageAmex.Controls.Add(Me.Label53)
        Me.pageAmex.Controls.Add(Me.txtAMEXTranAdvAddn3)
        Me.pageAmex.Controls.Add(Me.Label52)
        Me.pageAmex.Controls.Add(Me.txtAMEXTranAdvAddn2)
        Me.pageAmex.Controls.Add(Me.Label51)
        Me.pageAmex.Controls.Add(Me.txtAMEXTranAdvAddn1)
        Me.pageAmex.Location = New System.Drawing.Point(4, 42)
        Me.pageAmex.Name = "pageAmex"
        Me.pageAmex.Size = New System.Drawing.Size(552, 350)
        Me.pageAmex.TabIndex = 7
        Me.pageAmex.Text = "Amex"
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(16, 120)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(41, 17)
        Me.Label54.TabIndex = 21
        Me.Label54.Text = "Addn4"
        Me.txtAMEXTranAdvAddn4.AcceptsReturn = True
        Me.txtAMEXTranAdvAddn4.BackColor = System.Drawing.SystemColors.Window
        Me.txtAMEXTranAdvAddn4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAMEXTranAdvAddn4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAMEXTranAdvAddn4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAMEXTranAdvAddn4.Location = New System.Drawing.Point(64, 120)
        Me.txtAMEXTranAdvAddn4.MaxLength = 0
        Me.txtAMEXTranAdvAddn4.Name = "txtAMEXTranAdvAddn4"
        Me.txtAMEXTranAdvAddn4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAMEXTranAdvAddn4.Size = New System.Drawing.Size(153, 20)
        Me.txtAMEXTranAdvAddn4.TabIndex = 22
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(16, 88)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(41, 17)
        Me.Label53.TabIndex = 19
        Me.Label53.Text = "Addn3"
        Me.txtAMEXTranAdvAddn3.AcceptsReturn = True
        Me.txtAMEXTranAdvAddn3.BackColor = System.Drawing.SystemColors.Window
        Me.txtAMEXTranAdvAddn3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAMEXTranAdvAddn3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAMEXTranAdvAddn3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAMEXTranAdvAddn3.Location = New System.Drawing.Point(64, 88)
        Me.txtAMEXTranAdvAddn3.MaxLength = 0
        Me.txtAMEXTranAdvAddn3.Name = "txtAMEXTranAdvAddn3"
        Me.txtAMEXTranAdvAddn3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAMEXTranAdvAddn3.Size = New System.Drawing.Size(153, 20)
        Me.txtAMEXTranAdvAddn3.TabIndex = 20
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(16, 56)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(41, 17)
        Me.Label52.TabIndex = 17
        Me.Label52.Text = "Addn2"
        Me.txtAMEXTranAdvAddn2.AcceptsReturn = True
        Me.txtAMEXTranAdvAddn2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAMEXTranAdvAddn2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAMEXTranAdvAddn2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAMEXTranAdvAddn2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAMEXTranAdvAddn2.Location = New System.Drawing.Point(64, 56)
        Me.txtAMEXTranAdvAddn2.MaxLength = 0
        Me.txtAMEXTranAdvAddn2.Name = "txtAMEXTranAdvAddn2"
        Me.txtAMEXTranAdvAddn2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAMEXTranAdvAddn2.Size = New System.Drawing.Size(153, 20)
        Me.txtAMEXTranAdvAddn2.TabIndex = 18
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(16, 24)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(41, 17)
        Me.Label51.TabIndex = 15
        Me.Label51.Text = "Addn1"
        Me.txtAMEXTranAdvAddn1.AcceptsReturn = True
        Me.txtAMEXTranAdvAddn1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAMEXTranAdvAddn1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAMEXTranAdvAddn1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAMEXTranAdvAddn1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAMEXTranAdvAddn1.Location = New System.Drawing.Point(64, 24)
        Me.txtAMEXTranAdvAddn1.MaxLength = 0
        Me.txtAMEXTranAdvAddn1.Name = "txtAMEXTranAdvAddn1"
        Me.txtAMEXTranAdvAddn1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAMEXTranAdvAddn1.Size = New System.Drawing.Size(153, 20)
        Me.txtAMEXTranAdvAddn1.TabIndex = 16
        Me.pageBML.Controls.Add(Me.GroupBox3)
        Me.pageBML.Controls.Add(Me.GroupBox2)
        Me.pageBML.Location = New System.Drawing.Point(4, 42)
        Me.pageBML.Name = "pageBML"
        Me.pageBML.Size = New System.Drawing.Size(552, 350)
        Me.pageBML.TabIndex = 9
        Me.pageBML.Text = "BML"
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerSSN)
        Me.GroupBox3.Controls.Add(Me.Label108)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerBirthDate)
        Me.GroupBox3.Controls.Add(Me.Label109)
        Me.GroupBox3.Controls.Add(Me.txtBMLItemCategory)
        Me.GroupBox3.Controls.Add(Me.Label110)
        Me.GroupBox3.Controls.Add(Me.txtBMLProductDeliveryType)
        Me.GroupBox3.Controls.Add(Me.Label111)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerSavingsAccount)
        Me.GroupBox3.Controls.Add(Me.Label112)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerCheckingAccount)
        Me.GroupBox3.Controls.Add(Me.Label106)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerResidenceStatus)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerAnnualIncome)
        Me.GroupBox3.Controls.Add(Me.Label104)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerType)
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.txtBMLCustomerRegDate)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.txtBMLTNCVersion)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.txtBMLShippingCost)
        Me.GroupBox3.Location = New System.Drawing.Point(272, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(272, 264)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.Label107.BackColor = System.Drawing.SystemColors.Control
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(144, 216)
        Me.Label107.Name = "Label107"
        Me.Label107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label107.Size = New System.Drawing.Size(80, 17)
        Me.Label107.TabIndex = 105
        Me.Label107.Text = "SSN"
        Me.txtBMLCustomerSSN.AcceptsReturn = True
        Me.txtBMLCustomerSSN.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerSSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerSSN.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerSSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerSSN.Location = New System.Drawing.Point(144, 236)
        Me.txtBMLCustomerSSN.MaxLength = 0
        Me.txtBMLCustomerSSN.Name = "txtBMLCustomerSSN"
        Me.txtBMLCustomerSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerSSN.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerSSN.TabIndex = 106
        Me.Label108.BackColor = System.Drawing.SystemColors.Control
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(144, 176)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(80, 17)
        Me.Label108.TabIndex = 103
        Me.Label108.Text = "Birth Date"
        Me.txtBMLCustomerBirthDate.AcceptsReturn = True
        Me.txtBMLCustomerBirthDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerBirthDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerBirthDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerBirthDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerBirthDate.Location = New System.Drawing.Point(144, 196)
        Me.txtBMLCustomerBirthDate.MaxLength = 0
        Me.txtBMLCustomerBirthDate.Name = "txtBMLCustomerBirthDate"
        Me.txtBMLCustomerBirthDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerBirthDate.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerBirthDate.TabIndex = 104
        Me.Label109.BackColor = System.Drawing.SystemColors.Control
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Location = New System.Drawing.Point(144, 136)
        Me.Label109.Name = "Label109"
        Me.Label109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label109.Size = New System.Drawing.Size(80, 17)
        Me.Label109.TabIndex = 101
        Me.Label109.Text = "Item Category"
        Me.txtBMLItemCategory.AcceptsReturn = True
        Me.txtBMLItemCategory.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLItemCategory.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLItemCategory.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLItemCategory.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLItemCategory.Location = New System.Drawing.Point(144, 156)
        Me.txtBMLItemCategory.MaxLength = 0
        Me.txtBMLItemCategory.Name = "txtBMLItemCategory"
        Me.txtBMLItemCategory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLItemCategory.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLItemCategory.TabIndex = 102
        Me.Label110.BackColor = System.Drawing.SystemColors.Control
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label110.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Location = New System.Drawing.Point(144, 96)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(80, 17)
        Me.Label110.TabIndex = 99
        Me.Label110.Text = "Delivery Type"
        Me.txtBMLProductDeliveryType.AcceptsReturn = True
        Me.txtBMLProductDeliveryType.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLProductDeliveryType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLProductDeliveryType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLProductDeliveryType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLProductDeliveryType.Location = New System.Drawing.Point(144, 116)
        Me.txtBMLProductDeliveryType.MaxLength = 0
        Me.txtBMLProductDeliveryType.Name = "txtBMLProductDeliveryType"
        Me.txtBMLProductDeliveryType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLProductDeliveryType.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLProductDeliveryType.TabIndex = 100
        Me.Label111.BackColor = System.Drawing.SystemColors.Control
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(144, 56)
        Me.Label111.Name = "Label111"
        Me.Label111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label111.Size = New System.Drawing.Size(112, 17)
        Me.Label111.TabIndex = 97
        Me.Label111.Text = "Savings Account"
        Me.txtBMLCustomerSavingsAccount.AcceptsReturn = True
        Me.txtBMLCustomerSavingsAccount.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerSavingsAccount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerSavingsAccount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerSavingsAccount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerSavingsAccount.Location = New System.Drawing.Point(144, 76)
        Me.txtBMLCustomerSavingsAccount.MaxLength = 0
        Me.txtBMLCustomerSavingsAccount.Name = "txtBMLCustomerSavingsAccount"
        Me.txtBMLCustomerSavingsAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerSavingsAccount.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerSavingsAccount.TabIndex = 98
        Me.Label112.BackColor = System.Drawing.SystemColors.Control
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label112.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(144, 16)
        Me.Label112.Name = "Label112"
        Me.Label112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label112.Size = New System.Drawing.Size(104, 17)
        Me.Label112.TabIndex = 95
        Me.Label112.Text = "Checking Account"
        Me.txtBMLCustomerCheckingAccount.AcceptsReturn = True
        Me.txtBMLCustomerCheckingAccount.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerCheckingAccount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerCheckingAccount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerCheckingAccount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerCheckingAccount.Location = New System.Drawing.Point(144, 36)
        Me.txtBMLCustomerCheckingAccount.MaxLength = 0
        Me.txtBMLCustomerCheckingAccount.Name = "txtBMLCustomerCheckingAccount"
        Me.txtBMLCustomerCheckingAccount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerCheckingAccount.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerCheckingAccount.TabIndex = 96
        Me.Label106.BackColor = System.Drawing.SystemColors.Control
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(8, 216)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(96, 17)
        Me.Label106.TabIndex = 93
        Me.Label106.Text = "Residence Status"
        Me.txtBMLCustomerResidenceStatus.AcceptsReturn = True
        Me.txtBMLCustomerResidenceStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerResidenceStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerResidenceStatus.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerResidenceStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerResidenceStatus.Location = New System.Drawing.Point(8, 236)
        Me.txtBMLCustomerResidenceStatus.MaxLength = 0
        Me.txtBMLCustomerResidenceStatus.Name = "txtBMLCustomerResidenceStatus"
        Me.txtBMLCustomerResidenceStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerResidenceStatus.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerResidenceStatus.TabIndex = 94
        Me.Label105.BackColor = System.Drawing.SystemColors.Control
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Location = New System.Drawing.Point(8, 176)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(80, 17)
        Me.Label105.TabIndex = 91
        Me.Label105.Text = "Annual Income"
        Me.txtBMLCustomerAnnualIncome.AcceptsReturn = True
        Me.txtBMLCustomerAnnualIncome.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerAnnualIncome.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerAnnualIncome.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerAnnualIncome.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerAnnualIncome.Location = New System.Drawing.Point(8, 196)
        Me.txtBMLCustomerAnnualIncome.MaxLength = 0
        Me.txtBMLCustomerAnnualIncome.Name = "txtBMLCustomerAnnualIncome"
        Me.txtBMLCustomerAnnualIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerAnnualIncome.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerAnnualIncome.TabIndex = 92
        Me.Label104.BackColor = System.Drawing.SystemColors.Control
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(8, 136)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(80, 17)
        Me.Label104.TabIndex = 89
        Me.Label104.Text = "Customer Type"
        Me.txtBMLCustomerType.AcceptsReturn = True
        Me.txtBMLCustomerType.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerType.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerType.Location = New System.Drawing.Point(8, 156)
        Me.txtBMLCustomerType.MaxLength = 0
        Me.txtBMLCustomerType.Name = "txtBMLCustomerType"
        Me.txtBMLCustomerType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerType.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerType.TabIndex = 90
        Me.Label103.BackColor = System.Drawing.SystemColors.Control
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Location = New System.Drawing.Point(8, 96)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(112, 17)
        Me.Label103.TabIndex = 87
        Me.Label103.Text = "Customer Reg Date"
        Me.txtBMLCustomerRegDate.AcceptsReturn = True
        Me.txtBMLCustomerRegDate.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLCustomerRegDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLCustomerRegDate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLCustomerRegDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLCustomerRegDate.Location = New System.Drawing.Point(8, 116)
        Me.txtBMLCustomerRegDate.MaxLength = 0
        Me.txtBMLCustomerRegDate.Name = "txtBMLCustomerRegDate"
        Me.txtBMLCustomerRegDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLCustomerRegDate.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLCustomerRegDate.TabIndex = 88
        Me.Label102.BackColor = System.Drawing.SystemColors.Control
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Location = New System.Drawing.Point(8, 56)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(80, 17)
        Me.Label102.TabIndex = 85
        Me.Label102.Text = "TNC Version"
        Me.txtBMLTNCVersion.AcceptsReturn = True
        Me.txtBMLTNCVersion.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLTNCVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLTNCVersion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLTNCVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLTNCVersion.Location = New System.Drawing.Point(8, 76)
        Me.txtBMLTNCVersion.MaxLength = 0
        Me.txtBMLTNCVersion.Name = "txtBMLTNCVersion"
        Me.txtBMLTNCVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLTNCVersion.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLTNCVersion.TabIndex = 86
        Me.Label101.BackColor = System.Drawing.SystemColors.Control
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Location = New System.Drawing.Point(8, 16)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(80, 17)
        Me.Label101.TabIndex = 83
        Me.Label101.Text = "Shipping Cost"
        Me.txtBMLShippingCost.AcceptsReturn = True
        Me.txtBMLShippingCost.BackColor = System.Drawing.SystemColors.Window
        Me.txtBMLShippingCost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBMLShippingCost.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBMLShippingCost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBMLShippingCost.Location = New System.Drawing.Point(8, 36)
        Me.txtBMLShippingCost.MaxLength = 0
        Me.txtBMLShippingCost.Name = "txtBMLShippingCost"
        Me.txtBMLShippingCost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBMLShippingCost.Size = New System.Drawing.Size(112, 20)
        Me.txtBMLShippingCost.TabIndex = 84
        Me.GroupBox2.Controls.Add(Me.txtAVSDestCountryCd)
        Me.GroupBox2.Controls.Add(Me.Label113)
        Me.GroupBox2.Controls.Add(Me.Label99)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestPhone)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestZip)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestState)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestCity)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestAddress2)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestAddress1)
        Me.GroupBox2.Controls.Add(Me.txtAVSDestName)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(256, 224)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "AVS Destination Address"
        Me.txtAVSDestCountryCd.AcceptsReturn = True
        Me.txtAVSDestCountryCd.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestCountryCd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestCountryCd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestCountryCd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestCountryCd.Location = New System.Drawing.Point(88, 160)
        Me.txtAVSDestCountryCd.MaxLength = 0
        Me.txtAVSDestCountryCd.Name = "txtAVSDestCountryCd"
        Me.txtAVSDestCountryCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestCountryCd.Size = New System.Drawing.Size(65, 20)
        Me.txtAVSDestCountryCd.TabIndex = 91
        Me.Label113.BackColor = System.Drawing.SystemColors.Control
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label113.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(16, 160)
        Me.Label113.Name = "Label113"
        Me.Label113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label113.Size = New System.Drawing.Size(64, 17)
        Me.Label113.TabIndex = 90
        Me.Label113.Text = "Country Cd."
        Me.Label99.BackColor = System.Drawing.SystemColors.Control
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(16, 184)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(40, 17)
        Me.Label99.TabIndex = 88
        Me.Label99.Text = "Phone"
        Me.txtAVSDestPhone.AcceptsReturn = True
        Me.txtAVSDestPhone.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestPhone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestPhone.Location = New System.Drawing.Point(88, 184)
        Me.txtAVSDestPhone.MaxLength = 0
        Me.txtAVSDestPhone.Name = "txtAVSDestPhone"
        Me.txtAVSDestPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestPhone.Size = New System.Drawing.Size(153, 20)
        Me.txtAVSDestPhone.TabIndex = 89
        Me.Label94.BackColor = System.Drawing.SystemColors.Control
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(16, 112)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(41, 17)
        Me.Label94.TabIndex = 80
        Me.Label94.Text = "State"
        Me.txtAVSDestZip.AcceptsReturn = True
        Me.txtAVSDestZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestZip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestZip.Location = New System.Drawing.Point(88, 136)
        Me.txtAVSDestZip.MaxLength = 0
        Me.txtAVSDestZip.Name = "txtAVSDestZip"
        Me.txtAVSDestZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestZip.Size = New System.Drawing.Size(65, 20)
        Me.txtAVSDestZip.TabIndex = 86
        Me.Label95.BackColor = System.Drawing.SystemColors.Control
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(16, 136)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(25, 17)
        Me.Label95.TabIndex = 81
        Me.Label95.Text = "Zip"
        Me.Label96.BackColor = System.Drawing.SystemColors.Control
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(16, 88)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(25, 17)
        Me.Label96.TabIndex = 79
        Me.Label96.Text = "City"
        Me.txtAVSDestState.AcceptsReturn = True
        Me.txtAVSDestState.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestState.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestState.Location = New System.Drawing.Point(88, 112)
        Me.txtAVSDestState.MaxLength = 0
        Me.txtAVSDestState.Name = "txtAVSDestState"
        Me.txtAVSDestState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestState.Size = New System.Drawing.Size(33, 20)
        Me.txtAVSDestState.TabIndex = 85
        Me.txtAVSDestCity.AcceptsReturn = True
        Me.txtAVSDestCity.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestCity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestCity.Location = New System.Drawing.Point(88, 88)
        Me.txtAVSDestCity.MaxLength = 0
        Me.txtAVSDestCity.Name = "txtAVSDestCity"
        Me.txtAVSDestCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestCity.Size = New System.Drawing.Size(153, 20)
        Me.txtAVSDestCity.TabIndex = 84
        Me.Label97.BackColor = System.Drawing.SystemColors.Control
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Location = New System.Drawing.Point(16, 16)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(41, 17)
        Me.Label97.TabIndex = 77
        Me.Label97.Text = "Name"
        Me.Label98.BackColor = System.Drawing.SystemColors.Control
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
