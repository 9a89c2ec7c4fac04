' A Windows form whose controls sit on a tab control with five pages, with a large set of public
' String and Boolean fields declared alongside. The constructor first decides whether this
' instance becomes the shared default instance, then builds the controls through
' InitializeComponent. Dispose releases the component container before handing off to the base
' form. The default-instance field and its initializing flag are Shared, so every instance sees
' the same pair, and once a default is stored, later constructions leave it alone.
Partial Friend Class frmSettings
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only an instance built while no default exists can claim the slot; once it is set, every
		' later instance skips this whole block.
		If m_vb6FormDefInstance Is Nothing Then
			' When the shared initializing flag is True, the instance under construction becomes
			' the default without any entry-point check, so any code that wants a default built
			' this way must raise the flag before calling New.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the executing assembly has no entry method, and
				' reading DeclaringType would then throw; the empty Catch swallows that, so the
				' form still constructs, just without becoming the default.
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
		' Disposing is False on the finalizer path, where other managed objects may already be
		' gone, so the container is only touched on an explicit Dispose.
		If Disposing Then
			' The container can be Nothing when no designer component needed it, so it is checked
			' before use.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs on both paths so the base form always releases its own window resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Declared Public and without WithEvents, so it cannot appear in a Handles clause, unlike the
	''' controls below.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Friend WithEvents lets handler methods bind to these controls' events through Handles
    ''' clauses while keeping them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtStartDate As System.Windows.Forms.TextBox
    Friend WithEvents txtIssueNum As System.Windows.Forms.TextBox
    Friend WithEvents txtMailOrderNum As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents _Label29_0 As System.Windows.Forms.Label
    Friend WithEvents txtTransactionType As System.Windows.Forms.TextBox
    Friend WithEvents txtCurrencyCode As System.Windows.Forms.TextBox
    Friend WithEvents chbUseCurrencyCode As System.Windows.Forms.CheckBox
    Friend WithEvents chbUseTransactionType As System.Windows.Forms.CheckBox
    Friend WithEvents txtCardSecVal As System.Windows.Forms.TextBox
    Friend WithEvents chbUseRetry As System.Windows.Forms.CheckBox
    Friend WithEvents txtTraceNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderID As System.Windows.Forms.TextBox
    Friend WithEvents chbAutoIncrementOrderID As System.Windows.Forms.CheckBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents txtCustomerPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtAccountNum As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtTaxInd As System.Windows.Forms.TextBox
    Friend WithEvents txtCardSecValInd As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtPCDestZip As System.Windows.Forms.TextBox
    Friend WithEvents txtMCAAV As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCAVV As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAuthCode As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the five TabPage fields declared next, each grouping the inputs for one area of
    ''' settings.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents pageFlex As System.Windows.Forms.TabPage
    Friend WithEvents pagePCard As System.Windows.Forms.TabPage
    Friend WithEvents pageProfiles As System.Windows.Forms.TabPage
    Friend WithEvents pageECP As System.Windows.Forms.TabPage
    Friend WithEvents txtXID As System.Windows.Forms.TextBox
    Friend WithEvents txtTxRefNum As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents _Label14_0 As System.Windows.Forms.Label
    Friend WithEvents txtCheckDDA As System.Windows.Forms.TextBox
    Friend WithEvents txtBCRtNum As System.Windows.Forms.TextBox
    Friend WithEvents txtPCOrderNum As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    ''' <summary>
    ''' A field named CancelButton would shadow the inherited Form.CancelButton property, so this
    ''' control carries a distinct name.
    ''' </summary>
    Friend WithEvents CancelButton_Renamed As System.Windows.Forms.Button
    Friend WithEvents txtMerchantID As System.Windows.Forms.TextBox
    Friend WithEvents LineItem1 As System.Windows.Forms.RadioButton
    Friend WithEvents LineItem2 As System.Windows.Forms.RadioButton
    Friend WithEvents chbSendPC2ForCapture As System.Windows.Forms.CheckBox
    Friend WithEvents txtBIN As System.Windows.Forms.TextBox
    Friend WithEvents txtExpDate As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This group box and grpLineItems1 are paired with the LineItem1 and LineItem2 radio buttons
    ''' by name only; nothing shown here links them.
    ''' </summary>
    Friend WithEvents grpLineItems2 As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CopyTxRefNum As System.Windows.Forms.Button
    Friend WithEvents txtShippingRef As System.Windows.Forms.TextBox
    Friend WithEvents grpLineItems1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents _Label17_0 As System.Windows.Forms.Label
#End Region
	''' <summary>
	''' Shared across every frmSettings instance; it holds whichever instance the constructor
	''' accepted as the default.
	''' </summary>
	Private Shared m_vb6FormDefInstance As frmSettings
	''' <summary>
	''' Read only by the constructor here; while True, the next instance constructed is stored as
	''' the default unconditionally.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Nothing in this class assigns these fields, so each String starts as Nothing and each
	''' Boolean as False until something outside sets them.
	''' </summary>
	Public IndustryType As String
	Public MessageType As String
	''' <summary>
	''' Each use flag here is a plain Boolean beside its string value; no code shown ties the two
	''' together.
	''' </summary>
	Public useTransactionType As Boolean
	Public TransactionType As String
	Public useCurrencyCode As Boolean
	Public currencyCode As String
	Public currencyExp As String
	Public TerminalID As String
	Public useRetry As Boolean
	Public TraceNumber As String
	Public MerchantID As String
	Public CreditCardNumber As String
	Public EUDDBankSortCode As String
	Public BIN As String
	Public Amount As String
	Public cardSecVal As String
	Public cardSecValInd As String
	Public ExpDate As String
	Public AVSName As String
	Public AVSAddress1 As String
	Public AVSAddress2 As String
	Public AVSCity As String
	Public AVSState As String
	Public AVSZip As String
	Public AVSPhoneNum As String
	Public AVSCountryCode As String
	Public TxRefNum As String
	Public OrderID As String
	Public ShippingRef As String
	Public MailOrderNum As String
	Public AuthCode As String
	Public Email As String
	Public Phone As String
	''' <summary>
	''' Kept separate from TxRefNum, so setting one never changes the other.
	''' </summary>
	Public TxRefNumHold As String
	Public BillerReferenceNumber As String
	Public CheckDDA As String
	Public BCRtNum As String
	Public AccountType As String
	Public BankPmtDelv As String
	Public CardBrand As String
	Public PCOrderNum As String
	Public PCDestName As String
	Public PCDestAddress1 As String
	Public PCDestAddress2 As String
	Public PCDestCity As String
	Public PCDestState As String
	Public PCDestZip As String
	Public Tax As String
	Public TaxInd As String
	''' <summary>
	''' Like the other Boolean fields, this one has no link here to the check box of the same name,
	''' so its value changes only by direct assignment.
	''' </summary>
	Public SendPC2ForCapture As Boolean
	Public AutoIncrementOrderID As Boolean
	Public StartDate As String
	Public IssueNum As String
	Public XID As String
	Public CAVV As String
	Public MCAAV As String
	Public AMEXTranAdvAddn1 As String
	Public AMEXTranAdvAddn2 As String
	Public AMEXTranAdvAddn3 As String
	Public AMEXTranAdvAddn4 As String
	Public customerRefNum As String
	Public customerProfileOrderInd As String
	Public customerProfileOverrideInd As String
	Public profileCRUDAction As String
	Public customerAccountType As String
	Public flexAction As String
	Public autoAuthInd As String
	Public partialRelationInd As String
	Public batchFlexAction As String
	Public startAccountNumber As String
	Public activationCount As String
	Public sequenceNumber As String
	Public FreightAmount As String
	Public DutyAmount As String
	Public DestCountryCd As String
	Public ShipFromZip As String
	Public DiscAmount As String
	Public VATTaxAmount As String
	Public VATTaxRate As String
	Public AltTaxInd As String
	Public AltTaxAmount As String
	Public PriorAuthID As String
	''' <summary>
	''' Fields ending in 1 form one line-item set and those ending in 2 a second set with the same
	''' fourteen members, so a change to one set's shape usually needs the same change in the other.
	''' </summary>
	Public ProductCode1 As String
	Public Quantity1 As String
	Public UOM1 As String
	Public TaxAmount1 As String
	Public TaxRate1 As String
	Public LineItemTot1 As String
	Public DiscAmount1 As String
	Public CommCode1 As String
	Public GrossNet1 As String
	Public UnitCost1 As String
	Public TaxType1 As String
	Public DiscInd1 As String
	Public DebitCreditInd1 As String
	Public PC3Desc1 As String
	Public ProductCode2 As String
	Public Quantity2 As String
	Public UOM2 As String
	Public TaxAmount2 As String
	Public TaxRate2 As String
	Public LineItemTot2 As String
	Public DiscAmount2 As String
	Public CommCode2 As String
	Public GrossNet2 As String
	Public UnitCost2 As String
	Public TaxType2 As String
	Public DiscInd2 As String
	Public DebitCreditInd2 As String
	Public PC3Desc2 As String
	''' <summary>
	''' A separate group of address fields from the AVS fields above; the two groups share no
	''' storage.
	''' </summary>
	Public AVSDestzip As String
	Public AVSDestaddress1 As String
	Public AVSDestcity As String
	Public AVSDeststate As String
	Public AVSDestphoneNum As String
	Public AVSDestname As String
	Public AVSDestcountryCode As String
	''' <summary>
	''' All remaining fields are plain strings, including the date and numeric-looking ones, so any
	''' format or range rules live wherever they are read.
	''' </summary>
	Public BMLShippingCost As String
	Public BMLTNCVersion As String
	Public BMLCustomerRegistrationDate As String
	Public BMLCustomerTypeFlag As String
	Public BMLItemCategory As String
	Public BMLCustomerBirthDate As String
	Public BMLCustomerSSN As String
	Public BMLCustomerAnnualIncome As String
	Public BMLCustomerResidenceStatus As String
	Public BMLCustomerCheckingAccount As String
	Public BMLCustomerSavingsAccount As String
	Public BMLProductDeliveryType As String
End Class
