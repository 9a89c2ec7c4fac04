#Region "Imports"
Imports System
Imports System.Data.SqlClient
Imports ptdotnet
#End Region

Partial Friend Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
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
        Me.txtAVSDestPhone.AutoSize = False
        Me.txtAVSDestPhone.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestPhone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestPhone.Location = New System.Drawing.Point(88, 184)
        Me.txtAVSDestPhone.MaxLength = 0
        Me.txtAVSDestPhone.Name = "txtAVSDestPhone"
        Me.txtAVSDestPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestPhone.Size = New System.Drawing.Size(153, 19)
        Me.txtAVSDestPhone.TabIndex = 89
        Me.txtAVSDestPhone.Text = ""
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
        Me.txtAVSDestZip.AutoSize = False
        Me.txtAVSDestZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestZip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestZip.Location = New System.Drawing.Point(88, 136)
        Me.txtAVSDestZip.MaxLength = 0
        Me.txtAVSDestZip.Name = "txtAVSDestZip"
        Me.txtAVSDestZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestZip.Size = New System.Drawing.Size(65, 19)
        Me.txtAVSDestZip.TabIndex = 86
        Me.txtAVSDestZip.Text = ""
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
        Me.txtAVSDestState.AutoSize = False
        Me.txtAVSDestState.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestState.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestState.Location = New System.Drawing.Point(88, 112)
        Me.txtAVSDestState.MaxLength = 0
        Me.txtAVSDestState.Name = "txtAVSDestState"
        Me.txtAVSDestState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestState.Size = New System.Drawing.Size(33, 19)
        Me.txtAVSDestState.TabIndex = 85
        Me.txtAVSDestState.Text = ""
        Me.txtAVSDestCity.AcceptsReturn = True
        Me.txtAVSDestCity.AutoSize = False
        Me.txtAVSDestCity.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestCity.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestCity.Location = New System.Drawing.Point(88, 88)
        Me.txtAVSDestCity.MaxLength = 0
        Me.txtAVSDestCity.Name = "txtAVSDestCity"
        Me.txtAVSDestCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestCity.Size = New System.Drawing.Size(153, 19)
        Me.txtAVSDestCity.TabIndex = 84
        Me.txtAVSDestCity.Text = ""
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
        Me.Label98.Location = New System.Drawing.Point(16, 40)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(49, 17)
        Me.Label98.TabIndex = 78
        Me.Label98.Text = "Address"
        Me.txtAVSDestAddress2.AcceptsReturn = True
        Me.txtAVSDestAddress2.AutoSize = False
        Me.txtAVSDestAddress2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestAddress2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestAddress2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestAddress2.Location = New System.Drawing.Point(88, 64)
        Me.txtAVSDestAddress2.MaxLength = 0
        Me.txtAVSDestAddress2.Name = "txtAVSDestAddress2"
        Me.txtAVSDestAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestAddress2.Size = New System.Drawing.Size(153, 19)
        Me.txtAVSDestAddress2.TabIndex = 87
        Me.txtAVSDestAddress2.Text = ""
        Me.txtAVSDestAddress1.AcceptsReturn = True
        Me.txtAVSDestAddress1.AutoSize = False
        Me.txtAVSDestAddress1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestAddress1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestAddress1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestAddress1.Location = New System.Drawing.Point(88, 40)
        Me.txtAVSDestAddress1.MaxLength = 0
        Me.txtAVSDestAddress1.Name = "txtAVSDestAddress1"
        Me.txtAVSDestAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestAddress1.Size = New System.Drawing.Size(153, 19)
        Me.txtAVSDestAddress1.TabIndex = 83
        Me.txtAVSDestAddress1.Text = ""
        Me.txtAVSDestName.AcceptsReturn = True
        Me.txtAVSDestName.AutoSize = False
        Me.txtAVSDestName.BackColor = System.Drawing.SystemColors.Window
        Me.txtAVSDestName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAVSDestName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVSDestName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAVSDestName.Location = New System.Drawing.Point(88, 16)
        Me.txtAVSDestName.MaxLength = 0
        Me.txtAVSDestName.Name = "txtAVSDestName"
        Me.txtAVSDestName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAVSDestName.Size = New System.Drawing.Size(153, 19)
        Me.txtAVSDestName.TabIndex = 82
        Me.txtAVSDestName.Text = ""
        Me.pagePC3.Controls.Add(Me.grpLineItems2)
        Me.pagePC3.Controls.Add(Me.grpLineItems1)
        Me.pagePC3.Controls.Add(Me.LineItem2)
        Me.pagePC3.Controls.Add(Me.LineItem1)
        Me.pagePC3.Controls.Add(Me.GroupBox1)
        Me.pagePC3.Location = New System.Drawing.Point(4, 42)
        Me.pagePC3.Name = "pagePC3"
        Me.pagePC3.Size = New System.Drawing.Size(552, 350)
        Me.pagePC3.TabIndex = 8
        Me.pagePC3.Text = "Purchase Card 3"
        Me.grpLineItems2.Controls.Add(Me.txtPC3Desc2)
        Me.grpLineItems2.Controls.Add(Me.Label72)
        Me.grpLineItems2.Controls.Add(Me.txtDebitCreditInd2)
        Me.grpLineItems2.Controls.Add(Me.Label81)
        Me.grpLineItems2.Controls.Add(Me.txtDiscInd2)
        Me.grpLineItems2.Controls.Add(Me.Label82)
        Me.grpLineItems2.Controls.Add(Me.txtTaxType2)
        Me.grpLineItems2.Controls.Add(Me.Label83)
        Me.grpLineItems2.Controls.Add(Me.txtGrossNet2)
        Me.grpLineItems2.Controls.Add(Me.Label84)
        Me.grpLineItems2.Controls.Add(Me.txtUnitCost2)
        Me.grpLineItems2.Controls.Add(Me.Label85)
        Me.grpLineItems2.Controls.Add(Me.txtCommCode2)
        Me.grpLineItems2.Controls.Add(Me.Label86)
        Me.grpLineItems2.Controls.Add(Me.txtDiscAmount2)
        Me.grpLineItems2.Controls.Add(Me.Label87)
        Me.grpLineItems2.Controls.Add(Me.txtLineItemTot2)
        Me.grpLineItems2.Controls.Add(Me.Label88)
        Me.grpLineItems2.Controls.Add(Me.txtTaxRate2)
        Me.grpLineItems2.Controls.Add(Me.Label89)
        Me.grpLineItems2.Controls.Add(Me.txtTaxAmount2)
        Me.grpLineItems2.Controls.Add(Me.Label90)
        Me.grpLineItems2.Controls.Add(Me.txtUOM2)
        Me.grpLineItems2.Controls.Add(Me.Label91)
        Me.grpLineItems2.Controls.Add(Me.txtQuantity2)
        Me.grpLineItems2.Controls.Add(Me.Label92)
        Me.grpLineItems2.Controls.Add(Me.txtProductCode2)
        Me.grpLineItems2.Controls.Add(Me.Label93)
        Me.grpLineItems2.Location = New System.Drawing.Point(200, 32)
        Me.grpLineItems2.Name = "grpLineItems2"
        Me.grpLineItems2.Size = New System.Drawing.Size(344, 288)
        Me.grpLineItems2.TabIndex = 5
        Me.grpLineItems2.TabStop = False
        Me.grpLineItems2.Text = "Line Item"
        Me.grpLineItems2.Visible = False
        Me.txtPC3Desc2.AcceptsReturn = True
        Me.txtPC3Desc2.AutoSize = False
        Me.txtPC3Desc2.BackColor = System.Drawing.SystemColors.Window
        Me.txtPC3Desc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPC3Desc2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPC3Desc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPC3Desc2.Location = New System.Drawing.Point(8, 208)
        Me.txtPC3Desc2.MaxLength = 0
        Me.txtPC3Desc2.Multiline = True
        Me.txtPC3Desc2.Name = "txtPC3Desc2"
        Me.txtPC3Desc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPC3Desc2.Size = New System.Drawing.Size(328, 72)
        Me.txtPC3Desc2.TabIndex = 73
        Me.txtPC3Desc2.Text = ""
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(8, 192)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(80, 17)
        Me.Label72.TabIndex = 72
        Me.Label72.Text = "Description"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDebitCreditInd2.AcceptsReturn = True
        Me.txtDebitCreditInd2.AutoSize = False
        Me.txtDebitCreditInd2.BackColor = System.Drawing.SystemColors.Window
        Me.txtDebitCreditInd2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDebitCreditInd2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebitCreditInd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDebitCreditInd2.Location = New System.Drawing.Point(264, 144)
        Me.txtDebitCreditInd2.MaxLength = 0
        Me.txtDebitCreditInd2.Name = "txtDebitCreditInd2"
        Me.txtDebitCreditInd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDebitCreditInd2.Size = New System.Drawing.Size(72, 19)
        Me.txtDebitCreditInd2.TabIndex = 71
        Me.txtDebitCreditInd2.Text = ""
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(176, 144)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(80, 17)
        Me.Label81.TabIndex = 70
        Me.Label81.Text = "Debit/Credit Ind"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDiscInd2.AcceptsReturn = True
        Me.txtDiscInd2.AutoSize = False
        Me.txtDiscInd2.BackColor = System.Drawing.SystemColors.Window
        Me.txtDiscInd2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDiscInd2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscInd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDiscInd2.Location = New System.Drawing.Point(264, 120)
        Me.txtDiscInd2.MaxLength = 0
        Me.txtDiscInd2.Name = "txtDiscInd2"
        Me.txtDiscInd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDiscInd2.Size = New System.Drawing.Size(72, 19)
        Me.txtDiscInd2.TabIndex = 69
        Me.txtDiscInd2.Text = ""
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(176, 120)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(80, 17)
        Me.Label82.TabIndex = 68
        Me.Label82.Text = "Discount Ind"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTaxType2.AcceptsReturn = True
        Me.txtTaxType2.AutoSize = False
        Me.txtTaxType2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTaxType2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxType2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxType2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxType2.Location = New System.Drawing.Point(264, 96)
        Me.txtTaxType2.MaxLength = 0
        Me.txtTaxType2.Name = "txtTaxType2"
        Me.txtTaxType2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxType2.Size = New System.Drawing.Size(72, 19)
        Me.txtTaxType2.TabIndex = 67
        Me.txtTaxType2.Text = ""
        Me.Label83.BackColor = System.Drawing.SystemColors.Control
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(176, 96)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(80, 17)
        Me.Label83.TabIndex = 66
        Me.Label83.Text = "Tax Type"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtGrossNet2.AcceptsReturn = True
        Me.txtGrossNet2.AutoSize = False
        Me.txtGrossNet2.BackColor = System.Drawing.SystemColors.Window
        Me.txtGrossNet2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGrossNet2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrossNet2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGrossNet2.Location = New System.Drawing.Point(264, 72)
        Me.txtGrossNet2.MaxLength = 0
        Me.txtGrossNet2.Name = "txtGrossNet2"
        Me.txtGrossNet2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGrossNet2.Size = New System.Drawing.Size(72, 19)
        Me.txtGrossNet2.TabIndex = 65
        Me.txtGrossNet2.Text = ""
        Me.Label84.BackColor = System.Drawing.SystemColors.Control
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(176, 72)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(80, 17)
        Me.Label84.TabIndex = 64
        Me.Label84.Text = "Gross Net"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUnitCost2.AcceptsReturn = True
        Me.txtUnitCost2.AutoSize = False
        Me.txtUnitCost2.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnitCost2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnitCost2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnitCost2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUnitCost2.Location = New System.Drawing.Point(264, 48)
        Me.txtUnitCost2.MaxLength = 0
        Me.txtUnitCost2.Name = "txtUnitCost2"
        Me.txtUnitCost2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnitCost2.Size = New System.Drawing.Size(72, 19)
        Me.txtUnitCost2.TabIndex = 63
        Me.txtUnitCost2.Text = ""
        Me.Label85.BackColor = System.Drawing.SystemColors.Control
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(176, 48)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(80, 17)
        Me.Label85.TabIndex = 62
        Me.Label85.Text = "Unit Cost"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtCommCode2.AcceptsReturn = True
        Me.txtCommCode2.AutoSize = False
        Me.txtCommCode2.BackColor = System.Drawing.SystemColors.Window
        Me.txtCommCode2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCommCode2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommCode2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCommCode2.Location = New System.Drawing.Point(264, 24)
        Me.txtCommCode2.MaxLength = 0
        Me.txtCommCode2.Name = "txtCommCode2"
        Me.txtCommCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCommCode2.Size = New System.Drawing.Size(72, 19)
        Me.txtCommCode2.TabIndex = 61
        Me.txtCommCode2.Text = ""
        Me.Label86.BackColor = System.Drawing.SystemColors.Control
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(176, 24)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(80, 17)
        Me.Label86.TabIndex = 60
        Me.Label86.Text = "Commodity Cd"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDiscAmount2.AcceptsReturn = True
        Me.txtDiscAmount2.AutoSize = False
        Me.txtDiscAmount2.BackColor = System.Drawing.SystemColors.Window
        Me.txtDiscAmount2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDiscAmount2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscAmount2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDiscAmount2.Location = New System.Drawing.Point(96, 168)
        Me.txtDiscAmount2.MaxLength = 0
        Me.txtDiscAmount2.Name = "txtDiscAmount2"
        Me.txtDiscAmount2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDiscAmount2.Size = New System.Drawing.Size(72, 19)
        Me.txtDiscAmount2.TabIndex = 59
        Me.txtDiscAmount2.Text = ""
        Me.Label87.BackColor = System.Drawing.SystemColors.Control
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(8, 168)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(80, 17)
        Me.Label87.TabIndex = 58
        Me.Label87.Text = "Discount Amt"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtLineItemTot2.AcceptsReturn = True
        Me.txtLineItemTot2.AutoSize = False
        Me.txtLineItemTot2.BackColor = System.Drawing.SystemColors.Window
        Me.txtLineItemTot2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLineItemTot2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineItemTot2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLineItemTot2.Location = New System.Drawing.Point(96, 144)
        Me.txtLineItemTot2.MaxLength = 0
        Me.txtLineItemTot2.Name = "txtLineItemTot2"
        Me.txtLineItemTot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLineItemTot2.Size = New System.Drawing.Size(72, 19)
        Me.txtLineItemTot2.TabIndex = 55
        Me.txtLineItemTot2.Text = ""
        Me.Label88.BackColor = System.Drawing.SystemColors.Control
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(8, 144)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(88, 17)
        Me.Label88.TabIndex = 54
        Me.Label88.Text = "Line Item Total"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTaxRate2.AcceptsReturn = True
        Me.txtTaxRate2.AutoSize = False
        Me.txtTaxRate2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTaxRate2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxRate2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxRate2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxRate2.Location = New System.Drawing.Point(96, 120)
        Me.txtTaxRate2.MaxLength = 0
        Me.txtTaxRate2.Name = "txtTaxRate2"
        Me.txtTaxRate2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxRate2.Size = New System.Drawing.Size(72, 19)
        Me.txtTaxRate2.TabIndex = 53
        Me.txtTaxRate2.Text = ""
        Me.Label89.BackColor = System.Drawing.SystemColors.Control
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(8, 120)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(88, 17)
        Me.Label89.TabIndex = 52
        Me.Label89.Text = "Tax Rate"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtTaxAmount2.AcceptsReturn = True
        Me.txtTaxAmount2.AutoSize = False
        Me.txtTaxAmount2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTaxAmount2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxAmount2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxAmount2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxAmount2.Location = New System.Drawing.Point(96, 96)
        Me.txtTaxAmount2.MaxLength = 0
        Me.txtTaxAmount2.Name = "txtTaxAmount2"
        Me.txtTaxAmount2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxAmount2.Size = New System.Drawing.Size(72, 19)
        Me.txtTaxAmount2.TabIndex = 51
        Me.txtTaxAmount2.Text = ""
        Me.Label90.BackColor = System.Drawing.SystemColors.Control
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(8, 96)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(88, 17)
        Me.Label90.TabIndex = 50
        Me.Label90.Text = "Tax Amount"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtUOM2.AcceptsReturn = True
        Me.txtUOM2.AutoSize = False
        Me.txtUOM2.BackColor = System.Drawing.SystemColors.Window
        Me.txtUOM2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUOM2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUOM2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUOM2.Location = New System.Drawing.Point(96, 72)
        Me.txtUOM2.MaxLength = 0
        Me.txtUOM2.Name = "txtUOM2"
        Me.txtUOM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUOM2.Size = New System.Drawing.Size(72, 19)
        Me.txtUOM2.TabIndex = 49
        Me.txtUOM2.Text = ""
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(8, 72)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(88, 17)
        Me.Label91.TabIndex = 48
        Me.Label91.Text = "Unit of Measure"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtQuantity2.AcceptsReturn = True
        Me.txtQuantity2.AutoSize = False
        Me.txtQuantity2.BackColor = System.Drawing.SystemColors.Window
        Me.txtQuantity2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuantity2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuantity2.Location = New System.Drawing.Point(96, 48)
        Me.txtQuantity2.MaxLength = 0
        Me.txtQuantity2.Name = "txtQuantity2"
        Me.txtQuantity2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuantity2.Size = New System.Drawing.Size(72, 19)
        Me.txtQuantity2.TabIndex = 47
        Me.txtQuantity2.Text = ""
        Me.Label92.BackColor = System.Drawing.SystemColors.Control
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(8, 48)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(80, 17)
        Me.Label92.TabIndex = 46
        Me.Label92.Text = "Quantity"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProductCode2.AcceptsReturn = True
        Me.txtProductCode2.AutoSize = False
        Me.txtProductCode2.BackColor = System.Drawing.SystemColors.Window
        Me.txtProductCode2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProductCode2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductCode2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProductCode2.Location = New System.Drawing.Point(96, 24)
        Me.txtProductCode2.MaxLength = 0
        Me.txtProductCode2.Name = "txtProductCode2"
        Me.txtProductCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProductCode2.Size = New System.Drawing.Size(72, 19)
        Me.txtProductCode2.TabIndex = 45
        Me.txtProductCode2.Text = ""
        Me.Label93.BackColor = System.Drawing.SystemColors.Control
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(8, 24)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(80, 17)
        Me.Label93.TabIndex = 44
        Me.Label93.Text = "Product Code"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.grpLineItems1.Controls.Add(Me.txtPC3Desc1)
        Me.grpLineItems1.Controls.Add(Me.Label80)
        Me.grpLineItems1.Controls.Add(Me.txtDebitCreditInd1)
        Me.grpLineItems1.Controls.Add(Me.Label79)
        Me.grpLineItems1.Controls.Add(Me.txtDiscInd1)
        Me.grpLineItems1.Controls.Add(Me.Label78)
        Me.grpLineItems1.Controls.Add(Me.txtTaxType1)
        Me.grpLineItems1.Controls.Add(Me.Label77)
        Me.grpLineItems1.Controls.Add(Me.txtGrossNet1)
        Me.grpLineItems1.Controls.Add(Me.Label76)
        Me.grpLineItems1.Controls.Add(Me.txtUnitCost1)
        Me.grpLineItems1.Controls.Add(Me.Label75)
        Me.grpLineItems1.Controls.Add(Me.txtCommCode1)
        Me.grpLineItems1.Controls.Add(Me.Label74)
        Me.grpLineItems1.Controls.Add(Me.txtDiscAmount1)
        Me.grpLineItems1.Controls.Add(Me.Label73)
        Me.grpLineItems1.Controls.Add(Me.txtLineItemTot1)
        Me.grpLineItems1.Controls.Add(Me.Label71)
        Me.grpLineItems1.Controls.Add(Me.txtTaxRate1)
        Me.grpLineItems1.Controls.Add(Me.Label70)
        Me.grpLineItems1.Controls.Add(Me.txtTaxAmount1)
        Me.grpLineItems1.Controls.Add(Me.Label69)
        Me.grpLineItems1.Controls.Add(Me.txtUOM1)
        Me.grpLineItems1.Controls.Add(Me.Label68)
        Me.grpLineItems1.Controls.Add(Me.txtQuantity1)
        Me.grpLineItems1.Controls.Add(Me.Label67)
        Me.grpLineItems1.Controls.Add(Me.txtProductCode1)
        Me.grpLineItems1.Controls.Add(Me.Label66)
        Me.grpLineItems1.Location = New System.Drawing.Point(200, 32)
        Me.grpLineItems1.Name = "grpLineItems1"
        Me.grpLineItems1.Size = New System.Drawing.Size(344, 288)
        Me.grpLineItems1.TabIndex = 4
        Me.grpLineItems1.TabStop = False
        Me.grpLineItems1.Text = "Line Item"
        Me.txtPC3Desc1.AcceptsReturn = True
        Me.txtPC3Desc1.AutoSize = False
        Me.txtPC3Desc1.BackColor = System.Drawing.SystemColors.Window
        Me.txtPC3Desc1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPC3Desc1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region

End Class
