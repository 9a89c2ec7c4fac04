''' <summary>
''' Carries merchant, card, amount, expiry and AVS values as ten public string fields, each Nothing
''' until assigned and unchecked here.
''' </summary>
Friend Class Settings
    Public MerchantID As String
    Public CreditCardNumber As String
    Public BIN As String
    Public Amount As String
    Public ExpDate As String
    Public AVSName As String
    Public AVSAddress1 As String
    Public AVSCity As String
    Public AVSState As String
    Public AVSZip As String
End Class
