Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Public WithEvents txtAVSCountryCode As System.Windows.Forms.TextBox
    Public WithEvents Label116 As System.Windows.Forms.Label
    Public WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtEUDDBankSortCode As System.Windows.Forms.TextBox
    Public WithEvents txtBillerReferenceNumber As System.Windows.Forms.TextBox
End Class
