' Declares a Windows Forms dialog's child controls along with a long list of public fields that
' hold every value as text, so any code holding a frmSettings instance can read or set them
' directly. The controls are Friend WithEvents fields, so handlers bound through Handles clauses
' follow whichever control is assigned to each one. Two Shared fields hold one value for the whole
' type rather than one per window.
Partial Friend Class frmSettings
    Inherits System.Windows.Forms.Form
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The field is Public, but the class is Friend, so code outside this assembly still cannot
    ''' reach it. Because it is not WithEvents, Handles clauses cannot bind to its events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Under WithEvents, assigning a new ComboBox here moves handlers declared with Handles from
    ''' the old control to the new one. Each control field reads Nothing until a control is
    ''' assigned.
    ''' </summary>
    Friend WithEvents cmbAccountType As ComboBox
    Friend WithEvents cmbBankPmtDelv As ComboBox
    Friend WithEvents pageAmex As TabPage
    Friend WithEvents pagePC3 As TabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LineItem1 As RadioButton
    Friend WithEvents LineItem2 As RadioButton
    Friend WithEvents grpLineItems2 As GroupBox
    Friend WithEvents grpLineItems1 As GroupBox
    Friend WithEvents pageBML As TabPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents pageAddress As TabPage
    ''' <summary>
    ''' Shared means one slot for the whole type, so every frmSettings instance sees the same
    ''' reference, and it starts as Nothing.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmSettings
    ''' <summary>
    ''' This Shared Boolean defaults to False and is common to all instances.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Every value here is a String, amounts and dates included, so setting a field does no parsing
    ''' or range check. An unassigned field reads as Nothing.
    ''' </summary>
    Public IndustryType As String
    Public MessageType As String
    ''' <summary>
    ''' The Boolean flags default to False, so each stays off until code sets it.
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
    Public BIN As String
    ''' <summary>
    ''' Amount is held as text, so any numeric conversion happens wherever the value is read.
    ''' </summary>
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
    Public TxRefNumHold As String
    Public BillerReferenceNumber As String
    Public CheckDDA As String
    Public BCRtNum As String
    Public AccountType As String
    Public BankPmtDelv As String
    Public CardBrand As String
    Public EUDDBankSortCode As String
    Public PCOrderNum As String
    Public PCDestName As String
    Public PCDestAddress1 As String
    Public PCDestAddress2 As String
    Public PCDestCity As String
    Public PCDestState As String
    Public PCDestZip As String
    Public Tax As String
    Public TaxInd As String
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
    ''' This set and the set ending in 2 share the same fourteen base names, giving two parallel
    ''' slots with identical layout.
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
    ''' <summary>
    ''' This set mirrors the set ending in 1 name for name. Adding a field to only one set leaves
    ''' the two slots out of step.
    ''' </summary>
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
    Public AVSDestzip As String
    Public AVSDestaddress1 As String
    Public AVSDestcity As String
    Public AVSDeststate As String
    Public AVSDestphoneNum As String
    Public AVSDestname As String
    Public AVSDestcountryCode As String
    Public BMLShippingCost As String
    Public BMLTNCVersion As String
    Public BMLCustomerRegistrationDate As String
    Public BMLCustomerTypeFlag As String
    Public BMLItemCategory As String
    Public BMLCustomerBirthDate As String
    ''' <summary>
    ''' Like every field here, this is a plain Public String, readable by any code that holds the
    ''' form reference for as long as the instance lives.
    ''' </summary>
    Public BMLCustomerSSN As String
    Public BMLCustomerAnnualIncome As String
    Public BMLCustomerResidenceStatus As String
    Public BMLCustomerCheckingAccount As String
    Public BMLCustomerSavingsAccount As String
    Public BMLProductDeliveryType As String
End Class
