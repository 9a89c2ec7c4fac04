Partial Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents txtCardSecValInd As System.Windows.Forms.TextBox
	Public WithEvents txtAccountNum As System.Windows.Forms.TextBox
	Public WithEvents txtEmail As System.Windows.Forms.TextBox
	Public WithEvents Label119 As System.Windows.Forms.Label
	Public WithEvents txtCustomerPhone As System.Windows.Forms.TextBox
	Public WithEvents chbAutoIncrementOrderID As System.Windows.Forms.CheckBox
	Public WithEvents txtOrderID As System.Windows.Forms.TextBox
	Public WithEvents txtTraceNumber As System.Windows.Forms.TextBox
	Public WithEvents chbUseRetry As System.Windows.Forms.CheckBox
	Public WithEvents txtCardSecVal As System.Windows.Forms.TextBox
	Public WithEvents chbUseTransactionType As System.Windows.Forms.CheckBox
    Public WithEvents chbUseCurrencyCode As System.Windows.Forms.CheckBox
	Public WithEvents txtCurrencyCode As System.Windows.Forms.TextBox
	Public WithEvents txtTransactionType As System.Windows.Forms.TextBox
	Public WithEvents txtAmount As System.Windows.Forms.TextBox
	Public WithEvents txtMailOrderNum As System.Windows.Forms.TextBox
	Public WithEvents txtIssueNum As System.Windows.Forms.TextBox
	Public WithEvents txtStartDate As System.Windows.Forms.TextBox
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents txtAuthCode As System.Windows.Forms.TextBox
	Public WithEvents chbSendPC2ForCapture As System.Windows.Forms.CheckBox
	Public WithEvents txtTax As System.Windows.Forms.TextBox
	Public WithEvents txtTaxInd As System.Windows.Forms.TextBox
	Public WithEvents txtPCDestZip As System.Windows.Forms.TextBox
	Public WithEvents txtPCOrderNum As System.Windows.Forms.TextBox
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents _Label17_0 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents txtShippingRef As System.Windows.Forms.TextBox
	Public WithEvents CopyTxRefNum As System.Windows.Forms.Button
	Public WithEvents txtTxRefNum As System.Windows.Forms.TextBox
	Public WithEvents ApplyButton As System.Windows.Forms.Button
	Public WithEvents txtExpDate As System.Windows.Forms.TextBox
	Public WithEvents txtBIN As System.Windows.Forms.TextBox
	Public WithEvents txtMerchantID As System.Windows.Forms.TextBox
	Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
	Public WithEvents OKButton As System.Windows.Forms.Button
	Public WithEvents txtBCRtNum As System.Windows.Forms.TextBox
	Public WithEvents txtCheckDDA As System.Windows.Forms.TextBox
	Public WithEvents _Label14_0 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents txtXID As System.Windows.Forms.TextBox
	Public WithEvents txtCAVV As System.Windows.Forms.TextBox
	Public WithEvents txtMCAAV As System.Windows.Forms.TextBox
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents _Label29_0 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents pageMain As System.Windows.Forms.TabPage
	Friend WithEvents pageFlex As System.Windows.Forms.TabPage
	Friend WithEvents pagePCard As System.Windows.Forms.TabPage
	Friend WithEvents pageProfiles As System.Windows.Forms.TabPage
    Friend WithEvents pageECP As System.Windows.Forms.TabPage
    Friend WithEvents pageSwitchSolo As System.Windows.Forms.TabPage
    Friend WithEvents pageVBV As System.Windows.Forms.TabPage
	Public WithEvents Frame8 As System.Windows.Forms.GroupBox
	Public WithEvents cmbAutoAuthInd As System.Windows.Forms.ComboBox
	Public WithEvents cmbPartialRedemptionInd As System.Windows.Forms.ComboBox
	Public WithEvents cmbBatchFlexAction As System.Windows.Forms.ComboBox
	Public WithEvents cmbFlexAction As System.Windows.Forms.ComboBox
	Public WithEvents txtStartAccountNumber As System.Windows.Forms.TextBox
	Public WithEvents txtActivationCount As System.Windows.Forms.TextBox
	Public WithEvents txtSequenceNumber As System.Windows.Forms.TextBox
	Public WithEvents lblStandAlone As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents lblFlexAction As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
#End Region
End Class
