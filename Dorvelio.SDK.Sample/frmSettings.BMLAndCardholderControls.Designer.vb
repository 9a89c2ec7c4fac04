Partial Friend Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' These fields belong to the designer region of a partial class. The Windows Forms designer
    ''' rewrites this region whenever the form is edited in it, so hand edits here can be lost. Add,
    ''' remove or rename controls through the designer.
    ''' </summary>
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
    ''' <summary>
    ''' Fields ending in 1 and 2 come in pairs, one per line item. A change to one line-item field
    ''' usually needs the same change to its partner.
    ''' </summary>
    Public WithEvents txtProductCode2 As System.Windows.Forms.TextBox
    Public WithEvents txtProductCode1 As System.Windows.Forms.TextBox
    Public WithEvents txtDiscAmount2 As System.Windows.Forms.TextBox
    Public WithEvents txtDiscAmount1 As System.Windows.Forms.TextBox
    Public WithEvents txtCommCode2 As System.Windows.Forms.TextBox
    Public WithEvents txtCommCode1 As System.Windows.Forms.TextBox
    Public WithEvents Label94 As System.Windows.Forms.Label
    Public WithEvents txtAVSDestZip As System.Windows.Forms.TextBox
    Public WithEvents Label95 As System.Windows.Forms.Label
    Public WithEvents Label96 As System.Windows.Forms.Label
    Public WithEvents txtAVSDestState As System.Windows.Forms.TextBox
    Public WithEvents txtAVSDestCity As System.Windows.Forms.TextBox
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents txtAVSDestAddress2 As System.Windows.Forms.TextBox
    Public WithEvents txtAVSDestAddress1 As System.Windows.Forms.TextBox
    Public WithEvents txtAVSDestName As System.Windows.Forms.TextBox
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents txtAVSDestPhone As System.Windows.Forms.TextBox
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents txtBMLShippingCost As System.Windows.Forms.TextBox
    Public WithEvents Label102 As System.Windows.Forms.Label
    Public WithEvents txtBMLTNCVersion As System.Windows.Forms.TextBox
    Public WithEvents Label103 As System.Windows.Forms.Label
    Public WithEvents txtBMLCustomerRegDate As System.Windows.Forms.TextBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label106 As System.Windows.Forms.Label
    Public WithEvents Label107 As System.Windows.Forms.Label
    Public WithEvents Label108 As System.Windows.Forms.Label
    Public WithEvents Label109 As System.Windows.Forms.Label
    Public WithEvents txtBMLItemCategory As System.Windows.Forms.TextBox
    Public WithEvents Label110 As System.Windows.Forms.Label
    Public WithEvents Label111 As System.Windows.Forms.Label
    Public WithEvents Label112 As System.Windows.Forms.Label
    Public WithEvents txtAVSDestCountryCd As System.Windows.Forms.TextBox
    Public WithEvents Label113 As System.Windows.Forms.Label
    Public WithEvents txtBMLCustomerType As System.Windows.Forms.TextBox
    Public WithEvents txtBMLCustomerSSN As System.Windows.Forms.TextBox
    Public WithEvents txtBMLCustomerBirthDate As System.Windows.Forms.TextBox
    Public WithEvents txtBMLCustomerResidenceStatus As System.Windows.Forms.TextBox
    Public WithEvents txtBMLCustomerAnnualIncome As System.Windows.Forms.TextBox
    Public WithEvents txtBMLProductDeliveryType As System.Windows.Forms.TextBox
    Public WithEvents txtBMLCustomerSavingsAccount As System.Windows.Forms.TextBox
    Public WithEvents txtBMLCustomerCheckingAccount As System.Windows.Forms.TextBox
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents txtPhoneNum As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtZip As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtState As System.Windows.Forms.TextBox
    Public WithEvents txtCity As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Public WithEvents txtAddress As System.Windows.Forms.TextBox
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents Label114 As System.Windows.Forms.Label
    Public WithEvents txtTerminalID As System.Windows.Forms.TextBox
    Public WithEvents Label115 As System.Windows.Forms.Label
    Public WithEvents txtCurrencyExp As System.Windows.Forms.TextBox

#End Region

End Class
