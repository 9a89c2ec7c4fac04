Option Strict Off
Option Explicit On
Partial Friend Class Driver
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' cmdSettings and btnGo are declared WithEvents so that the Handles clauses on
    ''' cmdSettings_Click and btnGo_Click attach to their Click events. btnGo_Click turns both
    ''' buttons off while a request runs, then turns both back on, whether it ends normally or in
    ''' its Catch.
    ''' </summary>
    Public WithEvents cmdSettings As System.Windows.Forms.Button
    Public WithEvents btnGo As System.Windows.Forms.Button
    ''' <summary>
    ''' The Text of comboTest selects the request. btnGo_Click passes it to createRequest, then
    ''' compares it with "Profile CRUD" and the FlexCache names to decide which extra response
    ''' fields to show. The combo items added at load, the Case labels and those comparisons must
    ''' therefore stay spelled identically.
    ''' </summary>
    Public WithEvents comboTest As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each text box from here down to txtTxRefNum shows one response value. btnGo_Click blanks
    ''' every one of them before a request and fills them from the Response afterwards, so a new
    ''' result box needs a line in both the clearing block and the filling code.
    ''' </summary>
    Public WithEvents txtMessageType As System.Windows.Forms.TextBox
    Public WithEvents txtApproved As System.Windows.Forms.TextBox
    Public WithEvents txtAVSCode As System.Windows.Forms.TextBox
    Public WithEvents txtCAVVRespCode As System.Windows.Forms.TextBox
    Public WithEvents txtResponseCode As System.Windows.Forms.TextBox
    Public WithEvents txtAuthCode As System.Windows.Forms.TextBox
    Public WithEvents txtMCRecurringAdviceCode As System.Windows.Forms.TextBox
    Public WithEvents txtCardType As System.Windows.Forms.TextBox
    Public WithEvents txtCVV2Code As System.Windows.Forms.TextBox
    Public WithEvents txtGood As System.Windows.Forms.TextBox
    Public WithEvents txtAuthTxRef As System.Windows.Forms.TextBox
    Public WithEvents txtAutoAuthFlexRequestedAmt As System.Windows.Forms.TextBox
    Public WithEvents txtAuthApproved As System.Windows.Forms.TextBox
    Public WithEvents txtAuthStatus As System.Windows.Forms.TextBox
    Public WithEvents txtFailedAccountNumber As System.Windows.Forms.TextBox
    Public WithEvents txtRedeemedAmount As System.Windows.Forms.TextBox
    Public WithEvents txtAccountBalance As System.Windows.Forms.TextBox
    Public WithEvents txtCustomerRefNum As System.Windows.Forms.TextBox
    Public WithEvents txtProfileAction As System.Windows.Forms.TextBox
    Public WithEvents txtProfileProcStatus As System.Windows.Forms.TextBox
    Public WithEvents txtTxRefNum As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Unlike the other result boxes, txtMessage is a RichTextBox. For Profile CRUD it receives the
    ''' profile message; for every other type it receives the response Message.
    ''' </summary>
    Friend WithEvents txtMessage As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' This box shows the response Status through ToString, so it holds the text form of whatever
    ''' value Status returns.
    ''' </summary>
    Friend WithEvents txtTransStatus As System.Windows.Forms.TextBox
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These group boxes frame the general, FlexCache and profile result boxes. btnGo_Click writes
    ''' to the text boxes inside them directly and never changes the frames.
    ''' </summary>
    Public WithEvents frameTransactionResult As System.Windows.Forms.GroupBox
    Public WithEvents frameFlexCacheResults As System.Windows.Forms.GroupBox
    Public WithEvents frameProfileResults As System.Windows.Forms.GroupBox
    Public WithEvents frameLine As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The labels only caption the result boxes. None of the handlers in this class read or change
    ''' them.
    ''' </summary>
    Public WithEvents lblAutoAuthStatus As System.Windows.Forms.Label
    Public WithEvents lblAutoAuth As System.Windows.Forms.Label
    Public WithEvents lblRedeemedAmount As System.Windows.Forms.Label
    Public WithEvents lblBatchFailedAccountNumber As System.Windows.Forms.Label
    Public WithEvents lblAccountBalance As System.Windows.Forms.Label
    Public WithEvents lblStatusMessage As System.Windows.Forms.Label
    Public WithEvents labelTxRefNum As System.Windows.Forms.Label
    Public WithEvents lblRequestedAmount As System.Windows.Forms.Label
    Public WithEvents lblProfileAction As System.Windows.Forms.Label
    Public WithEvents lblProfileProcStatus As System.Windows.Forms.Label
    Public WithEvents lblCustomerRefNum As System.Windows.Forms.Label
    Public WithEvents lblMessageType As System.Windows.Forms.Label
    Public WithEvents lblAVSCode As System.Windows.Forms.Label
    Public WithEvents lblMCRecurring As System.Windows.Forms.Label
    Public WithEvents lblCAVVCode As System.Windows.Forms.Label
    Public WithEvents lblStatus As System.Windows.Forms.Label
    Public WithEvents lblRespCode As System.Windows.Forms.Label
    Public WithEvents lblCardType As System.Windows.Forms.Label
    Public WithEvents lblCVV2Code As System.Windows.Forms.Label
    Public WithEvents lblApproved As System.Windows.Forms.Label
    Public WithEvents lblGood As System.Windows.Forms.Label
    Public WithEvents lblAuthCode As System.Windows.Forms.Label
    Public WithEvents lblTxRefNum As System.Windows.Forms.Label
    Public WithEvents lblMessage As System.Windows.Forms.Label
    Public WithEvents lblTest As System.Windows.Forms.Label
    ''' <summary>
    ''' btnLoadTest is WithEvents so that the Handles clause of btnLoadTest_Click attaches to its
    ''' Click event.
    ''' </summary>
    Public WithEvents btnLoadTest As System.Windows.Forms.Button

    ''' <summary>
    ''' A ReqType that matches no Case returns Nothing. The Process call in btnGo_Click then fails
    ''' and the Catch handles it. Case strings must match the combo item text exactly.
    ''' </summary>
    Function createRequest(ByRef ReqType As String) As Dorvelio.Transaction
        ' Each Case calls one builder and assigns its result to the function name, which VB
        ' returns when the function ends. For example, choosing "ECP Refund" reaches
        ' createECPRefund, which builds a "Refund" request carrying the bank-account fields.
        Select Case ReqType
            Case "Credit Card Authorization"
                createRequest = createAuth()
            Case "Credit Card Capture"
                createRequest = createCapture()
            Case "Void"
                createRequest = createVoid()
            Case "PartialVoid"
                createRequest = createPartialVoid()
            Case "Credit Card Recurring Auth-Capture"
                createRequest = createRecurringAuthCap()
            Case "eCommerce Refund"
                createRequest = createeCommerceRefund()
            Case "Credit Card Recurring Refund"
                createRequest = createRecurringRefund()
            Case "Credit Card Forced Authorization"
                createRequest = createForcedAuth()
            Case "ECP Authorization"
                createRequest = createECPAuth()
            Case "ECP Capture"
                createRequest = createECPCapture()
            Case "ECP Forced Authorization"
                createRequest = createECPForcedAuth()
            Case "ECP Refund"
                createRequest = createECPRefund()
            Case "SwitchSolo Authorization"
                createRequest = createSwitchSoloAuth()
            Case "SwitchSolo Capture"
                createRequest = createSwitchSoloCapture()
            Case "SwitchSolo Refund"
                createRequest = createSwitchSoloRefund()
            Case "Purchase Card 2 Auth"
                createRequest = createPC2Auth()
            Case "Purchase Card 2 Recurring Auth-Capture"
                createRequest = createPC2RecurringAuthCapture()
            Case "eFalcon Auth-Capture"
                createRequest = createEFalconAuthCapture()
            Case "Batch Settlement"
                createRequest = createBatchSettlement()
            Case "Profile CRUD"
                createRequest = createProfileInformation()
            Case "FlexCache StandAlone Request"
                createRequest = createFlexCacheStandAlone()
            Case "FlexCache Batch Request"
                createRequest = createFlexCacheBatch()
            Case "FlexCache Void"
                createRequest = createFlexCacheVoid()
            Case "FlexCache Mark For Capture"
                createRequest = createFlexCacheMFC()
            Case "Moto"
                createRequest = createMoto()
            Case "Moto Refund"
                createRequest = createMotoRefund()
            Case "MC Secure Code"
                createRequest = createMCSecureCode()
            Case "Purchase Card 3 Auth"
                createRequest = createPC3Auth()
            Case "Prior Authorization"
                createRequest = createPriorAuthorization()
            Case "Verified By Visa"
                createRequest = createVerifiedByVisa()
            Case "BML Authorization"
                createRequest = createBMLAuthorization()
            Case "PINless Debit Authorization"
                createRequest = createPINlessAuthorization()
            Case "EUDD"
                createRequest = createEUDD()
        End Select
	End Function

    ''' <summary>
    ''' A new request of the given type with the order fields that each sale sends: merchant, BIN,
    ''' terminal, order ID, amount, industry and message type; also the currency code and exponent,
    ''' the transaction type, the trace number and the profile fields when their boxes are ticked.
    ''' </summary>
    Private Function newOrder(ByVal requestType As String) As Dorvelio.Transaction
        ' Only the string passed to the Transaction constructor separates, for example, "Auth"
        ' from "AuthCapture". Every field set afterwards goes in through the transaction's string
        ' indexer, by field name.
        Dim trans As New Dorvelio.Transaction(requestType)
        ' Every value is read from the single settings form instance at the moment the request is
        ' built. Edits made in the Settings dialog therefore apply to the next click of btnGo,
        ' with no restart.
        With frmSettings.DefInstance
            trans("MerchantID") = .MerchantID
            trans("BIN") = .BIN
            trans("TerminalID") = .TerminalID
            ' OrderID is read fresh each time. Once incrementOrderID has advanced it, the next
            ' request carries the new number: with AutoIncrementOrderID on, "10000" is sent first
            ' and "10001" next.
            trans("OrderID") = .OrderID
            trans("Amount") = .Amount
            trans("IndustryType") = .IndustryType
            trans("MessageType") = .MessageType
            ' Because Option Strict is Off, these flag properties are converted to Boolean at run
            ' time. If a property holds text, "False" (the default read at load) tests as False,
            ' and text that is not a Boolean form raises an error that lands in the Catch of
            ' btnGo_Click.
            If .useCurrencyCode Then
                ' Currency code and exponent are sent together or not at all. With the defaults,
                ' both "840" and "2" go out, and only while useCurrencyCode is on.
                trans("CurrencyCode") = .currencyCode
                trans("CurrencyExp") = .currencyExp
            End If
            If .useTransactionType Then trans("TransactionType") = .TransactionType
            ' TraceNumber is added only when useRetry is set. With useRetry off, the request has
            ' no trace number even if one is saved.
            If .useRetry Then trans("TraceNumber") = .TraceNumber
            ' This checks the live checkbox on the settings form, not a saved flag, so the profile
            ' fields follow the box's state when the request is built. btnGo_Click checks the same
            ' box again to decide whether to show the profile results.
            If .cbUseProfile.CheckState = System.Windows.Forms.CheckState.Checked Then
                trans("customerRefNum") = .customerRefNum
                trans("customerProfileOrderInd") = .customerProfileOrderInd
                trans("customerProfileOverrideInd") = .customerProfileOverrideInd
            End If
        End With
        ' Assigning trans to the function name returns it. Each caller then adds its own fields to
        ' this same object.
        newOrder = trans
    End Function

    ''' <summary>
    ''' A new request of the given type with the merchant ID, BIN, terminal ID, order ID and TxRefNum set.
    ''' </summary>
    Private Function newRef(ByVal requestType As String) As Dorvelio.Transaction
        ' Unlike newOrder, this sets no amount, industry type, message type or optional fields. It
        ' names an earlier transaction by TxRefNum together with the merchant and order identity.
        ' The Capture, PartialVoid and FlexCache Mark For Capture builders add Amount themselves,
        ' while Void and FlexCache Void send none.
        Dim trans As New Dorvelio.Transaction(requestType)
        With frmSettings.DefInstance
            trans("MerchantID") = .MerchantID
            trans("BIN") = .BIN
            trans("TerminalID") = .TerminalID
            trans("OrderID") = .OrderID
            ' This reads the settings form's TxRefNum property. btnGo_Click stores each response's
            ' number in TxRefNumHold, a separate property, so what is sent here is whatever
            ' TxRefNum holds when the request is built.
            trans("TxRefNum") = .TxRefNum
        End With
        newRef = trans
    End Function

    ''' <summary>
    ''' Copies the four card fields. CreditCardNumber and cardSecVal hold the values that passed
    ''' through frmSettings.Unprotect at start-up, or whatever has since been typed on the settings
    ''' form.
    ''' </summary>
    Private Sub setCard(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("CreditCardNumber") = .CreditCardNumber
            trans("ExpDate") = .ExpDate
            trans("cardSecVal") = .cardSecVal
            trans("cardSecValInd") = .cardSecValInd
        End With
    End Sub

    ''' <summary>
    ''' All eight billing-address fields are assigned on every call. Blank ones, such as AVSAddress2
    ''' whose saved default is empty, are assigned too.
    ''' </summary>
    Private Sub setAVS(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("AVSName") = .AVSName
            trans("AVSAddress1") = .AVSAddress1
            trans("AVSAddress2") = .AVSAddress2
            trans("AVSCity") = .AVSCity
            trans("AVSState") = .AVSState
            trans("AVSZip") = .AVSZip
            trans("AVSPhoneNum") = .AVSPhoneNum
            trans("AVSCountryCode") = .AVSCountryCode
        End With
    End Sub

    ''' <summary>
    ''' Only createAuth and createRecurringAuthCap call this, so no other request type carries the
    ''' four AMEX addendum fields.
    ''' </summary>
    Private Sub setAMEX(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("AMEXTranAdvAddn1") = .AMEXTranAdvAddn1
            trans("AMEXTranAdvAddn2") = .AMEXTranAdvAddn2
            trans("AMEXTranAdvAddn3") = .AMEXTranAdvAddn3
            trans("AMEXTranAdvAddn4") = .AMEXTranAdvAddn4
        End With
    End Sub

    ''' <summary>
    ''' Bank-account fields used by the ECP Auth, Forced Auth and Refund builders. CardBrand comes
    ''' from settings here (default "EC"), whereas the SwitchSolo, BML, PINless and EUDD builders
    ''' write a fixed brand themselves.
    ''' </summary>
    Private Sub setECP(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("CardBrand") = .CardBrand
            trans("CheckDDA") = .CheckDDA
            trans("BCRtNum") = .BCRtNum
            trans("AccountType") = .AccountType
            trans("BankPmtDelv") = .BankPmtDelv
        End With
    End Sub

    ''' <summary>
    ''' Purchase Card 2 fields, used by the PC2 builders, by createPC3Auth and, when
    ''' SendPC2ForCapture is on, by createCapture. TaxInd and Tax reach the request as the text
    ''' loaded at start-up; by default that is "1" and "2030".
    ''' </summary>
    Private Sub setPC2(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("PCOrderNum") = .PCOrderNum
            trans("PCDestName") = .PCDestName
            trans("PCDestAddress1") = .PCDestAddress1
            trans("PCDestAddress2") = .PCDestAddress2
            trans("PCDestCity") = .PCDestCity
            trans("PCDestState") = .PCDestState
            trans("PCDestZip") = .PCDestZip
            trans("TaxInd") = .TaxInd
            trans("Tax") = .Tax
        End With
    End Sub

    ''' <summary>
    ''' Purchase Card 3 summary fields, followed by two line items whose names end in 1 and 2.
    ''' createPC3Auth is the only caller. A third line item would need new settings properties as
    ''' well as a new block of assignments here.
    ''' </summary>
    Private Sub setPC3(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("FreightAmount") = .FreightAmount
            trans("DutyAmount") = .DutyAmount
            trans("DestCountryCd") = .DestCountryCd
            trans("ShipFromZip") = .ShipFromZip
            trans("DiscAmount") = .DiscAmount
            trans("VATTaxAmount") = .VATTaxAmount
            trans("VATTaxRate") = .VATTaxRate
            trans("AltTaxInd") = .AltTaxInd
            trans("AltTaxAmount") = .AltTaxAmount
            trans("ProductCode1") = .ProductCode1
            trans("Quantity1") = .Quantity1
            trans("UOM1") = .UOM1
            trans("TaxAmount1") = .TaxAmount1
            trans("TaxRate1") = .TaxRate1
            trans("LineItemTot1") = .LineItemTot1
            trans("DiscAmount1") = .DiscAmount1
            trans("CommCode1") = .CommCode1
            trans("GrossNet1") = .GrossNet1
            trans("UnitCost1") = .UnitCost1
            trans("TaxType1") = .TaxType1
            trans("DiscInd1") = .DiscInd1
            trans("DebitCreditInd1") = .DebitCreditInd1
            trans("PC3Desc1") = .PC3Desc1
            trans("ProductCode2") = .ProductCode2
            trans("Quantity2") = .Quantity2
            trans("UOM2") = .UOM2
            trans("TaxAmount2") = .TaxAmount2
            trans("TaxRate2") = .TaxRate2
            trans("LineItemTot2") = .LineItemTot2
            trans("DiscAmount2") = .DiscAmount2
            trans("CommCode2") = .CommCode2
            trans("GrossNet2") = .GrossNet2
            trans("UnitCost2") = .UnitCost2
            trans("TaxType2") = .TaxType2
            trans("DiscInd2") = .DiscInd2
            trans("DebitCreditInd2") = .DebitCreditInd2
            trans("PC3Desc2") = .PC3Desc2
        End With
    End Sub

    ''' <summary>
    ''' Destination address fields, called only from createBMLAuthorization. It is added alongside
    ''' setAVS there, so a BML request carries both the billing and the destination address.
    ''' </summary>
    Private Sub setAVSDest(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("AVSDestname") = .AVSDestname
            trans("AVSDestaddress1") = .AVSDestaddress1
            trans("AVSDestcity") = .AVSDestcity
            trans("AVSDeststate") = .AVSDeststate
            trans("AVSDestzip") = .AVSDestzip
            trans("AVSDestphoneNum") = .AVSDestphoneNum
            trans("AVSDestcountryCode") = .AVSDestcountryCode
        End With
    End Sub

    ''' <summary>
    ''' Bill Me Later fields, called only from createBMLAuthorization. BMLCustomerSSN holds the
    ''' value that went through frmSettings.Unprotect at load, or whatever has been edited since.
    ''' </summary>
    Private Sub setBML(ByVal trans As Dorvelio.Transaction)
        With frmSettings.DefInstance
            trans("BMLShippingCost") = .BMLShippingCost
            trans("BMLTNCVersion") = .BMLTNCVersion
            trans("BMLCustomerRegistrationDate") = .BMLCustomerRegistrationDate
            trans("BMLCustomerTypeFlag") = .BMLCustomerTypeFlag
            trans("BMLItemCategory") = .BMLItemCategory
            trans("BMLCustomerBirthDate") = .BMLCustomerBirthDate
            trans("BMLCustomerSSN") = .BMLCustomerSSN
            trans("BMLCustomerAnnualIncome") = .BMLCustomerAnnualIncome
            trans("BMLCustomerResidenceStatus") = .BMLCustomerResidenceStatus
            trans("BMLCustomerCheckingAccount") = .BMLCustomerCheckingAccount
            trans("BMLCustomerSavingsAccount") = .BMLCustomerSavingsAccount
            trans("BMLProductDeliveryType") = .BMLProductDeliveryType
        End With
    End Sub

    ''' <summary>
    ''' A plain card authorization: newOrder supplies the order fields, then card, billing address
    ''' and AMEX addenda are added. createRecurringAuthCap builds the same fields but uses request
    ''' type "AuthCapture" and forces the industry type.
    ''' </summary>
    Private Function createAuth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        setAMEX(trans)
        createAuth = trans
    End Function

    ''' <summary>
    ''' The capture names the earlier authorization by TxRefNum and sends the current Amount
    ''' setting.
    ''' </summary>
    Private Function createCapture() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newRef("Capture")
        trans("Amount") = frmSettings.DefInstance.Amount
        ' SendPC2ForCapture is converted to Boolean at run time because Option Strict is Off. A
        ' loaded text "False" leaves the Purchase Card 2 fields off the capture.
        If frmSettings.DefInstance.SendPC2ForCapture Then setPC2(trans)
        createCapture = trans
    End Function

    ''' <summary>
    ''' A void built by newRef alone, so it sends no amount: only identity fields and TxRefNum.
    ''' </summary>
    Private Function createVoid() As Dorvelio.Transaction
        createVoid = newRef("Void")
    End Function

    ''' <summary>
    ''' Matches createVoid except that the current Amount is sent as well.
    ''' </summary>
    Private Function createPartialVoid() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newRef("PartialVoid")
        trans("Amount") = frmSettings.DefInstance.Amount
        createPartialVoid = trans
    End Function

    Private Function createRecurringAuthCap() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("AuthCapture")
        setCard(trans)
        setAVS(trans)
        setAMEX(trans)
        ' This overwrites the IndustryType that newOrder wrote, so this request goes out as "RC"
        ' whatever industry type is saved.
        trans("IndustryType") = "RC"
        createRecurringAuthCap = trans
    End Function

    ''' <summary>
    ''' A refund built through newOrder, so it carries OrderID and Amount plus the card and the
    ''' TxRefNum of the original transaction. It differs from createRecurringRefund only in forcing
    ''' IndustryType to "EC" instead of "RC".
    ''' </summary>
    Private Function createeCommerceRefund() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Refund")
        setCard(trans)
        trans("TxRefNum") = frmSettings.DefInstance.TxRefNum
        trans("IndustryType") = "EC"
        createeCommerceRefund = trans
    End Function

    Private Function createRecurringRefund() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Refund")
        setCard(trans)
        trans("TxRefNum") = frmSettings.DefInstance.TxRefNum
        trans("IndustryType") = "RC"
        createRecurringRefund = trans
    End Function

    ''' <summary>
    ''' Besides the card, a forced authorization sends the settings form's AuthCode. Driver_Load
    ''' restores no AuthCode from saved settings, so the value is whatever that form holds at the
    ''' time.
    ''' </summary>
    Private Function createForcedAuth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("ForcedAuth")
        setCard(trans)
        trans("AuthCode") = frmSettings.DefInstance.AuthCode
        createForcedAuth = trans
    End Function

    ''' <summary>
    ''' The bank-account fields from setECP stand in for the card fields, alongside the billing
    ''' address.
    ''' </summary>
    Private Function createECPAuth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setECP(trans)
        setAVS(trans)
        createECPAuth = trans
    End Function

    ''' <summary>
    ''' Built the same way as the card capture, minus the optional Purchase Card 2 fields.
    ''' </summary>
    Private Function createECPCapture() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newRef("Capture")
        trans("Amount") = frmSettings.DefInstance.Amount
        createECPCapture = trans
    End Function

    ''' <summary>
    ''' Like createForcedAuth, with the bank-account fields in place of the card fields.
    ''' </summary>
    Private Function createECPForcedAuth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("ForcedAuth")
        setECP(trans)
        trans("AuthCode") = frmSettings.DefInstance.AuthCode
        createECPForcedAuth = trans
    End Function

    ''' <summary>
    ''' No IndustryType override here, so the refund keeps the saved industry type that newOrder
    ''' wrote.
    ''' </summary>
    Private Function createECPRefund() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Refund")
        setECP(trans)
        trans("TxRefNum") = frmSettings.DefInstance.TxRefNum
        createECPRefund = trans
    End Function

    ''' <summary>
    ''' Adds StartDate and IssueNum (IssueNum defaults to the text "1") and fixes CardBrand at "SW".
    ''' newOrder sets no CardBrand, so nothing is overwritten.
    ''' </summary>
    Private Function createSwitchSoloAuth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        trans("StartDate") = frmSettings.DefInstance.StartDate
        trans("IssueNum") = frmSettings.DefInstance.IssueNum
        trans("CardBrand") = "SW"
        createSwitchSoloAuth = trans
    End Function

    ''' <summary>
    ''' Built exactly like createECPCapture: newRef plus the current Amount.
    ''' </summary>
    Private Function createSwitchSoloCapture() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newRef("Capture")
        trans("Amount") = frmSettings.DefInstance.Amount
        createSwitchSoloCapture = trans
    End Function

    ''' <summary>
    ''' Refund with the card, the Switch/Solo start date and issue number, and the original
    ''' TxRefNum. CardBrand is fixed at "SW" as in the authorization.
    ''' </summary>
    Private Function createSwitchSoloRefund() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Refund")
        setCard(trans)
        trans("StartDate") = frmSettings.DefInstance.StartDate
        trans("IssueNum") = frmSettings.DefInstance.IssueNum
        trans("TxRefNum") = frmSettings.DefInstance.TxRefNum
        trans("CardBrand") = "SW"
        createSwitchSoloRefund = trans
    End Function

    ''' <summary>
    ''' Card authorization that adds the Purchase Card 2 fields after the billing address.
    ''' </summary>
    Private Function createPC2Auth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        setPC2(trans)
        createPC2Auth = trans
    End Function

    ''' <summary>
    ''' Like createPC2Auth but sent as "AuthCapture", with IndustryType forced to "RC" over the
    ''' saved value.
    ''' </summary>
    Private Function createPC2RecurringAuthCapture() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("AuthCapture")
        setCard(trans)
        setAVS(trans)
        setPC2(trans)
        trans("IndustryType") = "RC"
        createPC2RecurringAuthCapture = trans
    End Function

    ''' <summary>
    ''' An auth-capture that adds Email, Phone and ShippingRef to the card and address. On first
    ''' run, ShippingRef starts as the default text loaded at start-up.
    ''' </summary>
    Private Function createEFalconAuthCapture() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("AuthCapture")
        setCard(trans)
        setAVS(trans)
        trans("Email") = frmSettings.DefInstance.Email
        trans("Phone") = frmSettings.DefInstance.Phone
        trans("ShippingRef") = frmSettings.DefInstance.ShippingRef
        createEFalconAuthCapture = trans
    End Function

    ''' <summary>
    ''' Built directly rather than through newOrder, so only the three identity fields are sent. It
    ''' carries no OrderID or Amount, and none of the optional currency, trace or profile fields,
    ''' even when they are ticked.
    ''' </summary>
    Private Function createBatchSettlement() As Dorvelio.Transaction
        Dim trans As New Dorvelio.Transaction("BatchSettlement")
        trans("MerchantID") = frmSettings.DefInstance.MerchantID
        trans("BIN") = frmSettings.DefInstance.BIN
        trans("TerminalID") = frmSettings.DefInstance.TerminalID
        createBatchSettlement = trans
    End Function

    ''' <summary>
    ''' Built directly, with no OrderID, Amount or TerminalID. Unlike newOrder, it always sends the
    ''' customer profile fields, whatever the state of the cbUseProfile checkbox, and adds the
    ''' account type, card, address and contact fields.
    ''' </summary>
    Private Function createProfileInformation() As Dorvelio.Transaction
        Dim trans As New Dorvelio.Transaction("Profile")
        With frmSettings.DefInstance
            trans("MerchantID") = .MerchantID
            trans("BIN") = .BIN
            trans("customerRefNum") = .customerRefNum
            trans("profileCRUDAction") = .profileCRUDAction
            trans("customerProfileOrderInd") = .customerProfileOrderInd
            trans("customerProfileOverrideInd") = .customerProfileOverrideInd
            trans("customerAccountType") = .customerAccountType
            setCard(trans)
            setAVS(trans)
            trans("Email") = .Email
            trans("Phone") = .Phone
        End With
        createProfileInformation = trans
    End Function

    ''' <summary>
    ''' Mail/telephone-order auth-capture. It sends MailOrderNum (default text "2") and forces
    ''' IndustryType to "MO" over the saved value.
    ''' </summary>
    Private Function createMoto() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("AuthCapture")
        setCard(trans)
        setAVS(trans)
        trans("MailOrderNum") = frmSettings.DefInstance.MailOrderNum
        trans("IndustryType") = "MO"
        createMoto = trans
    End Function

    ''' <summary>
    ''' Refund counterpart of createMoto. It sends the card, MailOrderNum and the original TxRefNum,
    ''' with IndustryType forced to "MO".
    ''' </summary>
    Private Function createMotoRefund() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Refund")
        setCard(trans)
        trans("MailOrderNum") = frmSettings.DefInstance.MailOrderNum
        trans("TxRefNum") = frmSettings.DefInstance.TxRefNum
        trans("IndustryType") = "MO"
        createMotoRefund = trans
    End Function

    ''' <summary>
    ''' Card authorization plus the MCAAV value from settings, which starts empty on first run.
    ''' </summary>
    Private Function createMCSecureCode() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        trans("MCAAV") = frmSettings.DefInstance.MCAAV
        createMCSecureCode = trans
    End Function

    ''' <summary>
    ''' setPC2 runs before setPC3, so a Purchase Card 3 request carries every Purchase Card 2 field
    ''' as well as the Purchase Card 3 summary and line items.
    ''' </summary>
    Private Function createPC3Auth() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        setPC2(trans)
        setPC3(trans)
        createPC3Auth = trans
    End Function

    ''' <summary>
    ''' Card authorization plus the PriorAuthID from settings.
    ''' </summary>
    Private Function createPriorAuthorization() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        trans("PriorAuthID") = frmSettings.DefInstance.PriorAuthID
        createPriorAuthorization = trans
    End Function

    ''' <summary>
    ''' Card authorization plus the XID and CAVV values. The response's CAVVRespCode is shown for
    ''' every request type in btnGo_Click, not only this one.
    ''' </summary>
    Private Function createVerifiedByVisa() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        trans("XID") = frmSettings.DefInstance.XID
        trans("CAVV") = frmSettings.DefInstance.CAVV
        createVerifiedByVisa = trans
    End Function

    ''' <summary>
    ''' The request carries card, billing address, destination address and Bill Me Later fields,
    ''' with CardBrand fixed at "BL".
    ''' </summary>
    Private Function createBMLAuthorization() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        setAVSDest(trans)
        setBML(trans)
        trans("CardBrand") = "BL"
        createBMLAuthorization = trans
    End Function

    ''' <summary>
    ''' Card authorization plus BillerReferenceNumber, with CardBrand fixed at "DP".
    ''' </summary>
    Private Function createPINlessAuthorization() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setCard(trans)
        setAVS(trans)
        trans("BillerReferenceNumber") = frmSettings.DefInstance.BillerReferenceNumber
        trans("CardBrand") = "DP"
        createPINlessAuthorization = trans
    End Function

    ''' <summary>
    ''' No setCard here, so the request has no card number, expiry or security code. It reuses the
    ''' CheckDDA setting that the ECP builders also send, adds the bank sort code and fixes
    ''' CardBrand at "ED".
    ''' </summary>
    Private Function createEUDD() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("Auth")
        setAVS(trans)
        trans("CheckDDA") = frmSettings.DefInstance.CheckDDA
        trans("EUDDBankSortCode") = frmSettings.DefInstance.EUDDBankSortCode
        trans("CardBrand") = "ED"
        createEUDD = trans
    End Function

    ''' <summary>
    ''' Of the card fields, only the card number is sent: not ExpDate or the security-code fields,
    ''' because setCard is not called.
    ''' </summary>
    Private Function createFlexCacheStandAlone() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newOrder("FlexCache")
        trans("CreditCardNumber") = frmSettings.DefInstance.CreditCardNumber
        trans("flexAction") = frmSettings.DefInstance.flexAction
        trans("partialRelationInd") = frmSettings.DefInstance.partialRelationInd
        createFlexCacheStandAlone = trans
    End Function

    ''' <summary>
    ''' Built directly, so unlike newOrder it sends no industry type, message type or optional
    ''' fields. It adds the batch action, starting account number, activation count and sequence
    ''' number.
    ''' </summary>
    Private Function createFlexCacheBatch() As Dorvelio.Transaction
        Dim trans As New Dorvelio.Transaction("FlexCacheBatch")
        With frmSettings.DefInstance
            trans("MerchantID") = .MerchantID
            trans("BIN") = .BIN
            trans("TerminalID") = .TerminalID
            trans("OrderID") = .OrderID
            trans("Amount") = .Amount
            trans("batchFlexAction") = .batchFlexAction
            trans("startAccountNumber") = .startAccountNumber
            trans("activationCount") = .activationCount
            trans("sequenceNumber") = .sequenceNumber
        End With
        createFlexCacheBatch = trans
    End Function

    ''' <summary>
    ''' A capture by TxRefNum that adds the Amount and the autoAuthInd setting. The response's
    ''' auto-auth fields are shown only when the returned card type is "FC".
    ''' </summary>
    Private Function createFlexCacheMFC() As Dorvelio.Transaction
        Dim trans As Dorvelio.Transaction = newRef("FlexCacheCapture")
        trans("Amount") = frmSettings.DefInstance.Amount
        trans("autoAuthInd") = frmSettings.DefInstance.autoAuthInd
        createFlexCacheMFC = trans
    End Function

    ''' <summary>
    ''' Like createVoid, it sends only the identity fields and TxRefNum, under the request type
    ''' "FlexCacheVoid".
    ''' </summary>
    Private Function createFlexCacheVoid() As Dorvelio.Transaction
        createFlexCacheVoid = newRef("FlexCacheVoid")
    End Function
	
	''' <summary>
	''' Builds the selected request from the current settings, processes it, and copies the response
	''' into the result boxes. Whether the request succeeds or fails, it then restores the cursor
	''' and buttons and calls incrementOrderID once.
	''' </summary>
	Private Sub btnGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnGo.Click
		
		Dim myResponse As Dorvelio.Response
		Dim myTransaction As Dorvelio.Transaction
		
		' Building the request sits inside the Try as well as processing it, so an error from a
		' builder or from a settings conversion is reported by the same MsgBox.
		Try
			
			' Every field is cleared first so values from the last request don't stay next to a
			' response that lacks them.
			txtApproved.Text = ""
			txtAuthCode.Text = ""
			txtMessage.Text = ""
			txtGood.Text = ""
			txtTxRefNum.Text = ""
			txtCVV2Code.Text = ""
			txtAVSCode.Text = ""
			txtCardType.Text = ""
			txtResponseCode.Text = ""
			txtTransStatus.Text = ""
			txtCAVVRespCode.Text = ""
			txtMCRecurringAdviceCode.Text = ""
			txtRedeemedAmount.Text = ""
			txtFailedAccountNumber.Text = ""
			txtAccountBalance.Text = ""
			txtAuthApproved.Text = ""
			txtAuthTxRef.Text = ""
			txtAutoAuthFlexRequestedAmt.Text = ""
			txtAuthStatus.Text = ""
			txtMessageType.Text = ""
			txtProfileAction.Text = ""
			txtProfileProcStatus.Text = ""
			txtCustomerRefNum.Text = ""
            

			' Setting Cursor.Current shows the wait cursor while this handler keeps the UI thread
			' busy. Both the success path and the Catch set it back to Default.
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            ' Both buttons are re-enabled on both the success and exception paths.
            btnGo.Enabled = False
            cmdSettings.Enabled = False
			
            ' The same Text is compared again further down, so the request built and the extra
            ' fields displayed always follow one selection.
            myTransaction = createRequest(comboTest.Text)
            ' Process is called directly on the UI thread, so the form cannot react to input until
            ' it returns.
            myResponse = myTransaction.Process
			
			' Because Option Strict is Off, each value assigned to a Text property is converted to
			' String at run time, so Good and Approved show their text forms.
			txtGood.Text = myResponse.Good
			txtApproved.Text = myResponse.Approved
			txtAuthCode.Text = myResponse.AuthCode
			txtMessage.Text = myResponse.Message
			txtTxRefNum.Text = myResponse.TxRefNum
			' Stored on the settings form after every response, whether approved or declined,
			' replacing the previous value.
			frmSettings.DefInstance.TxRefNumHold = myResponse.TxRefNum
			txtCVV2Code.Text = myResponse.CVV2ResponseCode
			txtAVSCode.Text = myResponse.AVSResponseCode
			' Values with no named property are read through the response's indexer by field name.
			' A misspelled name here would not be caught when the code compiles.
			txtCardType.Text = myResponse("CardType")
			txtResponseCode.Text = myResponse.ResponseCode
			txtTransStatus.Text = myResponse.Status.ToString
			txtCAVVRespCode.Text = myResponse("CAVVRespCode")
			txtMCRecurringAdviceCode.Text = myResponse("RecurringAdviceCd")
			txtMessageType.Text = myResponse("MessageType")
			
			' For Profile CRUD, txtMessage is overwritten with the profile message in place of the
			' response Message.
			If comboTest.Text = "Profile CRUD" Then
				' These boxes are filled only for Profile CRUD, or below when the profile checkbox
				' is ticked. For other types they stay blank from the clearing step.
				txtProfileAction.Text = myResponse("CustomerProfileAction")
				txtProfileProcStatus.Text = myResponse("ProfileProcStatus")
				txtCustomerRefNum.Text = myResponse("CustomerRefNum")
				txtMessage.Text = myResponse("CustomerProfileMessage")
			End If
			
			' This runs for every transaction type when profiles are enabled. For Profile CRUD it
			' rereads the same three fields.
			If frmSettings.DefInstance.cbUseProfile.CheckState = System.Windows.Forms.CheckState.Checked Then
				txtProfileAction.Text = myResponse("CustomerProfileAction")
				txtProfileProcStatus.Text = myResponse("ProfileProcStatus")
				txtCustomerRefNum.Text = myResponse("CustomerRefNum")
			End If
			
            ' Void also shows the FlexCache redeemed-amount and balance fields.
            If comboTest.Text = "FlexCache StandAlone Request" Or comboTest.Text = "Void" Or comboTest.Text = "FlexCache Batch Request" Or comboTest.Text = "FlexCache Mark For Capture" Then
                ' The three boxes are filled only for the four types listed in the condition. For
                ' every other type they keep the blank set at the start.
                txtRedeemedAmount.Text = myResponse("FlexRedeemedAmt")
                txtFailedAccountNumber.Text = myResponse("BatchFailedAcctNum")
                txtAccountBalance.Text = myResponse("FlexAcctBalance")
            End If

            ' Relies on txtCardType having been filled from this response above. Auto-auth fields
            ' appear only for the "FC" card type.
            If comboTest.Text = "FlexCache Mark For Capture" And txtCardType.Text = "FC" Then
                ' These four auto-auth result boxes stay blank unless both conditions hold.
                txtAuthApproved.Text = myResponse("AutoAuthStatusMsg")
                txtAuthTxRef.Text = myResponse("AutoAuthTxRefNum")
                txtAutoAuthFlexRequestedAmt.Text = myResponse("AutoAuthFlexRequestedAmt")
                txtAuthStatus.Text = myResponse("AutoAuthProcStatus")
            End If

            ' The cursor and buttons are restored before incrementOrderID runs.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            ' Buttons come back before incrementOrderID runs. Its errors are swallowed by On Error
            ' Resume Next, so it cannot skip this step.
            btnGo.Enabled = True
            cmdSettings.Enabled = True

			' Incremented only after the response is read, so this request keeps the order ID it
			' was built with.
			incrementOrderID()
            myResponse = Nothing
            myTransaction = Nothing

		Catch myException As Exception
			' Exception.ToString includes the exception type, message and stack trace. MsgBox
			' blocks, so the order ID advances only after the user dismisses the box.
			MsgBox(myException.ToString)
			' The order ID also advances after a failure, so every attempt uses up a number.
			incrementOrderID()
			' Cursor and buttons come back here too, so a failed request does not leave the form
			' locked.
			System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
			cmdSettings.Enabled = True
			btnGo.Enabled = True
		End Try
		
	End Sub
	
	''' <summary>
	''' Advances the saved order ID by one when AutoIncrementOrderID is on, and shows the new value
	''' on the settings form. Both exits of btnGo_Click call it once per click.
	''' </summary>
	Private Sub incrementOrderID()
		' Any runtime error is skipped and the next statement runs. A non-numeric OrderID leaves
		' myOrderID at 0, so OrderID becomes "1". At Integer.MaxValue the +1 overflows, is
		' skipped, and OrderID stays the same.
		On Error Resume Next
		
		' AutoIncrementOrderID is converted to Boolean at run time because Option Strict is Off.
		' The loaded default "False" leaves OrderID untouched.
		If frmSettings.DefInstance.AutoIncrementOrderID Then
			' A fresh Integer starts at 0 on every call, which is why an OrderID that cannot be
			' converted produces 1.
			Dim myOrderID As Integer
			
			' CInt drops leading zeros, so "00123" is written back as "124".
			myOrderID = CInt(frmSettings.DefInstance.OrderID)
			
			' With the default OrderID "10000", the value becomes 10001 here.
			myOrderID = myOrderID + 1
			
			' The new number is stored back as text, so newOrder and newRef send "10001" on the
			' next request.
			frmSettings.DefInstance.OrderID = CStr(myOrderID)
			
			' The settings form's OrderID box is updated separately here, so it shows the advanced
			' number the next time that form opens.
			frmSettings.DefInstance.txtOrderID.Text = frmSettings.DefInstance.OrderID
		End If

	End Sub
	
	''' <summary>
	''' A form shown with ShowDialog is hidden, not disposed, when it closes. The same DefInstance
	''' can be reopened each time with the values it already holds.
	''' </summary>
	Private Sub cmdSettings_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSettings.Click
		' Opened modally with this form as owner, so Driver can't be used until Settings closes.
		frmSettings.DefInstance.ShowDialog(Me)
	End Sub
End Class
