Option Strict Off
Option Explicit On
Partial Friend Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label61.Text = "VAT Tax Amount"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDiscAmount.AcceptsReturn = True
        Me.txtDiscAmount.AutoSize = False
        Me.txtDiscAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtDiscAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDiscAmount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDiscAmount.Location = New System.Drawing.Point(104, 120)
        Me.txtDiscAmount.MaxLength = 0
        Me.txtDiscAmount.Name = "txtDiscAmount"
        Me.txtDiscAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDiscAmount.Size = New System.Drawing.Size(72, 19)
        Me.txtDiscAmount.TabIndex = 51
        Me.txtDiscAmount.Text = ""
        Me.Label60.BackColor = System.Drawing.SystemColors.Control
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(8, 120)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(80, 17)
        Me.Label60.TabIndex = 50
        Me.Label60.Text = "Disc Amount"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtShipFromZip.AcceptsReturn = True
        Me.txtShipFromZip.AutoSize = False
        Me.txtShipFromZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtShipFromZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShipFromZip.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipFromZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShipFromZip.Location = New System.Drawing.Point(104, 96)
        Me.txtShipFromZip.MaxLength = 0
        Me.txtShipFromZip.Name = "txtShipFromZip"
        Me.txtShipFromZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtShipFromZip.Size = New System.Drawing.Size(72, 19)
        Me.txtShipFromZip.TabIndex = 49
        Me.txtShipFromZip.Text = ""
        Me.Label59.BackColor = System.Drawing.SystemColors.Control
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(8, 96)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(80, 17)
        Me.Label59.TabIndex = 48
        Me.Label59.Text = "Ship From Zip"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDestCountryCd.AcceptsReturn = True
        Me.txtDestCountryCd.AutoSize = False
        Me.txtDestCountryCd.BackColor = System.Drawing.SystemColors.Window
        Me.txtDestCountryCd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDestCountryCd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestCountryCd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDestCountryCd.Location = New System.Drawing.Point(104, 72)
        Me.txtDestCountryCd.MaxLength = 0
        Me.txtDestCountryCd.Name = "txtDestCountryCd"
        Me.txtDestCountryCd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDestCountryCd.Size = New System.Drawing.Size(72, 19)
        Me.txtDestCountryCd.TabIndex = 47
        Me.txtDestCountryCd.Text = ""
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(8, 72)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(80, 17)
        Me.Label58.TabIndex = 46
        Me.Label58.Text = "Country Code"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtDutyAmount.AcceptsReturn = True
        Me.txtDutyAmount.AutoSize = False
        Me.txtDutyAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtDutyAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDutyAmount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDutyAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDutyAmount.Location = New System.Drawing.Point(104, 48)
        Me.txtDutyAmount.MaxLength = 0
        Me.txtDutyAmount.Name = "txtDutyAmount"
        Me.txtDutyAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDutyAmount.Size = New System.Drawing.Size(72, 19)
        Me.txtDutyAmount.TabIndex = 45
        Me.txtDutyAmount.Text = ""
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(8, 48)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(80, 17)
        Me.Label57.TabIndex = 44
        Me.Label57.Text = "Duty Amount"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtFreightAmount.AcceptsReturn = True
        Me.txtFreightAmount.AutoSize = False
        Me.txtFreightAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtFreightAmount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFreightAmount.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreightAmount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFreightAmount.Location = New System.Drawing.Point(104, 24)
        Me.txtFreightAmount.MaxLength = 0
        Me.txtFreightAmount.Name = "txtFreightAmount"
        Me.txtFreightAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFreightAmount.Size = New System.Drawing.Size(72, 19)
        Me.txtFreightAmount.TabIndex = 43
        Me.txtFreightAmount.Text = ""
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.pageAddress.ResumeLayout(False)
        Me.pageFlex.ResumeLayout(False)
        Me.pagePCard.ResumeLayout(False)
        Me.pageProfiles.ResumeLayout(False)
        Me.pageECP.ResumeLayout(False)
        Me.pageSwitchSolo.ResumeLayout(False)
        Me.pageVBV.ResumeLayout(False)
        Me.pageAmex.ResumeLayout(False)
        Me.pageBML.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.pagePC3.ResumeLayout(False)
        Me.grpLineItems2.ResumeLayout(False)
        Me.grpLineItems1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
