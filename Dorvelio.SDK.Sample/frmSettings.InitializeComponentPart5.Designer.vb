Option Explicit On
Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		Me.Label65.Size = New System.Drawing.Size(80, 17)
		Me.Label65.TabIndex = 60
		Me.Label65.Text = "Prior Auth ID"
		Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtAltTaxAmount.AcceptsReturn = True
		Me.txtAltTaxAmount.BackColor = System.Drawing.SystemColors.Window
		Me.txtAltTaxAmount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAltTaxAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAltTaxAmount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltTaxAmount.Location = New System.Drawing.Point(104, 216)
		Me.txtAltTaxAmount.MaxLength = 0
		Me.txtAltTaxAmount.Name = "txtAltTaxAmount"
		Me.txtAltTaxAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAltTaxAmount.Size = New System.Drawing.Size(72, 20)
		Me.txtAltTaxAmount.TabIndex = 59
		Me.Label64.BackColor = System.Drawing.SystemColors.Control
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(8, 216)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(80, 17)
		Me.Label64.TabIndex = 58
		Me.Label64.Text = "Alt Tax Amount"
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtAltTaxInd.AcceptsReturn = True
		Me.txtAltTaxInd.BackColor = System.Drawing.SystemColors.Window
		Me.txtAltTaxInd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAltTaxInd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtAltTaxInd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAltTaxInd.Location = New System.Drawing.Point(104, 192)
		Me.txtAltTaxInd.MaxLength = 0
		Me.txtAltTaxInd.Name = "txtAltTaxInd"
		Me.txtAltTaxInd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAltTaxInd.Size = New System.Drawing.Size(72, 20)
		Me.txtAltTaxInd.TabIndex = 57
		Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label63.Location = New System.Drawing.Point(8, 192)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(80, 17)
		Me.Label63.TabIndex = 56
		Me.Label63.Text = "Alt Tax Ind"
		Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtVATTaxRate.AcceptsReturn = True
		Me.txtVATTaxRate.BackColor = System.Drawing.SystemColors.Window
		Me.txtVATTaxRate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVATTaxRate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVATTaxRate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVATTaxRate.Location = New System.Drawing.Point(104, 168)
		Me.txtVATTaxRate.MaxLength = 0
		Me.txtVATTaxRate.Name = "txtVATTaxRate"
		Me.txtVATTaxRate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVATTaxRate.Size = New System.Drawing.Size(72, 20)
		Me.txtVATTaxRate.TabIndex = 55
		Me.Label62.BackColor = System.Drawing.SystemColors.Control
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label62.Location = New System.Drawing.Point(8, 168)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(80, 17)
		Me.Label62.TabIndex = 54
		Me.Label62.Text = "VAT Tax Rate"
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtVATTaxAmount.AcceptsReturn = True
		Me.txtVATTaxAmount.BackColor = System.Drawing.SystemColors.Window
		Me.txtVATTaxAmount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVATTaxAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVATTaxAmount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVATTaxAmount.Location = New System.Drawing.Point(104, 144)
		Me.txtVATTaxAmount.MaxLength = 0
		Me.txtVATTaxAmount.Name = "txtVATTaxAmount"
		Me.txtVATTaxAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVATTaxAmount.Size = New System.Drawing.Size(72, 20)
		Me.txtVATTaxAmount.TabIndex = 53
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(8, 144)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(88, 17)
		Me.Label61.TabIndex = 52
		Me.Label61.Text = "VAT Tax Amount"
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtDiscAmount.AcceptsReturn = True
		Me.txtDiscAmount.BackColor = System.Drawing.SystemColors.Window
		Me.txtDiscAmount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDiscAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDiscAmount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDiscAmount.Location = New System.Drawing.Point(104, 120)
		Me.txtDiscAmount.MaxLength = 0
		Me.txtDiscAmount.Name = "txtDiscAmount"
		Me.txtDiscAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDiscAmount.Size = New System.Drawing.Size(72, 20)
		Me.txtDiscAmount.TabIndex = 51
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(8, 120)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(80, 17)
		Me.Label60.TabIndex = 50
		Me.Label60.Text = "Disc Amount"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtShipFromZip.AcceptsReturn = True
		Me.txtShipFromZip.BackColor = System.Drawing.SystemColors.Window
		Me.txtShipFromZip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtShipFromZip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtShipFromZip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtShipFromZip.Location = New System.Drawing.Point(104, 96)
		Me.txtShipFromZip.MaxLength = 0
		Me.txtShipFromZip.Name = "txtShipFromZip"
		Me.txtShipFromZip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtShipFromZip.Size = New System.Drawing.Size(72, 20)
		Me.txtShipFromZip.TabIndex = 49
		Me.Label59.BackColor = System.Drawing.SystemColors.Control
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label59.Location = New System.Drawing.Point(8, 96)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(80, 17)
		Me.Label59.TabIndex = 48
		Me.Label59.Text = "Ship From Zip"
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtDestCountryCd.AcceptsReturn = True
		Me.txtDestCountryCd.BackColor = System.Drawing.SystemColors.Window
		Me.txtDestCountryCd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDestCountryCd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDestCountryCd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDestCountryCd.Location = New System.Drawing.Point(104, 72)
		Me.txtDestCountryCd.MaxLength = 0
		Me.txtDestCountryCd.Name = "txtDestCountryCd"
		Me.txtDestCountryCd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDestCountryCd.Size = New System.Drawing.Size(72, 20)
		Me.txtDestCountryCd.TabIndex = 47
		Me.Label58.BackColor = System.Drawing.SystemColors.Control
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label58.Location = New System.Drawing.Point(8, 72)
		Me.Label58.Name = "Label58"
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.Size = New System.Drawing.Size(80, 17)
		Me.Label58.TabIndex = 46
		Me.Label58.Text = "Country Code"
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtDutyAmount.AcceptsReturn = True
		Me.txtDutyAmount.BackColor = System.Drawing.SystemColors.Window
		Me.txtDutyAmount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDutyAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDutyAmount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDutyAmount.Location = New System.Drawing.Point(104, 48)
		Me.txtDutyAmount.MaxLength = 0
		Me.txtDutyAmount.Name = "txtDutyAmount"
		Me.txtDutyAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDutyAmount.Size = New System.Drawing.Size(72, 20)
		Me.txtDutyAmount.TabIndex = 45
		Me.Label57.BackColor = System.Drawing.SystemColors.Control
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label57.Location = New System.Drawing.Point(8, 48)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(80, 17)
		Me.Label57.TabIndex = 44
		Me.Label57.Text = "Duty Amount"
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.txtFreightAmount.AcceptsReturn = True
		Me.txtFreightAmount.BackColor = System.Drawing.SystemColors.Window
		Me.txtFreightAmount.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFreightAmount.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtFreightAmount.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFreightAmount.Location = New System.Drawing.Point(104, 24)
		Me.txtFreightAmount.MaxLength = 0
		Me.txtFreightAmount.Name = "txtFreightAmount"
		Me.txtFreightAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFreightAmount.Size = New System.Drawing.Size(72, 20)
		Me.txtFreightAmount.TabIndex = 43
		Me.Label56.BackColor = System.Drawing.SystemColors.Control
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label56.Location = New System.Drawing.Point(8, 24)
		Me.Label56.Name = "Label56"
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.Size = New System.Drawing.Size(80, 17)
		Me.Label56.TabIndex = 42
		Me.Label56.Text = "Freight Amount"
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.AcceptButton = Me.OKButton
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.CancelButton_Renamed
		Me.ClientSize = New System.Drawing.Size(576, 440)
		Me.ControlBox = False
		Me.Controls.Add(Me.TabControl1)
		Me.Controls.Add(Me.ApplyButton)
		Me.Controls.Add(Me.CancelButton_Renamed)
		Me.Controls.Add(Me.OKButton)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(141, 91)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSettings"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Settings"
		Me.TabControl1.ResumeLayout(False)
		Me.pageMain.ResumeLayout(False)
		Me.pageMain.PerformLayout()
		Me.pageAddress.ResumeLayout(False)
		Me.pageAddress.PerformLayout()
		Me.pageFlex.ResumeLayout(False)
		Me.pageFlex.PerformLayout()
		Me.pagePCard.ResumeLayout(False)
		Me.pagePCard.PerformLayout()
		Me.pageProfiles.ResumeLayout(False)
		Me.pageProfiles.PerformLayout()
		Me.pageECP.ResumeLayout(False)
		Me.pageECP.PerformLayout()
		Me.pageSwitchSolo.ResumeLayout(False)
		Me.pageSwitchSolo.PerformLayout()
		Me.pageVBV.ResumeLayout(False)
		Me.pageVBV.PerformLayout()
		Me.pageAmex.ResumeLayout(False)
		Me.pageAmex.PerformLayout()
		Me.pageBML.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.pagePC3.ResumeLayout(False)
		Me.grpLineItems2.ResumeLayout(False)
		Me.grpLineItems2.PerformLayout()
		Me.grpLineItems1.ResumeLayout(False)
		Me.grpLineItems1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)
	End Sub
#End Region 

End Class
