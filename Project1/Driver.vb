Partial Friend Class Driver
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
	''' <summary>
	''' Controls exist only after InitializeComponent runs, so use them after this call.
	''' </summary>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmdSettings = New System.Windows.Forms.Button
		Me.btnGo = New System.Windows.Forms.Button
		Me.comboTest = New System.Windows.Forms.ComboBox
		Me.frameTransactionResult = New System.Windows.Forms.GroupBox
		Me.txtTransStatus = New System.Windows.Forms.TextBox
		Me.txtMessage = New System.Windows.Forms.RichTextBox
		Me.txtMessageType = New System.Windows.Forms.TextBox
		Me.txtApproved = New System.Windows.Forms.TextBox
		Me.txtAVSCode = New System.Windows.Forms.TextBox
		Me.txtCAVVRespCode = New System.Windows.Forms.TextBox
		Me.txtResponseCode = New System.Windows.Forms.TextBox
		Me.txtAuthCode = New System.Windows.Forms.TextBox
		Me.txtMCRecurringAdviceCode = New System.Windows.Forms.TextBox
		Me.txtCardType = New System.Windows.Forms.TextBox
		Me.txtCVV2Code = New System.Windows.Forms.TextBox
		Me.txtGood = New System.Windows.Forms.TextBox
		Me.frameFlexCacheResults = New System.Windows.Forms.GroupBox
		Me.txtAutoAuthFlexRequestedAmt = New System.Windows.Forms.TextBox
		Me.txtAuthApproved = New System.Windows.Forms.TextBox
		Me.txtAuthStatus = New System.Windows.Forms.TextBox
		Me.frameLine = New System.Windows.Forms.GroupBox
		Me.txtFailedAccountNumber = New System.Windows.Forms.TextBox
		Me.txtRedeemedAmount = New System.Windows.Forms.TextBox
		Me.txtAccountBalance = New System.Windows.Forms.TextBox
		Me.lblAutoAuthStatus = New System.Windows.Forms.Label
		Me.lblAutoAuth = New System.Windows.Forms.Label
		Me.lblRedeemedAmount = New System.Windows.Forms.Label
		Me.lblBatchFailedAccountNumber = New System.Windows.Forms.Label
		Me.lblAccountBalance = New System.Windows.Forms.Label
		Me.lblStatusMessage = New System.Windows.Forms.Label
		Me.labelTxRefNum = New System.Windows.Forms.Label
		Me.txtAuthTxRef = New System.Windows.Forms.TextBox
		Me.lblRequestedAmount = New System.Windows.Forms.Label
		Me.frameProfileResults = New System.Windows.Forms.GroupBox
		Me.txtCustomerRefNum = New System.Windows.Forms.TextBox
		Me.txtProfileAction = New System.Windows.Forms.TextBox
		Me.txtProfileProcStatus = New System.Windows.Forms.TextBox
		Me.lblProfileAction = New System.Windows.Forms.Label
		Me.lblProfileProcStatus = New System.Windows.Forms.Label
		Me.lblCustomerRefNum = New System.Windows.Forms.Label
		Me.txtTxRefNum = New System.Windows.Forms.TextBox
		Me.lblMessageType = New System.Windows.Forms.Label
		Me.lblAVSCode = New System.Windows.Forms.Label
		Me.lblMCRecurring = New System.Windows.Forms.Label
		Me.lblCAVVCode = New System.Windows.Forms.Label
		Me.lblStatus = New System.Windows.Forms.Label
		Me.lblRespCode = New System.Windows.Forms.Label
		Me.lblCardType = New System.Windows.Forms.Label
		Me.lblCVV2Code = New System.Windows.Forms.Label
		Me.lblApproved = New System.Windows.Forms.Label
		Me.lblGood = New System.Windows.Forms.Label
		Me.lblAuthCode = New System.Windows.Forms.Label
		Me.lblTxRefNum = New System.Windows.Forms.Label
		Me.lblMessage = New System.Windows.Forms.Label
		Me.lblTest = New System.Windows.Forms.Label
		Me.btnLoadTest = New System.Windows.Forms.Button
		Me.frameTransactionResult.SuspendLayout()
		Me.frameFlexCacheResults.SuspendLayout()
		Me.frameProfileResults.SuspendLayout()
		Me.SuspendLayout()
		'
		'cmdSettings
		'
		Me.cmdSettings.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSettings.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSettings.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSettings.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSettings.Location = New System.Drawing.Point(352, 8)
		Me.cmdSettings.Name = "cmdSettings"
		Me.cmdSettings.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSettings.TabIndex = 12
		Me.cmdSettings.Text = "Settings ..."
		'
		'btnGo
		'
		Me.btnGo.BackColor = System.Drawing.SystemColors.Control
		Me.btnGo.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnGo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnGo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnGo.Location = New System.Drawing.Point(272, 8)
		Me.btnGo.Name = "btnGo"
		Me.btnGo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnGo.TabIndex = 2
		Me.btnGo.Text = "Go"
		'
		'comboTest
		'
		Me.comboTest.BackColor = System.Drawing.SystemColors.Window
		Me.comboTest.Cursor = System.Windows.Forms.Cursors.Default
		Me.comboTest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboTest.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comboTest.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comboTest.Location = New System.Drawing.Point(40, 8)
		Me.comboTest.MaxDropDownItems = 30
		Me.comboTest.Name = "comboTest"
		Me.comboTest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comboTest.Size = New System.Drawing.Size(224, 22)
		Me.comboTest.TabIndex = 1
		'
		'frameTransactionResult
		'
		Me.frameTransactionResult.BackColor = System.Drawing.SystemColors.Control
		Me.frameTransactionResult.Controls.Add(Me.txtTransStatus)
		Me.frameTransactionResult.Controls.Add(Me.txtMessage)
		Me.frameTransactionResult.Controls.Add(Me.txtMessageType)
		Me.frameTransactionResult.Controls.Add(Me.txtApproved)
		Me.frameTransactionResult.Controls.Add(Me.txtAVSCode)
		Me.frameTransactionResult.Controls.Add(Me.txtCAVVRespCode)
		Me.frameTransactionResult.Controls.Add(Me.txtResponseCode)
		Me.frameTransactionResult.Controls.Add(Me.txtAuthCode)
		Me.frameTransactionResult.Controls.Add(Me.txtMCRecurringAdviceCode)
		Me.frameTransactionResult.Controls.Add(Me.txtCardType)
		Me.frameTransactionResult.Controls.Add(Me.txtCVV2Code)
		Me.frameTransactionResult.Controls.Add(Me.txtGood)
		Me.frameTransactionResult.Controls.Add(Me.frameFlexCacheResults)
		Me.frameTransactionResult.Controls.Add(Me.frameProfileResults)
		Me.frameTransactionResult.Controls.Add(Me.txtTxRefNum)
		Me.frameTransactionResult.Controls.Add(Me.lblMessageType)
		Me.frameTransactionResult.Controls.Add(Me.lblAVSCode)
		Me.frameTransactionResult.Controls.Add(Me.lblMCRecurring)
		Me.frameTransactionResult.Controls.Add(Me.lblCAVVCode)
		Me.frameTransactionResult.Controls.Add(Me.lblStatus)
		Me.frameTransactionResult.Controls.Add(Me.lblRespCode)
		Me.frameTransactionResult.Controls.Add(Me.lblCardType)
		Me.frameTransactionResult.Controls.Add(Me.lblCVV2Code)
		Me.frameTransactionResult.Controls.Add(Me.lblApproved)
		Me.frameTransactionResult.Controls.Add(Me.lblGood)
		Me.frameTransactionResult.Controls.Add(Me.lblAuthCode)
		Me.frameTransactionResult.Controls.Add(Me.lblTxRefNum)
		Me.frameTransactionResult.Controls.Add(Me.lblMessage)
		Me.frameTransactionResult.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frameTransactionResult.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frameTransactionResult.Location = New System.Drawing.Point(8, 40)
		Me.frameTransactionResult.Name = "frameTransactionResult"
		Me.frameTransactionResult.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frameTransactionResult.Size = New System.Drawing.Size(481, 520)
		Me.frameTransactionResult.TabIndex = 7
		Me.frameTransactionResult.TabStop = False
		Me.frameTransactionResult.Text = "Transaction Result"
		'
		'txtTransStatus
		'
		Me.txtTransStatus.Location = New System.Drawing.Point(88, 48)
		Me.txtTransStatus.Name = "txtTransStatus"
		Me.txtTransStatus.Size = New System.Drawing.Size(72, 20)
		Me.txtTransStatus.TabIndex = 66
		Me.txtTransStatus.Text = ""
		'
		'txtMessage
		'
		Me.txtMessage.Location = New System.Drawing.Point(16, 448)
		Me.txtMessage.Name = "txtMessage"
		Me.txtMessage.Size = New System.Drawing.Size(448, 64)
		Me.txtMessage.TabIndex = 65
		Me.txtMessage.Text = ""
		'
		'txtMessageType
		'
		Me.txtMessageType.AcceptsReturn = True
		Me.txtMessageType.AutoSize = False
		Me.txtMessageType.BackColor = System.Drawing.SystemColors.Window
		Me.txtMessageType.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMessageType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMessageType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMessageType.Location = New System.Drawing.Point(264, 144)
		Me.txtMessageType.MaxLength = 0
		Me.txtMessageType.Name = "txtMessageType"
		Me.txtMessageType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMessageType.Size = New System.Drawing.Size(81, 19)
		Me.txtMessageType.TabIndex = 63
		Me.txtMessageType.Text = ""
		'
		'txtApproved
		'
		Me.txtApproved.AcceptsReturn = True
		Me.txtApproved.AutoSize = False
		Me.txtApproved.BackColor = System.Drawing.SystemColors.Window
		Me.txtApproved.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtApproved.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtApproved.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtApproved.Location = New System.Drawing.Point(88, 72)
		Me.txtApproved.MaxLength = 0
		Me.txtApproved.Name = "txtApproved"
		Me.txtApproved.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtApproved.Size = New System.Drawing.Size(73, 19)
		Me.txtApproved.TabIndex = 53
		Me.txtApproved.Text = ""
		'
		'txtAVSCode
		'
		Me.txtAVSCode.AcceptsReturn = True
		Me.txtAVSCode.AutoSize = False
		Me.txtAVSCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtAVSCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAVSCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAVSCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAVSCode.Location = New System.Drawing.Point(264, 72)
		Me.txtAVSCode.MaxLength = 0
		Me.txtAVSCode.Name = "txtAVSCode"
		Me.txtAVSCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAVSCode.Size = New System.Drawing.Size(81, 19)
		Me.txtAVSCode.TabIndex = 52
		Me.txtAVSCode.Text = ""
		'
		'txtCAVVRespCode
		'
		Me.txtCAVVRespCode.AcceptsReturn = True
		Me.txtCAVVRespCode.AutoSize = False
		Me.txtCAVVRespCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtCAVVRespCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCAVVRespCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCAVVRespCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCAVVRespCode.Location = New System.Drawing.Point(264, 120)
		Me.txtCAVVRespCode.MaxLength = 0
		Me.txtCAVVRespCode.Name = "txtCAVVRespCode"
		Me.txtCAVVRespCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCAVVRespCode.Size = New System.Drawing.Size(81, 19)
		Me.txtCAVVRespCode.TabIndex = 41
		Me.txtCAVVRespCode.Text = ""
		'
		'txtResponseCode
		'
		Me.txtResponseCode.AcceptsReturn = True
		Me.txtResponseCode.AutoSize = False
		Me.txtResponseCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtResponseCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResponseCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtResponseCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResponseCode.Location = New System.Drawing.Point(264, 96)
		Me.txtResponseCode.MaxLength = 0
		Me.txtResponseCode.Name = "txtResponseCode"
		Me.txtResponseCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResponseCode.Size = New System.Drawing.Size(81, 19)
		Me.txtResponseCode.TabIndex = 40
		Me.txtResponseCode.Text = ""
		'
		'txtAuthCode
		'
		Me.txtAuthCode.AcceptsReturn = True
		Me.txtAuthCode.AutoSize = False
		Me.txtAuthCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtAuthCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAuthCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAuthCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAuthCode.Location = New System.Drawing.Point(264, 48)
		Me.txtAuthCode.MaxLength = 0
		Me.txtAuthCode.Name = "txtAuthCode"
		Me.txtAuthCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAuthCode.Size = New System.Drawing.Size(81, 19)
		Me.txtAuthCode.TabIndex = 39
		Me.txtAuthCode.Text = ""
		'
		'txtMCRecurringAdviceCode
		'
		Me.txtMCRecurringAdviceCode.AcceptsReturn = True
		Me.txtMCRecurringAdviceCode.AutoSize = False
		Me.txtMCRecurringAdviceCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtMCRecurringAdviceCode.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMCRecurringAdviceCode.Enabled = False
		Me.txtMCRecurringAdviceCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMCRecurringAdviceCode.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMCRecurringAdviceCode.Location = New System.Drawing.Point(88, 144)
		Me.txtMCRecurringAdviceCode.MaxLength = 0
		Me.txtMCRecurringAdviceCode.Name = "txtMCRecurringAdviceCode"
		Me.txtMCRecurringAdviceCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMCRecurringAdviceCode.Size = New System.Drawing.Size(73, 19)
		Me.txtMCRecurringAdviceCode.TabIndex = 38
		Me.txtMCRecurringAdviceCode.Text = ""
		'
		'txtCardType
		'
		Me.txtCardType.AcceptsReturn = True
		Me.txtCardType.AutoSize = False
		Me.txtCardType.BackColor = System.Drawing.SystemColors.Window
		Me.txtCardType.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCardType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCardType.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCardType.Location = New System.Drawing.Point(88, 120)
		Me.txtCardType.MaxLength = 0
		Me.txtCardType.Name = "txtCardType"
		Me.txtCardType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCardType.Size = New System.Drawing.Size(73, 19)
		Me.txtCardType.TabIndex = 37
		Me.txtCardType.Text = ""
		'
		'txtCVV2Code
		'
		Me.txtCVV2Code.AcceptsReturn = True
		Me.txtCVV2Code.AutoSize = False
		Me.txtCVV2Code.BackColor = System.Drawing.SystemColors.Window
		Me.txtCVV2Code.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCVV2Code.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCVV2Code.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCVV2Code.Location = New System.Drawing.Point(88, 96)
		Me.txtCVV2Code.MaxLength = 0
		Me.txtCVV2Code.Name = "txtCVV2Code"
		Me.txtCVV2Code.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCVV2Code.Size = New System.Drawing.Size(73, 19)
		Me.txtCVV2Code.TabIndex = 36
		Me.txtCVV2Code.Text = ""
		'
		'txtGood
		'
		Me.txtGood.AcceptsReturn = True
		Me.txtGood.AutoSize = False
		Me.txtGood.BackColor = System.Drawing.SystemColors.Window
		Me.txtGood.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGood.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtGood.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGood.Location = New System.Drawing.Point(88, 24)
		Me.txtGood.MaxLength = 0
		Me.txtGood.Name = "txtGood"
		Me.txtGood.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGood.Size = New System.Drawing.Size(73, 19)
		Me.txtGood.TabIndex = 34
		Me.txtGood.Text = ""
		'
		'frameFlexCacheResults
		'
		Me.frameFlexCacheResults.BackColor = System.Drawing.SystemColors.Control
		Me.frameFlexCacheResults.Controls.Add(Me.txtAutoAuthFlexRequestedAmt)
		Me.frameFlexCacheResults.Controls.Add(Me.txtAuthApproved)
		Me.frameFlexCacheResults.Controls.Add(Me.txtAuthStatus)
		Me.frameFlexCacheResults.Controls.Add(Me.frameLine)
		Me.frameFlexCacheResults.Controls.Add(Me.txtFailedAccountNumber)
		Me.frameFlexCacheResults.Controls.Add(Me.txtRedeemedAmount)
		Me.frameFlexCacheResults.Controls.Add(Me.txtAccountBalance)
		Me.frameFlexCacheResults.Controls.Add(Me.lblAutoAuthStatus)
		Me.frameFlexCacheResults.Controls.Add(Me.lblAutoAuth)
		Me.frameFlexCacheResults.Controls.Add(Me.lblRedeemedAmount)
		Me.frameFlexCacheResults.Controls.Add(Me.lblBatchFailedAccountNumber)
		Me.frameFlexCacheResults.Controls.Add(Me.lblAccountBalance)
		Me.frameFlexCacheResults.Controls.Add(Me.lblStatusMessage)
		Me.frameFlexCacheResults.Controls.Add(Me.labelTxRefNum)
		Me.frameFlexCacheResults.Controls.Add(Me.txtAuthTxRef)
		Me.frameFlexCacheResults.Controls.Add(Me.lblRequestedAmount)
		Me.frameFlexCacheResults.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frameFlexCacheResults.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frameFlexCacheResults.Location = New System.Drawing.Point(16, 256)
		Me.frameFlexCacheResults.Name = "frameFlexCacheResults"
		Me.frameFlexCacheResults.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frameFlexCacheResults.Size = New System.Drawing.Size(449, 168)
		Me.frameFlexCacheResults.TabIndex = 33
		Me.frameFlexCacheResults.TabStop = False
		Me.frameFlexCacheResults.Text = "FlexCache Results"
		'
		'txtAutoAuthFlexRequestedAmt
		'
		Me.txtAutoAuthFlexRequestedAmt.AcceptsReturn = True
		Me.txtAutoAuthFlexRequestedAmt.AutoSize = False
		Me.txtAutoAuthFlexRequestedAmt.BackColor = System.Drawing.SystemColors.Window
		Me.txtAutoAuthFlexRequestedAmt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAutoAuthFlexRequestedAmt.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAutoAuthFlexRequestedAmt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAutoAuthFlexRequestedAmt.Location = New System.Drawing.Point(344, 112)
		Me.txtAutoAuthFlexRequestedAmt.MaxLength = 0
		Me.txtAutoAuthFlexRequestedAmt.Name = "txtAutoAuthFlexRequestedAmt"
		Me.txtAutoAuthFlexRequestedAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAutoAuthFlexRequestedAmt.Size = New System.Drawing.Size(73, 19)
		Me.txtAutoAuthFlexRequestedAmt.TabIndex = 58
		Me.txtAutoAuthFlexRequestedAmt.Text = ""
		'
		'txtAuthApproved
		'
		Me.txtAuthApproved.AcceptsReturn = True
		Me.txtAuthApproved.AutoSize = False
		Me.txtAuthApproved.BackColor = System.Drawing.SystemColors.Window
		Me.txtAuthApproved.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAuthApproved.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAuthApproved.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAuthApproved.Location = New System.Drawing.Point(104, 136)
		Me.txtAuthApproved.MaxLength = 0
		Me.txtAuthApproved.Name = "txtAuthApproved"
		Me.txtAuthApproved.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAuthApproved.Size = New System.Drawing.Size(73, 19)
		Me.txtAuthApproved.TabIndex = 57
		Me.txtAuthApproved.Text = ""
		'
		'txtAuthStatus
		'
		Me.txtAuthStatus.AcceptsReturn = True
		Me.txtAuthStatus.AutoSize = False
		Me.txtAuthStatus.BackColor = System.Drawing.SystemColors.Window
		Me.txtAuthStatus.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAuthStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAuthStatus.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAuthStatus.Location = New System.Drawing.Point(104, 112)
		Me.txtAuthStatus.MaxLength = 0
		Me.txtAuthStatus.Name = "txtAuthStatus"
		Me.txtAuthStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAuthStatus.Size = New System.Drawing.Size(73, 19)
		Me.txtAuthStatus.TabIndex = 51
		Me.txtAuthStatus.Text = ""
		'
		'frameLine
		'
		Me.frameLine.BackColor = System.Drawing.SystemColors.Control
		Me.frameLine.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frameLine.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frameLine.Location = New System.Drawing.Point(8, 72)
		Me.frameLine.Name = "frameLine"
		Me.frameLine.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frameLine.Size = New System.Drawing.Size(417, 9)
		Me.frameLine.TabIndex = 48
		Me.frameLine.TabStop = False
		'
		'txtFailedAccountNumber
		'
		Me.txtFailedAccountNumber.AcceptsReturn = True
		Me.txtFailedAccountNumber.AutoSize = False
		Me.txtFailedAccountNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtFailedAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFailedAccountNumber.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFailedAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFailedAccountNumber.Location = New System.Drawing.Point(336, 24)
		Me.txtFailedAccountNumber.MaxLength = 0
		Me.txtFailedAccountNumber.Name = "txtFailedAccountNumber"
		Me.txtFailedAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFailedAccountNumber.Size = New System.Drawing.Size(81, 19)
		Me.txtFailedAccountNumber.TabIndex = 47
		Me.txtFailedAccountNumber.Text = ""
		'
		'txtRedeemedAmount
		'
		Me.txtRedeemedAmount.AcceptsReturn = True
		Me.txtRedeemedAmount.AutoSize = False
		Me.txtRedeemedAmount.BackColor = System.Drawing.SystemColors.Window
		Me.txtRedeemedAmount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRedeemedAmount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRedeemedAmount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRedeemedAmount.Location = New System.Drawing.Point(120, 24)
		Me.txtRedeemedAmount.MaxLength = 0
		Me.txtRedeemedAmount.Name = "txtRedeemedAmount"
		Me.txtRedeemedAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRedeemedAmount.Size = New System.Drawing.Size(73, 19)
		Me.txtRedeemedAmount.TabIndex = 46
		Me.txtRedeemedAmount.Text = ""
		'
		'txtAccountBalance
		'
		Me.txtAccountBalance.AcceptsReturn = True
		Me.txtAccountBalance.AutoSize = False
		Me.txtAccountBalance.BackColor = System.Drawing.SystemColors.Window
		Me.txtAccountBalance.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAccountBalance.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAccountBalance.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAccountBalance.Location = New System.Drawing.Point(120, 48)
		Me.txtAccountBalance.MaxLength = 0
		Me.txtAccountBalance.Name = "txtAccountBalance"
		Me.txtAccountBalance.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAccountBalance.Size = New System.Drawing.Size(73, 19)
		Me.txtAccountBalance.TabIndex = 45
		Me.txtAccountBalance.Text = ""
		'
		'lblAutoAuthStatus
		'
		Me.lblAutoAuthStatus.BackColor = System.Drawing.SystemColors.Control
		Me.lblAutoAuthStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAutoAuthStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAutoAuthStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAutoAuthStatus.Location = New System.Drawing.Point(16, 112)
		Me.lblAutoAuthStatus.Name = "lblAutoAuthStatus"
		Me.lblAutoAuthStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAutoAuthStatus.Size = New System.Drawing.Size(41, 17)
		Me.lblAutoAuthStatus.TabIndex = 50
		Me.lblAutoAuthStatus.Text = "Status"
		'
		'lblAutoAuth
		'
		Me.lblAutoAuth.BackColor = System.Drawing.SystemColors.Control
		Me.lblAutoAuth.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAutoAuth.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAutoAuth.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAutoAuth.Location = New System.Drawing.Point(16, 88)
		Me.lblAutoAuth.Name = "lblAutoAuth"
		Me.lblAutoAuth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAutoAuth.Size = New System.Drawing.Size(113, 17)
		Me.lblAutoAuth.TabIndex = 49
		Me.lblAutoAuth.Text = "Auto Authorization"
		'
		'lblRedeemedAmount
		'
		Me.lblRedeemedAmount.BackColor = System.Drawing.SystemColors.Control
		Me.lblRedeemedAmount.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRedeemedAmount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRedeemedAmount.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRedeemedAmount.Location = New System.Drawing.Point(16, 24)
		Me.lblRedeemedAmount.Name = "lblRedeemedAmount"
		Me.lblRedeemedAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRedeemedAmount.Size = New System.Drawing.Size(104, 17)
		Me.lblRedeemedAmount.TabIndex = 44
		Me.lblRedeemedAmount.Text = "Redeemed Amount"
		'
		'lblBatchFailedAccountNumber
		'
		Me.lblBatchFailedAccountNumber.BackColor = System.Drawing.SystemColors.Control
		Me.lblBatchFailedAccountNumber.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblBatchFailedAccountNumber.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBatchFailedAccountNumber.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBatchFailedAccountNumber.Location = New System.Drawing.Point(216, 24)
		Me.lblBatchFailedAccountNumber.Name = "lblBatchFailedAccountNumber"
		Me.lblBatchFailedAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBatchFailedAccountNumber.Size = New System.Drawing.Size(120, 24)
		Me.lblBatchFailedAccountNumber.TabIndex = 43
		Me.lblBatchFailedAccountNumber.Text = "Batch Failed Account Number"
		'
		'lblAccountBalance
		'
		Me.lblAccountBalance.BackColor = System.Drawing.SystemColors.Control
		Me.lblAccountBalance.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAccountBalance.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAccountBalance.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAccountBalance.Location = New System.Drawing.Point(16, 48)
		Me.lblAccountBalance.Name = "lblAccountBalance"
		Me.lblAccountBalance.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAccountBalance.Size = New System.Drawing.Size(104, 17)
		Me.lblAccountBalance.TabIndex = 42
		Me.lblAccountBalance.Text = "Account Balance"
		'
		'lblStatusMessage
		'
		Me.lblStatusMessage.BackColor = System.Drawing.SystemColors.Control
		Me.lblStatusMessage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStatusMessage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStatusMessage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStatusMessage.Location = New System.Drawing.Point(16, 136)
		Me.lblStatusMessage.Name = "lblStatusMessage"
		Me.lblStatusMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStatusMessage.Size = New System.Drawing.Size(89, 17)
		Me.lblStatusMessage.TabIndex = 56
		Me.lblStatusMessage.Text = "Status Message"
		'
		'labelTxRefNum
		'
		Me.labelTxRefNum.BackColor = System.Drawing.SystemColors.Control
		Me.labelTxRefNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.labelTxRefNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.labelTxRefNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.labelTxRefNum.Location = New System.Drawing.Point(200, 136)
		Me.labelTxRefNum.Name = "labelTxRefNum"
		Me.labelTxRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.labelTxRefNum.Size = New System.Drawing.Size(65, 16)
		Me.labelTxRefNum.TabIndex = 11
		Me.labelTxRefNum.Text = "TxRefNum"
		'
		'txtAuthTxRef
		'
		Me.txtAuthTxRef.AcceptsReturn = True
		Me.txtAuthTxRef.AutoSize = False
		Me.txtAuthTxRef.BackColor = System.Drawing.SystemColors.Window
		Me.txtAuthTxRef.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAuthTxRef.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAuthTxRef.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAuthTxRef.Location = New System.Drawing.Point(264, 136)
		Me.txtAuthTxRef.MaxLength = 0
		Me.txtAuthTxRef.Name = "txtAuthTxRef"
		Me.txtAuthTxRef.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAuthTxRef.Size = New System.Drawing.Size(153, 19)
		Me.txtAuthTxRef.TabIndex = 59
		Me.txtAuthTxRef.Text = ""
		'
		'lblRequestedAmount
		'
		Me.lblRequestedAmount.BackColor = System.Drawing.SystemColors.Control
		Me.lblRequestedAmount.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRequestedAmount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRequestedAmount.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRequestedAmount.Location = New System.Drawing.Point(200, 112)
		Me.lblRequestedAmount.Name = "lblRequestedAmount"
		Me.lblRequestedAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRequestedAmount.Size = New System.Drawing.Size(105, 17)
		Me.lblRequestedAmount.TabIndex = 60
		Me.lblRequestedAmount.Text = "Requested Amount"
		'
		'frameProfileResults
		'
		Me.frameProfileResults.BackColor = System.Drawing.SystemColors.Control
		Me.frameProfileResults.Controls.Add(Me.txtCustomerRefNum)
		Me.frameProfileResults.Controls.Add(Me.txtProfileAction)
		Me.frameProfileResults.Controls.Add(Me.txtProfileProcStatus)
		Me.frameProfileResults.Controls.Add(Me.lblProfileAction)
		Me.frameProfileResults.Controls.Add(Me.lblProfileProcStatus)
		Me.frameProfileResults.Controls.Add(Me.lblCustomerRefNum)
		Me.frameProfileResults.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frameProfileResults.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frameProfileResults.Location = New System.Drawing.Point(16, 168)
		Me.frameProfileResults.Name = "frameProfileResults"
		Me.frameProfileResults.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frameProfileResults.Size = New System.Drawing.Size(449, 81)
		Me.frameProfileResults.TabIndex = 26
		Me.frameProfileResults.TabStop = False
		Me.frameProfileResults.Text = "Profile Results"
		'
		'txtCustomerRefNum
		'
		Me.txtCustomerRefNum.AcceptsReturn = True
		Me.txtCustomerRefNum.AutoSize = False
		Me.txtCustomerRefNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtCustomerRefNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCustomerRefNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCustomerRefNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCustomerRefNum.Location = New System.Drawing.Point(344, 24)
		Me.txtCustomerRefNum.MaxLength = 0
		Me.txtCustomerRefNum.Name = "txtCustomerRefNum"
		Me.txtCustomerRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCustomerRefNum.Size = New System.Drawing.Size(81, 19)
		Me.txtCustomerRefNum.TabIndex = 32
		Me.txtCustomerRefNum.Text = ""
		'
		'txtProfileAction
		'
		Me.txtProfileAction.AcceptsReturn = True
		Me.txtProfileAction.AutoSize = False
		Me.txtProfileAction.BackColor = System.Drawing.SystemColors.Window
		Me.txtProfileAction.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProfileAction.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProfileAction.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProfileAction.Location = New System.Drawing.Point(120, 24)
		Me.txtProfileAction.MaxLength = 0
		Me.txtProfileAction.Name = "txtProfileAction"
		Me.txtProfileAction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProfileAction.Size = New System.Drawing.Size(81, 19)
		Me.txtProfileAction.TabIndex = 31
		Me.txtProfileAction.Text = ""
		'
		'txtProfileProcStatus
		'
		Me.txtProfileProcStatus.AcceptsReturn = True
		Me.txtProfileProcStatus.AutoSize = False
		Me.txtProfileProcStatus.BackColor = System.Drawing.SystemColors.Window
		Me.txtProfileProcStatus.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProfileProcStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProfileProcStatus.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProfileProcStatus.Location = New System.Drawing.Point(120, 48)
		Me.txtProfileProcStatus.MaxLength = 0
		Me.txtProfileProcStatus.Name = "txtProfileProcStatus"
		Me.txtProfileProcStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProfileProcStatus.Size = New System.Drawing.Size(81, 19)
		Me.txtProfileProcStatus.TabIndex = 28
		Me.txtProfileProcStatus.Text = ""
		'
		'lblProfileAction
		'
		Me.lblProfileAction.BackColor = System.Drawing.SystemColors.Control
		Me.lblProfileAction.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProfileAction.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProfileAction.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProfileAction.Location = New System.Drawing.Point(16, 24)
		Me.lblProfileAction.Name = "lblProfileAction"
		Me.lblProfileAction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProfileAction.Size = New System.Drawing.Size(89, 17)
		Me.lblProfileAction.TabIndex = 29
		Me.lblProfileAction.Text = "Profile Action"
		'
		'lblProfileProcStatus
		'
		Me.lblProfileProcStatus.BackColor = System.Drawing.SystemColors.Control
		Me.lblProfileProcStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProfileProcStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProfileProcStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProfileProcStatus.Location = New System.Drawing.Point(16, 48)
		Me.lblProfileProcStatus.Name = "lblProfileProcStatus"
		Me.lblProfileProcStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProfileProcStatus.Size = New System.Drawing.Size(121, 17)
		Me.lblProfileProcStatus.TabIndex = 27
		Me.lblProfileProcStatus.Text = "Profile Proc Status"
		'
		'lblCustomerRefNum
		'
		Me.lblCustomerRefNum.BackColor = System.Drawing.SystemColors.Control
		Me.lblCustomerRefNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCustomerRefNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCustomerRefNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCustomerRefNum.Location = New System.Drawing.Point(232, 24)
		Me.lblCustomerRefNum.Name = "lblCustomerRefNum"
		Me.lblCustomerRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCustomerRefNum.Size = New System.Drawing.Size(113, 17)
		Me.lblCustomerRefNum.TabIndex = 30
		Me.lblCustomerRefNum.Text = "Customer Ref Num"
		'
		'txtTxRefNum
		'
		Me.txtTxRefNum.AcceptsReturn = True
		Me.txtTxRefNum.AutoSize = False
		Me.txtTxRefNum.BackColor = System.Drawing.SystemColors.Window
		Me.txtTxRefNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTxRefNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTxRefNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTxRefNum.Location = New System.Drawing.Point(264, 24)
		Me.txtTxRefNum.MaxLength = 0
		Me.txtTxRefNum.Name = "txtTxRefNum"
		Me.txtTxRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTxRefNum.Size = New System.Drawing.Size(177, 19)
		Me.txtTxRefNum.TabIndex = 10
		Me.txtTxRefNum.Text = ""
		'
		'lblMessageType
		'
		Me.lblMessageType.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessageType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessageType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessageType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMessageType.Location = New System.Drawing.Point(184, 144)
		Me.lblMessageType.Name = "lblMessageType"
		Me.lblMessageType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessageType.Size = New System.Drawing.Size(89, 17)
		Me.lblMessageType.TabIndex = 62
		Me.lblMessageType.Text = "Message Type"
		'
		'lblAVSCode
		'
		Me.lblAVSCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblAVSCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAVSCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAVSCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAVSCode.Location = New System.Drawing.Point(184, 72)
		Me.lblAVSCode.Name = "lblAVSCode"
		Me.lblAVSCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAVSCode.Size = New System.Drawing.Size(57, 17)
		Me.lblAVSCode.TabIndex = 54
		Me.lblAVSCode.Text = "AVS Code"
		'
		'lblMCRecurring
		'
		Me.lblMCRecurring.BackColor = System.Drawing.SystemColors.Control
		Me.lblMCRecurring.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMCRecurring.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMCRecurring.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMCRecurring.Location = New System.Drawing.Point(16, 144)
		Me.lblMCRecurring.Name = "lblMCRecurring"
		Me.lblMCRecurring.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMCRecurring.Size = New System.Drawing.Size(72, 16)
		Me.lblMCRecurring.TabIndex = 25
		Me.lblMCRecurring.Text = "MC Recurring"
		'
		'lblCAVVCode
		'
		Me.lblCAVVCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblCAVVCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCAVVCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCAVVCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCAVVCode.Location = New System.Drawing.Point(184, 120)
		Me.lblCAVVCode.Name = "lblCAVVCode"
		Me.lblCAVVCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCAVVCode.Size = New System.Drawing.Size(72, 16)
		Me.lblCAVVCode.TabIndex = 24
		Me.lblCAVVCode.Text = "CAVV Code"
		'
		'lblStatus
		'
		Me.lblStatus.BackColor = System.Drawing.SystemColors.Control
		Me.lblStatus.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStatus.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStatus.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblStatus.Location = New System.Drawing.Point(16, 48)
		Me.lblStatus.Name = "lblStatus"
		Me.lblStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStatus.Size = New System.Drawing.Size(57, 17)
		Me.lblStatus.TabIndex = 22
		Me.lblStatus.Text = "Status"
		'
		'lblRespCode
		'
		Me.lblRespCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblRespCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRespCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRespCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRespCode.Location = New System.Drawing.Point(184, 96)
		Me.lblRespCode.Name = "lblRespCode"
		Me.lblRespCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRespCode.Size = New System.Drawing.Size(65, 17)
		Me.lblRespCode.TabIndex = 19
		Me.lblRespCode.Text = "Resp Code"
		'
		'lblCardType
		'
		Me.lblCardType.BackColor = System.Drawing.SystemColors.Control
		Me.lblCardType.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCardType.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCardType.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCardType.Location = New System.Drawing.Point(16, 120)
		Me.lblCardType.Name = "lblCardType"
		Me.lblCardType.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCardType.Size = New System.Drawing.Size(57, 17)
		Me.lblCardType.TabIndex = 18
		Me.lblCardType.Text = "Card Type"
		'
		'lblCVV2Code
		'
		Me.lblCVV2Code.BackColor = System.Drawing.SystemColors.Control
		Me.lblCVV2Code.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCVV2Code.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCVV2Code.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCVV2Code.Location = New System.Drawing.Point(16, 96)
		Me.lblCVV2Code.Name = "lblCVV2Code"
		Me.lblCVV2Code.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCVV2Code.Size = New System.Drawing.Size(73, 17)
		Me.lblCVV2Code.TabIndex = 15
		Me.lblCVV2Code.Text = "CVV2 Code"
		'
		'lblApproved
		'
		Me.lblApproved.BackColor = System.Drawing.SystemColors.Control
		Me.lblApproved.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblApproved.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblApproved.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblApproved.Location = New System.Drawing.Point(16, 72)
		Me.lblApproved.Name = "lblApproved"
		Me.lblApproved.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblApproved.Size = New System.Drawing.Size(57, 16)
		Me.lblApproved.TabIndex = 14
		Me.lblApproved.Text = "Approved"
		'
		'lblGood
		'
		Me.lblGood.BackColor = System.Drawing.SystemColors.Control
		Me.lblGood.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblGood.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblGood.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblGood.Location = New System.Drawing.Point(16, 24)
		Me.lblGood.Name = "lblGood"
		Me.lblGood.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblGood.Size = New System.Drawing.Size(41, 17)
		Me.lblGood.TabIndex = 6
		Me.lblGood.Text = "Good"
		'
		'lblAuthCode
		'
		Me.lblAuthCode.BackColor = System.Drawing.SystemColors.Control
		Me.lblAuthCode.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAuthCode.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAuthCode.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAuthCode.Location = New System.Drawing.Point(184, 48)
		Me.lblAuthCode.Name = "lblAuthCode"
		Me.lblAuthCode.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAuthCode.Size = New System.Drawing.Size(57, 16)
		Me.lblAuthCode.TabIndex = 3
		Me.lblAuthCode.Text = "Auth Code"
		'
		'lblTxRefNum
		'
		Me.lblTxRefNum.BackColor = System.Drawing.SystemColors.Control
		Me.lblTxRefNum.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTxRefNum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxRefNum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTxRefNum.Location = New System.Drawing.Point(184, 24)
		Me.lblTxRefNum.Name = "lblTxRefNum"
		Me.lblTxRefNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTxRefNum.Size = New System.Drawing.Size(73, 17)
		Me.lblTxRefNum.TabIndex = 61
		Me.lblTxRefNum.Text = "TxRefNum"
		'
		'lblMessage
		'
		Me.lblMessage.BackColor = System.Drawing.SystemColors.Control
		Me.lblMessage.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMessage.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMessage.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMessage.Location = New System.Drawing.Point(24, 432)
		Me.lblMessage.Name = "lblMessage"
		Me.lblMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMessage.Size = New System.Drawing.Size(56, 16)
		Me.lblMessage.TabIndex = 13
		Me.lblMessage.Text = "Message"
		'
		'lblTest
		'
		Me.lblTest.BackColor = System.Drawing.SystemColors.Control
		Me.lblTest.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTest.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTest.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTest.Location = New System.Drawing.Point(8, 8)
		Me.lblTest.Name = "lblTest"
		Me.lblTest.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTest.Size = New System.Drawing.Size(33, 17)
		Me.lblTest.TabIndex = 0
		Me.lblTest.Text = "Test"
		Me.lblTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnLoadTest
		'
		Me.btnLoadTest.Location = New System.Drawing.Point(432, 8)
		Me.btnLoadTest.Name = "btnLoadTest"
		Me.btnLoadTest.TabIndex = 13
		Me.btnLoadTest.Text = "Load Test"
		Me.btnLoadTest.Visible = False
		'
		'Driver
		'
		Me.AcceptButton = Me.btnGo
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(512, 566)
		Me.Controls.Add(Me.btnLoadTest)
		Me.Controls.Add(Me.cmdSettings)
		Me.Controls.Add(Me.btnGo)
		Me.Controls.Add(Me.comboTest)
		Me.Controls.Add(Me.frameTransactionResult)
		Me.Controls.Add(Me.lblTest)
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "Driver"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Dorvelio Transaction Test"
		Me.frameTransactionResult.ResumeLayout(False)
		Me.frameFlexCacheResults.ResumeLayout(False)
		Me.frameProfileResults.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
