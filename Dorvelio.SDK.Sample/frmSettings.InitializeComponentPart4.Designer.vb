Option Strict Off
Option Explicit On
Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Label98.Location = New System.Drawing.Point(16, 40)
		Label98.Name = "Label98"
		Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label98.Size = New System.Drawing.Size(49, 17)
		Label98.TabIndex = 78
		Label98.Text = "Address"
		txtAVSDestAddress2.AcceptsReturn = True
		txtAVSDestAddress2.BackColor = System.Drawing.SystemColors.Window
		txtAVSDestAddress2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAVSDestAddress2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAVSDestAddress2.ForeColor = System.Drawing.SystemColors.WindowText
		txtAVSDestAddress2.Location = New System.Drawing.Point(88, 64)
		txtAVSDestAddress2.MaxLength = 0
		txtAVSDestAddress2.Name = "txtAVSDestAddress2"
		txtAVSDestAddress2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAVSDestAddress2.Size = New System.Drawing.Size(153, 20)
		txtAVSDestAddress2.TabIndex = 87
		txtAVSDestAddress1.AcceptsReturn = True
		txtAVSDestAddress1.BackColor = System.Drawing.SystemColors.Window
		txtAVSDestAddress1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAVSDestAddress1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAVSDestAddress1.ForeColor = System.Drawing.SystemColors.WindowText
		txtAVSDestAddress1.Location = New System.Drawing.Point(88, 40)
		txtAVSDestAddress1.MaxLength = 0
		txtAVSDestAddress1.Name = "txtAVSDestAddress1"
		txtAVSDestAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAVSDestAddress1.Size = New System.Drawing.Size(153, 20)
		txtAVSDestAddress1.TabIndex = 83
		txtAVSDestName.AcceptsReturn = True
		txtAVSDestName.BackColor = System.Drawing.SystemColors.Window
		txtAVSDestName.Cursor = System.Windows.Forms.Cursors.IBeam
		txtAVSDestName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtAVSDestName.ForeColor = System.Drawing.SystemColors.WindowText
		txtAVSDestName.Location = New System.Drawing.Point(88, 16)
		txtAVSDestName.MaxLength = 0
		txtAVSDestName.Name = "txtAVSDestName"
		txtAVSDestName.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtAVSDestName.Size = New System.Drawing.Size(153, 20)
		txtAVSDestName.TabIndex = 82
		pagePC3.Controls.Add(grpLineItems2)
		pagePC3.Controls.Add(grpLineItems1)
		pagePC3.Controls.Add(LineItem2)
		pagePC3.Controls.Add(LineItem1)
		pagePC3.Controls.Add(GroupBox1)
		pagePC3.Location = New System.Drawing.Point(4, 42)
		pagePC3.Name = "pagePC3"
		pagePC3.Size = New System.Drawing.Size(552, 350)
		pagePC3.TabIndex = 8
		pagePC3.Text = "Purchase Card 3"
		grpLineItems2.Controls.Add(txtPC3Desc2)
		grpLineItems2.Controls.Add(Label72)
		grpLineItems2.Controls.Add(txtDebitCreditInd2)
		grpLineItems2.Controls.Add(Label81)
		grpLineItems2.Controls.Add(txtDiscInd2)
		grpLineItems2.Controls.Add(Label82)
		grpLineItems2.Controls.Add(txtTaxType2)
		grpLineItems2.Controls.Add(Label83)
		grpLineItems2.Controls.Add(txtGrossNet2)
		grpLineItems2.Controls.Add(Label84)
		grpLineItems2.Controls.Add(txtUnitCost2)
		grpLineItems2.Controls.Add(Label85)
		grpLineItems2.Controls.Add(txtCommCode2)
		grpLineItems2.Controls.Add(Label86)
		grpLineItems2.Controls.Add(txtDiscAmount2)
		grpLineItems2.Controls.Add(Label87)
		grpLineItems2.Controls.Add(txtLineItemTot2)
		grpLineItems2.Controls.Add(Label88)
		grpLineItems2.Controls.Add(txtTaxRate2)
		grpLineItems2.Controls.Add(Label89)
		grpLineItems2.Controls.Add(txtTaxAmount2)
		grpLineItems2.Controls.Add(Label90)
		grpLineItems2.Controls.Add(txtUOM2)
		grpLineItems2.Controls.Add(Label91)
		grpLineItems2.Controls.Add(txtQuantity2)
		grpLineItems2.Controls.Add(Label92)
		grpLineItems2.Controls.Add(txtProductCode2)
		grpLineItems2.Controls.Add(Label93)
		grpLineItems2.Location = New System.Drawing.Point(200, 32)
		grpLineItems2.Name = "grpLineItems2"
		grpLineItems2.Size = New System.Drawing.Size(344, 288)
		grpLineItems2.TabIndex = 5
		grpLineItems2.TabStop = False
		grpLineItems2.Text = "Line Item"
		grpLineItems2.Visible = False
		txtPC3Desc2.AcceptsReturn = True
		txtPC3Desc2.BackColor = System.Drawing.SystemColors.Window
		txtPC3Desc2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtPC3Desc2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtPC3Desc2.ForeColor = System.Drawing.SystemColors.WindowText
		txtPC3Desc2.Location = New System.Drawing.Point(8, 208)
		txtPC3Desc2.MaxLength = 0
		txtPC3Desc2.Multiline = True
		txtPC3Desc2.Name = "txtPC3Desc2"
		txtPC3Desc2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtPC3Desc2.Size = New System.Drawing.Size(328, 72)
		txtPC3Desc2.TabIndex = 73
		Label72.BackColor = System.Drawing.SystemColors.Control
		Label72.Cursor = System.Windows.Forms.Cursors.Default
		Label72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Label72.Location = New System.Drawing.Point(8, 192)
		Label72.Name = "Label72"
		Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label72.Size = New System.Drawing.Size(80, 17)
		Label72.TabIndex = 72
		Label72.Text = "Description"
		Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtDebitCreditInd2.AcceptsReturn = True
		txtDebitCreditInd2.BackColor = System.Drawing.SystemColors.Window
		txtDebitCreditInd2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDebitCreditInd2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDebitCreditInd2.ForeColor = System.Drawing.SystemColors.WindowText
		txtDebitCreditInd2.Location = New System.Drawing.Point(264, 144)
		txtDebitCreditInd2.MaxLength = 0
		txtDebitCreditInd2.Name = "txtDebitCreditInd2"
		txtDebitCreditInd2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDebitCreditInd2.Size = New System.Drawing.Size(72, 20)
		txtDebitCreditInd2.TabIndex = 71
		Label81.BackColor = System.Drawing.SystemColors.Control
		Label81.Cursor = System.Windows.Forms.Cursors.Default
		Label81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label81.ForeColor = System.Drawing.SystemColors.ControlText
		Label81.Location = New System.Drawing.Point(176, 144)
		Label81.Name = "Label81"
		Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label81.Size = New System.Drawing.Size(80, 17)
		Label81.TabIndex = 70
		Label81.Text = "Debit/Credit Ind"
		Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtDiscInd2.AcceptsReturn = True
		txtDiscInd2.BackColor = System.Drawing.SystemColors.Window
		txtDiscInd2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDiscInd2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDiscInd2.ForeColor = System.Drawing.SystemColors.WindowText
		txtDiscInd2.Location = New System.Drawing.Point(264, 120)
		txtDiscInd2.MaxLength = 0
		txtDiscInd2.Name = "txtDiscInd2"
		txtDiscInd2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDiscInd2.Size = New System.Drawing.Size(72, 20)
		txtDiscInd2.TabIndex = 69
		Label82.BackColor = System.Drawing.SystemColors.Control
		Label82.Cursor = System.Windows.Forms.Cursors.Default
		Label82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label82.ForeColor = System.Drawing.SystemColors.ControlText
		Label82.Location = New System.Drawing.Point(176, 120)
		Label82.Name = "Label82"
		Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label82.Size = New System.Drawing.Size(80, 17)
		Label82.TabIndex = 68
		Label82.Text = "Discount Ind"
		Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtTaxType2.AcceptsReturn = True
		txtTaxType2.BackColor = System.Drawing.SystemColors.Window
		txtTaxType2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTaxType2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTaxType2.ForeColor = System.Drawing.SystemColors.WindowText
		txtTaxType2.Location = New System.Drawing.Point(264, 96)
		txtTaxType2.MaxLength = 0
		txtTaxType2.Name = "txtTaxType2"
		txtTaxType2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtTaxType2.Size = New System.Drawing.Size(72, 20)
		txtTaxType2.TabIndex = 67
		Label83.BackColor = System.Drawing.SystemColors.Control
		Label83.Cursor = System.Windows.Forms.Cursors.Default
		Label83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label83.ForeColor = System.Drawing.SystemColors.ControlText
		Label83.Location = New System.Drawing.Point(176, 96)
		Label83.Name = "Label83"
		Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label83.Size = New System.Drawing.Size(80, 17)
		Label83.TabIndex = 66
		Label83.Text = "Tax Type"
		Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtGrossNet2.AcceptsReturn = True
		txtGrossNet2.BackColor = System.Drawing.SystemColors.Window
		txtGrossNet2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtGrossNet2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtGrossNet2.ForeColor = System.Drawing.SystemColors.WindowText
		txtGrossNet2.Location = New System.Drawing.Point(264, 72)
		txtGrossNet2.MaxLength = 0
		txtGrossNet2.Name = "txtGrossNet2"
		txtGrossNet2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtGrossNet2.Size = New System.Drawing.Size(72, 20)
		txtGrossNet2.TabIndex = 65
		Label84.BackColor = System.Drawing.SystemColors.Control
		Label84.Cursor = System.Windows.Forms.Cursors.Default
		Label84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label84.ForeColor = System.Drawing.SystemColors.ControlText
		Label84.Location = New System.Drawing.Point(176, 72)
		Label84.Name = "Label84"
		Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label84.Size = New System.Drawing.Size(80, 17)
		Label84.TabIndex = 64
		Label84.Text = "Gross Net"
		Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtUnitCost2.AcceptsReturn = True
		txtUnitCost2.BackColor = System.Drawing.SystemColors.Window
		txtUnitCost2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtUnitCost2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtUnitCost2.ForeColor = System.Drawing.SystemColors.WindowText
		txtUnitCost2.Location = New System.Drawing.Point(264, 48)
		txtUnitCost2.MaxLength = 0
		txtUnitCost2.Name = "txtUnitCost2"
		txtUnitCost2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtUnitCost2.Size = New System.Drawing.Size(72, 20)
		txtUnitCost2.TabIndex = 63
		Label85.BackColor = System.Drawing.SystemColors.Control
		Label85.Cursor = System.Windows.Forms.Cursors.Default
		Label85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label85.ForeColor = System.Drawing.SystemColors.ControlText
		Label85.Location = New System.Drawing.Point(176, 48)
		Label85.Name = "Label85"
		Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label85.Size = New System.Drawing.Size(80, 17)
		Label85.TabIndex = 62
		Label85.Text = "Unit Cost"
		Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtCommCode2.AcceptsReturn = True
		txtCommCode2.BackColor = System.Drawing.SystemColors.Window
		txtCommCode2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtCommCode2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtCommCode2.ForeColor = System.Drawing.SystemColors.WindowText
		txtCommCode2.Location = New System.Drawing.Point(264, 24)
		txtCommCode2.MaxLength = 0
		txtCommCode2.Name = "txtCommCode2"
		txtCommCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtCommCode2.Size = New System.Drawing.Size(72, 20)
		txtCommCode2.TabIndex = 61
		Label86.BackColor = System.Drawing.SystemColors.Control
		Label86.Cursor = System.Windows.Forms.Cursors.Default
		Label86.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label86.ForeColor = System.Drawing.SystemColors.ControlText
		Label86.Location = New System.Drawing.Point(176, 24)
		Label86.Name = "Label86"
		Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label86.Size = New System.Drawing.Size(80, 17)
		Label86.TabIndex = 60
		Label86.Text = "Commodity Cd"
		Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtDiscAmount2.AcceptsReturn = True
		txtDiscAmount2.BackColor = System.Drawing.SystemColors.Window
		txtDiscAmount2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDiscAmount2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDiscAmount2.ForeColor = System.Drawing.SystemColors.WindowText
		txtDiscAmount2.Location = New System.Drawing.Point(96, 168)
		txtDiscAmount2.MaxLength = 0
		txtDiscAmount2.Name = "txtDiscAmount2"
		txtDiscAmount2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDiscAmount2.Size = New System.Drawing.Size(72, 20)
		txtDiscAmount2.TabIndex = 59
		Label87.BackColor = System.Drawing.SystemColors.Control
		Label87.Cursor = System.Windows.Forms.Cursors.Default
		Label87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label87.ForeColor = System.Drawing.SystemColors.ControlText
		Label87.Location = New System.Drawing.Point(8, 168)
		Label87.Name = "Label87"
		Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label87.Size = New System.Drawing.Size(80, 17)
		Label87.TabIndex = 58
		Label87.Text = "Discount Amt"
		Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtLineItemTot2.AcceptsReturn = True
		txtLineItemTot2.BackColor = System.Drawing.SystemColors.Window
		txtLineItemTot2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtLineItemTot2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtLineItemTot2.ForeColor = System.Drawing.SystemColors.WindowText
		txtLineItemTot2.Location = New System.Drawing.Point(96, 144)
		txtLineItemTot2.MaxLength = 0
		txtLineItemTot2.Name = "txtLineItemTot2"
		txtLineItemTot2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtLineItemTot2.Size = New System.Drawing.Size(72, 20)
		txtLineItemTot2.TabIndex = 55
		Label88.BackColor = System.Drawing.SystemColors.Control
		Label88.Cursor = System.Windows.Forms.Cursors.Default
		Label88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label88.ForeColor = System.Drawing.SystemColors.ControlText
		Label88.Location = New System.Drawing.Point(8, 144)
		Label88.Name = "Label88"
		Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label88.Size = New System.Drawing.Size(88, 17)
		Label88.TabIndex = 54
		Label88.Text = "Line Item Total"
		Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtTaxRate2.AcceptsReturn = True
		txtTaxRate2.BackColor = System.Drawing.SystemColors.Window
		txtTaxRate2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTaxRate2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTaxRate2.ForeColor = System.Drawing.SystemColors.WindowText
		txtTaxRate2.Location = New System.Drawing.Point(96, 120)
		txtTaxRate2.MaxLength = 0
		txtTaxRate2.Name = "txtTaxRate2"
		txtTaxRate2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtTaxRate2.Size = New System.Drawing.Size(72, 20)
		txtTaxRate2.TabIndex = 53
		Label89.BackColor = System.Drawing.SystemColors.Control
		Label89.Cursor = System.Windows.Forms.Cursors.Default
		Label89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label89.ForeColor = System.Drawing.SystemColors.ControlText
		Label89.Location = New System.Drawing.Point(8, 120)
		Label89.Name = "Label89"
		Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label89.Size = New System.Drawing.Size(88, 17)
		Label89.TabIndex = 52
		Label89.Text = "Tax Rate"
		Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtTaxAmount2.AcceptsReturn = True
		txtTaxAmount2.BackColor = System.Drawing.SystemColors.Window
		txtTaxAmount2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTaxAmount2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTaxAmount2.ForeColor = System.Drawing.SystemColors.WindowText
		txtTaxAmount2.Location = New System.Drawing.Point(96, 96)
		txtTaxAmount2.MaxLength = 0
		txtTaxAmount2.Name = "txtTaxAmount2"
		txtTaxAmount2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtTaxAmount2.Size = New System.Drawing.Size(72, 20)
		txtTaxAmount2.TabIndex = 51
		Label90.BackColor = System.Drawing.SystemColors.Control
		Label90.Cursor = System.Windows.Forms.Cursors.Default
		Label90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label90.ForeColor = System.Drawing.SystemColors.ControlText
		Label90.Location = New System.Drawing.Point(8, 96)
		Label90.Name = "Label90"
		Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label90.Size = New System.Drawing.Size(88, 17)
		Label90.TabIndex = 50
		Label90.Text = "Tax Amount"
		Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtUOM2.AcceptsReturn = True
		txtUOM2.BackColor = System.Drawing.SystemColors.Window
		txtUOM2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtUOM2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtUOM2.ForeColor = System.Drawing.SystemColors.WindowText
		txtUOM2.Location = New System.Drawing.Point(96, 72)
		txtUOM2.MaxLength = 0
		txtUOM2.Name = "txtUOM2"
		txtUOM2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtUOM2.Size = New System.Drawing.Size(72, 20)
		txtUOM2.TabIndex = 49
		Label91.BackColor = System.Drawing.SystemColors.Control
		Label91.Cursor = System.Windows.Forms.Cursors.Default
		Label91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label91.ForeColor = System.Drawing.SystemColors.ControlText
		Label91.Location = New System.Drawing.Point(8, 72)
		Label91.Name = "Label91"
		Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label91.Size = New System.Drawing.Size(88, 17)
		Label91.TabIndex = 48
		Label91.Text = "Unit of Measure"
		Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtQuantity2.AcceptsReturn = True
		txtQuantity2.BackColor = System.Drawing.SystemColors.Window
		txtQuantity2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtQuantity2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtQuantity2.ForeColor = System.Drawing.SystemColors.WindowText
		txtQuantity2.Location = New System.Drawing.Point(96, 48)
		txtQuantity2.MaxLength = 0
		txtQuantity2.Name = "txtQuantity2"
		txtQuantity2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtQuantity2.Size = New System.Drawing.Size(72, 20)
		txtQuantity2.TabIndex = 47
		Label92.BackColor = System.Drawing.SystemColors.Control
		Label92.Cursor = System.Windows.Forms.Cursors.Default
		Label92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label92.ForeColor = System.Drawing.SystemColors.ControlText
		Label92.Location = New System.Drawing.Point(8, 48)
		Label92.Name = "Label92"
		Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label92.Size = New System.Drawing.Size(80, 17)
		Label92.TabIndex = 46
		Label92.Text = "Quantity"
		Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtProductCode2.AcceptsReturn = True
		txtProductCode2.BackColor = System.Drawing.SystemColors.Window
		txtProductCode2.Cursor = System.Windows.Forms.Cursors.IBeam
		txtProductCode2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtProductCode2.ForeColor = System.Drawing.SystemColors.WindowText
		txtProductCode2.Location = New System.Drawing.Point(96, 24)
		txtProductCode2.MaxLength = 0
		txtProductCode2.Name = "txtProductCode2"
		txtProductCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtProductCode2.Size = New System.Drawing.Size(72, 20)
		txtProductCode2.TabIndex = 45
		Label93.BackColor = System.Drawing.SystemColors.Control
		Label93.Cursor = System.Windows.Forms.Cursors.Default
		Label93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label93.ForeColor = System.Drawing.SystemColors.ControlText
		Label93.Location = New System.Drawing.Point(8, 24)
		Label93.Name = "Label93"
		Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label93.Size = New System.Drawing.Size(80, 17)
		Label93.TabIndex = 44
		Label93.Text = "Product Code"
		Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		grpLineItems1.Controls.Add(txtPC3Desc1)
		grpLineItems1.Controls.Add(Label80)
		grpLineItems1.Controls.Add(txtDebitCreditInd1)
		grpLineItems1.Controls.Add(Label79)
		grpLineItems1.Controls.Add(txtDiscInd1)
		grpLineItems1.Controls.Add(Label78)
		grpLineItems1.Controls.Add(txtTaxType1)
		grpLineItems1.Controls.Add(Label77)
		grpLineItems1.Controls.Add(txtGrossNet1)
		grpLineItems1.Controls.Add(Label76)
		grpLineItems1.Controls.Add(txtUnitCost1)
		grpLineItems1.Controls.Add(Label75)
		grpLineItems1.Controls.Add(txtCommCode1)
		grpLineItems1.Controls.Add(Label74)
		grpLineItems1.Controls.Add(txtDiscAmount1)
		grpLineItems1.Controls.Add(Label73)
		grpLineItems1.Controls.Add(txtLineItemTot1)
		grpLineItems1.Controls.Add(Label71)
		grpLineItems1.Controls.Add(txtTaxRate1)
		grpLineItems1.Controls.Add(Label70)
		grpLineItems1.Controls.Add(txtTaxAmount1)
		grpLineItems1.Controls.Add(Label69)
		grpLineItems1.Controls.Add(txtUOM1)
		grpLineItems1.Controls.Add(Label68)
		grpLineItems1.Controls.Add(txtQuantity1)
		grpLineItems1.Controls.Add(Label67)
		grpLineItems1.Controls.Add(txtProductCode1)
		grpLineItems1.Controls.Add(Label66)
		grpLineItems1.Location = New System.Drawing.Point(200, 32)
		grpLineItems1.Name = "grpLineItems1"
		grpLineItems1.Size = New System.Drawing.Size(344, 288)
		grpLineItems1.TabIndex = 4
		grpLineItems1.TabStop = False
		grpLineItems1.Text = "Line Item"
		txtPC3Desc1.AcceptsReturn = True
		txtPC3Desc1.BackColor = System.Drawing.SystemColors.Window
		txtPC3Desc1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtPC3Desc1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtPC3Desc1.ForeColor = System.Drawing.SystemColors.WindowText
		txtPC3Desc1.Location = New System.Drawing.Point(8, 208)
		txtPC3Desc1.MaxLength = 0
		txtPC3Desc1.Multiline = True
		txtPC3Desc1.Name = "txtPC3Desc1"
		txtPC3Desc1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtPC3Desc1.Size = New System.Drawing.Size(328, 72)
		txtPC3Desc1.TabIndex = 73
		Label80.BackColor = System.Drawing.SystemColors.Control
		Label80.Cursor = System.Windows.Forms.Cursors.Default
		Label80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label80.ForeColor = System.Drawing.SystemColors.ControlText
		Label80.Location = New System.Drawing.Point(8, 192)
		Label80.Name = "Label80"
		Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label80.Size = New System.Drawing.Size(80, 17)
		Label80.TabIndex = 72
		Label80.Text = "Description"
		Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtDebitCreditInd1.AcceptsReturn = True
		txtDebitCreditInd1.BackColor = System.Drawing.SystemColors.Window
		txtDebitCreditInd1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDebitCreditInd1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDebitCreditInd1.ForeColor = System.Drawing.SystemColors.WindowText
		txtDebitCreditInd1.Location = New System.Drawing.Point(264, 144)
		txtDebitCreditInd1.MaxLength = 0
		txtDebitCreditInd1.Name = "txtDebitCreditInd1"
		txtDebitCreditInd1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDebitCreditInd1.Size = New System.Drawing.Size(72, 20)
		txtDebitCreditInd1.TabIndex = 71
		Label79.BackColor = System.Drawing.SystemColors.Control
		Label79.Cursor = System.Windows.Forms.Cursors.Default
		Label79.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label79.ForeColor = System.Drawing.SystemColors.ControlText
		Label79.Location = New System.Drawing.Point(176, 144)
		Label79.Name = "Label79"
		Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label79.Size = New System.Drawing.Size(80, 17)
		Label79.TabIndex = 70
		Label79.Text = "Debit/Credit Ind"
		Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtDiscInd1.AcceptsReturn = True
		txtDiscInd1.BackColor = System.Drawing.SystemColors.Window
		txtDiscInd1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDiscInd1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDiscInd1.ForeColor = System.Drawing.SystemColors.WindowText
		txtDiscInd1.Location = New System.Drawing.Point(264, 120)
		txtDiscInd1.MaxLength = 0
		txtDiscInd1.Name = "txtDiscInd1"
		txtDiscInd1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDiscInd1.Size = New System.Drawing.Size(72, 20)
		txtDiscInd1.TabIndex = 69
		Label78.BackColor = System.Drawing.SystemColors.Control
		Label78.Cursor = System.Windows.Forms.Cursors.Default
		Label78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label78.ForeColor = System.Drawing.SystemColors.ControlText
		Label78.Location = New System.Drawing.Point(176, 120)
		Label78.Name = "Label78"
		Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label78.Size = New System.Drawing.Size(80, 17)
		Label78.TabIndex = 68
		Label78.Text = "Discount Ind"
		Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtTaxType1.AcceptsReturn = True
		txtTaxType1.BackColor = System.Drawing.SystemColors.Window
		txtTaxType1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTaxType1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTaxType1.ForeColor = System.Drawing.SystemColors.WindowText
		txtTaxType1.Location = New System.Drawing.Point(264, 96)
		txtTaxType1.MaxLength = 0
		txtTaxType1.Name = "txtTaxType1"
		txtTaxType1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtTaxType1.Size = New System.Drawing.Size(72, 20)
		txtTaxType1.TabIndex = 67
		Label77.BackColor = System.Drawing.SystemColors.Control
		Label77.Cursor = System.Windows.Forms.Cursors.Default
		Label77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label77.ForeColor = System.Drawing.SystemColors.ControlText
		Label77.Location = New System.Drawing.Point(176, 96)
		Label77.Name = "Label77"
		Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label77.Size = New System.Drawing.Size(80, 17)
		Label77.TabIndex = 66
		Label77.Text = "Tax Type"
		Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtGrossNet1.AcceptsReturn = True
		txtGrossNet1.BackColor = System.Drawing.SystemColors.Window
		txtGrossNet1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtGrossNet1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtGrossNet1.ForeColor = System.Drawing.SystemColors.WindowText
		txtGrossNet1.Location = New System.Drawing.Point(264, 72)
		txtGrossNet1.MaxLength = 0
		txtGrossNet1.Name = "txtGrossNet1"
		txtGrossNet1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtGrossNet1.Size = New System.Drawing.Size(72, 20)
		txtGrossNet1.TabIndex = 65
		Label76.BackColor = System.Drawing.SystemColors.Control
		Label76.Cursor = System.Windows.Forms.Cursors.Default
		Label76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label76.ForeColor = System.Drawing.SystemColors.ControlText
		Label76.Location = New System.Drawing.Point(176, 72)
		Label76.Name = "Label76"
		Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label76.Size = New System.Drawing.Size(80, 17)
		Label76.TabIndex = 64
		Label76.Text = "Gross Net"
		Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtUnitCost1.AcceptsReturn = True
		txtUnitCost1.BackColor = System.Drawing.SystemColors.Window
		txtUnitCost1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtUnitCost1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtUnitCost1.ForeColor = System.Drawing.SystemColors.WindowText
		txtUnitCost1.Location = New System.Drawing.Point(264, 48)
		txtUnitCost1.MaxLength = 0
		txtUnitCost1.Name = "txtUnitCost1"
		txtUnitCost1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtUnitCost1.Size = New System.Drawing.Size(72, 20)
		txtUnitCost1.TabIndex = 63
		Label75.BackColor = System.Drawing.SystemColors.Control
		Label75.Cursor = System.Windows.Forms.Cursors.Default
		Label75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label75.ForeColor = System.Drawing.SystemColors.ControlText
		Label75.Location = New System.Drawing.Point(176, 48)
		Label75.Name = "Label75"
		Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label75.Size = New System.Drawing.Size(80, 17)
		Label75.TabIndex = 62
		Label75.Text = "Unit Cost"
		Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtCommCode1.AcceptsReturn = True
		txtCommCode1.BackColor = System.Drawing.SystemColors.Window
		txtCommCode1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtCommCode1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtCommCode1.ForeColor = System.Drawing.SystemColors.WindowText
		txtCommCode1.Location = New System.Drawing.Point(264, 24)
		txtCommCode1.MaxLength = 0
		txtCommCode1.Name = "txtCommCode1"
		txtCommCode1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtCommCode1.Size = New System.Drawing.Size(72, 20)
		txtCommCode1.TabIndex = 61
		Label74.BackColor = System.Drawing.SystemColors.Control
		Label74.Cursor = System.Windows.Forms.Cursors.Default
		Label74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label74.ForeColor = System.Drawing.SystemColors.ControlText
		Label74.Location = New System.Drawing.Point(176, 24)
		Label74.Name = "Label74"
		Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label74.Size = New System.Drawing.Size(80, 17)
		Label74.TabIndex = 60
		Label74.Text = "Commodity Cd"
		Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtDiscAmount1.AcceptsReturn = True
		txtDiscAmount1.BackColor = System.Drawing.SystemColors.Window
		txtDiscAmount1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtDiscAmount1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtDiscAmount1.ForeColor = System.Drawing.SystemColors.WindowText
		txtDiscAmount1.Location = New System.Drawing.Point(96, 168)
		txtDiscAmount1.MaxLength = 0
		txtDiscAmount1.Name = "txtDiscAmount1"
		txtDiscAmount1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtDiscAmount1.Size = New System.Drawing.Size(72, 20)
		txtDiscAmount1.TabIndex = 59
		Label73.BackColor = System.Drawing.SystemColors.Control
		Label73.Cursor = System.Windows.Forms.Cursors.Default
		Label73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label73.ForeColor = System.Drawing.SystemColors.ControlText
		Label73.Location = New System.Drawing.Point(8, 168)
		Label73.Name = "Label73"
		Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label73.Size = New System.Drawing.Size(80, 17)
		Label73.TabIndex = 58
		Label73.Text = "Discount Amt"
		Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtLineItemTot1.AcceptsReturn = True
		txtLineItemTot1.BackColor = System.Drawing.SystemColors.Window
		txtLineItemTot1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtLineItemTot1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtLineItemTot1.ForeColor = System.Drawing.SystemColors.WindowText
		txtLineItemTot1.Location = New System.Drawing.Point(96, 144)
		txtLineItemTot1.MaxLength = 0
		txtLineItemTot1.Name = "txtLineItemTot1"
		txtLineItemTot1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtLineItemTot1.Size = New System.Drawing.Size(72, 20)
		txtLineItemTot1.TabIndex = 55
		Label71.BackColor = System.Drawing.SystemColors.Control
		Label71.Cursor = System.Windows.Forms.Cursors.Default
		Label71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Label71.Location = New System.Drawing.Point(8, 144)
		Label71.Name = "Label71"
		Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label71.Size = New System.Drawing.Size(88, 17)
		Label71.TabIndex = 54
		Label71.Text = "Line Item Total"
		Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtTaxRate1.AcceptsReturn = True
		txtTaxRate1.BackColor = System.Drawing.SystemColors.Window
		txtTaxRate1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTaxRate1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTaxRate1.ForeColor = System.Drawing.SystemColors.WindowText
		txtTaxRate1.Location = New System.Drawing.Point(96, 120)
		txtTaxRate1.MaxLength = 0
		txtTaxRate1.Name = "txtTaxRate1"
		txtTaxRate1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtTaxRate1.Size = New System.Drawing.Size(72, 20)
		txtTaxRate1.TabIndex = 53
		Label70.BackColor = System.Drawing.SystemColors.Control
		Label70.Cursor = System.Windows.Forms.Cursors.Default
		Label70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Label70.Location = New System.Drawing.Point(8, 120)
		Label70.Name = "Label70"
		Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label70.Size = New System.Drawing.Size(88, 17)
		Label70.TabIndex = 52
		Label70.Text = "Tax Rate"
		Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtTaxAmount1.AcceptsReturn = True
		txtTaxAmount1.BackColor = System.Drawing.SystemColors.Window
		txtTaxAmount1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtTaxAmount1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtTaxAmount1.ForeColor = System.Drawing.SystemColors.WindowText
		txtTaxAmount1.Location = New System.Drawing.Point(96, 96)
		txtTaxAmount1.MaxLength = 0
		txtTaxAmount1.Name = "txtTaxAmount1"
		txtTaxAmount1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtTaxAmount1.Size = New System.Drawing.Size(72, 20)
		txtTaxAmount1.TabIndex = 51
		Label69.BackColor = System.Drawing.SystemColors.Control
		Label69.Cursor = System.Windows.Forms.Cursors.Default
		Label69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label69.ForeColor = System.Drawing.SystemColors.ControlText
		Label69.Location = New System.Drawing.Point(8, 96)
		Label69.Name = "Label69"
		Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label69.Size = New System.Drawing.Size(88, 17)
		Label69.TabIndex = 50
		Label69.Text = "Tax Amount"
		Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtUOM1.AcceptsReturn = True
		txtUOM1.BackColor = System.Drawing.SystemColors.Window
		txtUOM1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtUOM1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtUOM1.ForeColor = System.Drawing.SystemColors.WindowText
		txtUOM1.Location = New System.Drawing.Point(96, 72)
		txtUOM1.MaxLength = 0
		txtUOM1.Name = "txtUOM1"
		txtUOM1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtUOM1.Size = New System.Drawing.Size(72, 20)
		txtUOM1.TabIndex = 49
		Label68.BackColor = System.Drawing.SystemColors.Control
		Label68.Cursor = System.Windows.Forms.Cursors.Default
		Label68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label68.ForeColor = System.Drawing.SystemColors.ControlText
		Label68.Location = New System.Drawing.Point(8, 72)
		Label68.Name = "Label68"
		Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label68.Size = New System.Drawing.Size(88, 17)
		Label68.TabIndex = 48
		Label68.Text = "Unit of Measure"
		Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtQuantity1.AcceptsReturn = True
		txtQuantity1.BackColor = System.Drawing.SystemColors.Window
		txtQuantity1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtQuantity1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtQuantity1.ForeColor = System.Drawing.SystemColors.WindowText
		txtQuantity1.Location = New System.Drawing.Point(96, 48)
		txtQuantity1.MaxLength = 0
		txtQuantity1.Name = "txtQuantity1"
		txtQuantity1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtQuantity1.Size = New System.Drawing.Size(72, 20)
		txtQuantity1.TabIndex = 47
		Label67.BackColor = System.Drawing.SystemColors.Control
		Label67.Cursor = System.Windows.Forms.Cursors.Default
		Label67.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label67.ForeColor = System.Drawing.SystemColors.ControlText
		Label67.Location = New System.Drawing.Point(8, 48)
		Label67.Name = "Label67"
		Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label67.Size = New System.Drawing.Size(80, 17)
		Label67.TabIndex = 46
		Label67.Text = "Quantity"
		Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		txtProductCode1.AcceptsReturn = True
		txtProductCode1.BackColor = System.Drawing.SystemColors.Window
		txtProductCode1.Cursor = System.Windows.Forms.Cursors.IBeam
		txtProductCode1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtProductCode1.ForeColor = System.Drawing.SystemColors.WindowText
		txtProductCode1.Location = New System.Drawing.Point(96, 24)
		txtProductCode1.MaxLength = 0
		txtProductCode1.Name = "txtProductCode1"
		txtProductCode1.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtProductCode1.Size = New System.Drawing.Size(72, 20)
		txtProductCode1.TabIndex = 45
		Label66.BackColor = System.Drawing.SystemColors.Control
		Label66.Cursor = System.Windows.Forms.Cursors.Default
		Label66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label66.ForeColor = System.Drawing.SystemColors.ControlText
		Label66.Location = New System.Drawing.Point(8, 24)
		Label66.Name = "Label66"
		Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label66.Size = New System.Drawing.Size(80, 17)
		Label66.TabIndex = 44
		Label66.Text = "Product Code"
		Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		LineItem2.Location = New System.Drawing.Point(280, 8)
		LineItem2.Name = "LineItem2"
		LineItem2.Size = New System.Drawing.Size(80, 24)
		LineItem2.TabIndex = 3
		LineItem2.Text = "Line Item 2"
		LineItem1.Checked = True
		LineItem1.Location = New System.Drawing.Point(200, 8)
		LineItem1.Name = "LineItem1"
		LineItem1.Size = New System.Drawing.Size(80, 24)
		LineItem1.TabIndex = 2
		LineItem1.TabStop = True
		LineItem1.Text = "Line Item 1"
		GroupBox1.Controls.Add(txtPriorAuthID)
		GroupBox1.Controls.Add(Label65)
		GroupBox1.Controls.Add(txtAltTaxAmount)
		GroupBox1.Controls.Add(Label64)
		GroupBox1.Controls.Add(txtAltTaxInd)
		GroupBox1.Controls.Add(Label63)
		GroupBox1.Controls.Add(txtVATTaxRate)
		GroupBox1.Controls.Add(Label62)
		GroupBox1.Controls.Add(txtVATTaxAmount)
		GroupBox1.Controls.Add(Label61)
		GroupBox1.Controls.Add(txtDiscAmount)
		GroupBox1.Controls.Add(Label60)
		GroupBox1.Controls.Add(txtShipFromZip)
		GroupBox1.Controls.Add(Label59)
		GroupBox1.Controls.Add(txtDestCountryCd)
		GroupBox1.Controls.Add(Label58)
		GroupBox1.Controls.Add(txtDutyAmount)
		GroupBox1.Controls.Add(Label57)
		GroupBox1.Controls.Add(txtFreightAmount)
		GroupBox1.Controls.Add(Label56)
		GroupBox1.Location = New System.Drawing.Point(8, 8)
		GroupBox1.Name = "GroupBox1"
		GroupBox1.Size = New System.Drawing.Size(184, 312)
		GroupBox1.TabIndex = 0
		GroupBox1.TabStop = False
		GroupBox1.Text = "Core Data Fields"
		txtPriorAuthID.AcceptsReturn = True
		txtPriorAuthID.BackColor = System.Drawing.SystemColors.Window
		txtPriorAuthID.Cursor = System.Windows.Forms.Cursors.IBeam
		txtPriorAuthID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		txtPriorAuthID.ForeColor = System.Drawing.SystemColors.WindowText
		txtPriorAuthID.Location = New System.Drawing.Point(104, 240)
		txtPriorAuthID.MaxLength = 0
		txtPriorAuthID.Name = "txtPriorAuthID"
		txtPriorAuthID.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtPriorAuthID.Size = New System.Drawing.Size(72, 20)
		txtPriorAuthID.TabIndex = 61
		Label65.BackColor = System.Drawing.SystemColors.Control
		Label65.Cursor = System.Windows.Forms.Cursors.Default
		Label65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label65.ForeColor = System.Drawing.SystemColors.ControlText
		Label65.Location = New System.Drawing.Point(8, 240)
		Label65.Name = "Label65"
		Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
	End Sub
End Class
