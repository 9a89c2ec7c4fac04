Partial Class LoadTest
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents udThreads As System.Windows.Forms.NumericUpDown
    Friend WithEvents udTransactions As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTransactions As System.Windows.Forms.TextBox
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtElapsed As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.udThreads = New System.Windows.Forms.NumericUpDown
        Me.udTransactions = New System.Windows.Forms.NumericUpDown
        Me.btnGo = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTransactions = New System.Windows.Forms.TextBox
        Me.btnDone = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtElapsed = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.udThreads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Threads"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Transactions Per Thread"
        '
        'udThreads
        '
        Me.udThreads.Location = New System.Drawing.Point(64, 20)
        Me.udThreads.Name = "udThreads"
        Me.udThreads.Size = New System.Drawing.Size(40, 20)
        Me.udThreads.TabIndex = 4
        Me.udThreads.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'udTransactions
        '
        Me.udTransactions.Location = New System.Drawing.Point(136, 52)
        Me.udTransactions.Name = "udTransactions"
        Me.udTransactions.Size = New System.Drawing.Size(40, 20)
        Me.udTransactions.TabIndex = 5
        Me.udTransactions.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(208, 16)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.TabIndex = 6
        Me.btnGo.Text = "Go"
        '
        'GroupBox1
        '
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 8)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Transactions"
        '
        'txtTransactions
        '
        Me.txtTransactions.Location = New System.Drawing.Point(96, 128)
        Me.txtTransactions.Name = "txtTransactions"
        Me.txtTransactions.ReadOnly = True
        Me.txtTransactions.Size = New System.Drawing.Size(72, 20)
        Me.txtTransactions.TabIndex = 9
        Me.txtTransactions.TabStop = False
        Me.txtTransactions.Text = ""
        '
        'btnDone
        '
        Me.btnDone.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnDone.Location = New System.Drawing.Point(208, 128)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.TabIndex = 10
        Me.btnDone.Text = "Done"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Elapsed Time"
        '
        'txtElapsed
        '
        Me.txtElapsed.Location = New System.Drawing.Point(96, 96)
        Me.txtElapsed.Name = "txtElapsed"
        Me.txtElapsed.ReadOnly = True
        Me.txtElapsed.Size = New System.Drawing.Size(72, 20)
        Me.txtElapsed.TabIndex = 12
        Me.txtElapsed.TabStop = False
        Me.txtElapsed.Text = ""
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(208, 48)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'LoadTest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(298, 163)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnCancel, Me.txtElapsed, Me.Label4, Me.btnDone, Me.txtTransactions, Me.Label3, Me.GroupBox1, Me.btnGo, Me.udTransactions, Me.udThreads, Me.Label2, Me.Label1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "LoadTest"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Load Test"
        CType(Me.udThreads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
