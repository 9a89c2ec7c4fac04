Partial Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new control to one moves any
    ''' Handles-clause handlers from the old control to the new one. Replace a control by assigning
    ''' the field, not only by swapping it in a Controls collection, or its handlers stay on the old
    ''' instance.
    ''' </summary>
    Public WithEvents cmbCrudOperations As System.Windows.Forms.ComboBox
    Public WithEvents cmbCustomerAccountType As System.Windows.Forms.ComboBox
    Public WithEvents txtCustomerRefNum As System.Windows.Forms.TextBox
    Public WithEvents cmbCustomerProfileOrderIndicator As System.Windows.Forms.ComboBox
    Public WithEvents cmbCustomerProfileOrderOverrideIndicator As System.Windows.Forms.ComboBox
    Public WithEvents cbUseProfile As System.Windows.Forms.CheckBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents txtMessageType As System.Windows.Forms.TextBox
    Public WithEvents cmbIndustryType As System.Windows.Forms.ComboBox
    Public WithEvents txtPCDestName As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents txtPCDestAddress1 As System.Windows.Forms.TextBox
    Public WithEvents txtPCDestAddress2 As System.Windows.Forms.TextBox
    Public WithEvents txtPCDestCity As System.Windows.Forms.TextBox
    Public WithEvents txtPCDestState As System.Windows.Forms.TextBox
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents txtAMEXTranAdvAddn1 As System.Windows.Forms.TextBox
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents txtAMEXTranAdvAddn2 As System.Windows.Forms.TextBox
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents txtAMEXTranAdvAddn3 As System.Windows.Forms.TextBox
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents txtAMEXTranAdvAddn4 As System.Windows.Forms.TextBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents cmbCardBrand As System.Windows.Forms.ComboBox
    Public WithEvents txtFreightAmount As System.Windows.Forms.TextBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents txtDutyAmount As System.Windows.Forms.TextBox
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents txtDestCountryCd As System.Windows.Forms.TextBox
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents txtShipFromZip As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents txtDiscAmount As System.Windows.Forms.TextBox
    Public WithEvents Label60 As System.Windows.Forms.Label
    Public WithEvents txtVATTaxAmount As System.Windows.Forms.TextBox
    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents txtVATTaxRate As System.Windows.Forms.TextBox
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents txtAltTaxInd As System.Windows.Forms.TextBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents txtAltTaxAmount As System.Windows.Forms.TextBox
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents txtPriorAuthID As System.Windows.Forms.TextBox
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents txtQuantity1 As System.Windows.Forms.TextBox
    Public WithEvents txtUOM1 As System.Windows.Forms.TextBox
    Public WithEvents txtTaxAmount1 As System.Windows.Forms.TextBox
    Public WithEvents txtTaxRate1 As System.Windows.Forms.TextBox
    Public WithEvents txtLineItemTot1 As System.Windows.Forms.TextBox
    Public WithEvents txtUnitCost1 As System.Windows.Forms.TextBox
    Public WithEvents txtGrossNet1 As System.Windows.Forms.TextBox
    Public WithEvents txtTaxType1 As System.Windows.Forms.TextBox
    Public WithEvents txtDiscInd1 As System.Windows.Forms.TextBox
    Public WithEvents txtDebitCreditInd1 As System.Windows.Forms.TextBox
    Public WithEvents txtPC3Desc1 As System.Windows.Forms.TextBox
#End Region

End Class
