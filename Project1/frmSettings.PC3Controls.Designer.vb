Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are WithEvents fields, so Handles clauses in this class bind to them, and
    ''' assigning a different control to a field moves those handlers to it. Public fields let code
    ''' outside this form read and write the entry values directly, so renaming one breaks those
    ''' callers.
    ''' </summary>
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
    ''' <summary>
    ''' Each field ending in 1 has a counterpart ending in 2 for the second line item. Keep the
    ''' pairs matched when adding or renaming one.
    ''' </summary>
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
    Public WithEvents txtPC3Desc2 As System.Windows.Forms.TextBox
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents txtDebitCreditInd2 As System.Windows.Forms.TextBox
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents txtDiscInd2 As System.Windows.Forms.TextBox
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents txtTaxType2 As System.Windows.Forms.TextBox
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents txtGrossNet2 As System.Windows.Forms.TextBox
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents txtUnitCost2 As System.Windows.Forms.TextBox
    Public WithEvents Label85 As System.Windows.Forms.Label
    Public WithEvents Label86 As System.Windows.Forms.Label
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents txtLineItemTot2 As System.Windows.Forms.TextBox
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents txtTaxRate2 As System.Windows.Forms.TextBox
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents txtTaxAmount2 As System.Windows.Forms.TextBox
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents txtUOM2 As System.Windows.Forms.TextBox
    Public WithEvents Label91 As System.Windows.Forms.Label
    Public WithEvents txtQuantity2 As System.Windows.Forms.TextBox
    Public WithEvents Label92 As System.Windows.Forms.Label
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents txtProductCode2 As System.Windows.Forms.TextBox
    Public WithEvents txtProductCode1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This field holds the second line item's discount amount. It is separate from the
    ''' transaction-level txtDiscAmount.
    ''' </summary>
    Public WithEvents txtDiscAmount2 As System.Windows.Forms.TextBox
End Class
