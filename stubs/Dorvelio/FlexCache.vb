' Part of the stand-in for the payment gateway, which can't be had here: the FlexCache cards it
' keeps by card number, in memory for the process's life. Amounts are whole numbers with implied
' decimals (6030 is 60.30).
Friend Module FlexCache
    Private Class Card
        Public Active As Boolean
        Public Balance As Decimal
    End Class

    Private ReadOnly Cards As New Dictionary(Of String, Card)(StringComparer.Ordinal)
    Private ReadOnly Actions As String() = {"BalanceInquiry", "AddValue", "Redemption", "RedemptionCompletion", "Refund", "Auth", "Activate", "Deactivate", "ReActivate"}

    ''' <summary>
    ''' Carries out a FlexCache request's flexAction on its card and answers the balance after and
    ''' what was redeemed. Returns the reason it failed, or Nothing.
    ''' </summary>
    Friend Function Process(ByVal request As Dictionary(Of String, String), ByVal answers As Dictionary(Of String, String)) As String
        Dim action As String = Field(request, "flexAction")
        Dim number As String = Field(request, "CreditCardNumber")
        Dim amount As Decimal = AmountOf(request)
        Dim redeemed As Decimal = 0
        If Array.IndexOf(Actions, action) < 0 Then Return "Unknown flexAction"

        SyncLock Cards
            Dim card As Card = Nothing
            Cards.TryGetValue(number, card)
            If action = "Activate" Then
                If card IsNot Nothing AndAlso card.Active Then Return "Card already active"
                card = New Card With {.Active = True, .Balance = amount}
                Cards(number) = card
            ElseIf card Is Nothing OrElse Not (card.Active OrElse action = "ReActivate") Then
                ' A card that was never activated can only be activated; a deactivated one can
                ' also be reactivated.
                Return "Card not active"
            End If

            Select Case action
                Case "AddValue", "Refund"
                    card.Balance += amount
                Case "Redemption", "RedemptionCompletion", "Auth"
                    If card.Balance < amount AndAlso Field(request, "partialRelationInd") <> "Y" Then Return "Insufficient funds"
                    redeemed = Math.Min(amount, card.Balance)
                    card.Balance -= redeemed
                Case "Deactivate"
                    card.Active = False
                Case "ReActivate"
                    card.Active = True
            End Select
            answers("FlexAcctBalance") = card.Balance.ToString()
        End SyncLock
        answers("FlexRedeemedAmt") = redeemed.ToString()
        Return Nothing
    End Function

    ''' <summary>
    ''' Activates activationCount cards numbered up by one from startAccountNumber, each with
    ''' balance Amount. BatchFailedAcctNum is the first that was already active. Returns the reason
    ''' it failed, or Nothing.
    ''' </summary>
    Friend Function ActivateBatch(ByVal request As Dictionary(Of String, String), ByVal answers As Dictionary(Of String, String)) As String
        Dim start As String = Field(request, "startAccountNumber")
        Dim count As String = Field(request, "activationCount")
        If Field(request, "batchFlexAction") <> "Activate" Then Return "Unknown batchFlexAction"
        If Not IsDigits(start) Then Return "startAccountNumber must be digits only"
        If Not IsDigits(count) Then Return "activationCount must be digits only"

        Dim first As Decimal = Decimal.Parse(start)
        Dim amount As Decimal = AmountOf(request)
        Dim activated As Integer = 0
        answers("BatchFailedAcctNum") = ""
        SyncLock Cards
            For i As Integer = 0 To CInt(count) - 1
                Dim number As String = (first + i).ToString().PadLeft(start.Length, "0"c)
                Dim card As Card = Nothing
                If Cards.TryGetValue(number, card) AndAlso card.Active Then
                    If answers("BatchFailedAcctNum") = "" Then answers("BatchFailedAcctNum") = number
                Else
                    Cards(number) = New Card With {.Active = True, .Balance = amount}
                    activated += 1
                End If
            Next
        End SyncLock
        If activated = 0 Then Return "No card was activated"
        Return Nothing
    End Function

    ''' <summary>
    ''' A Mark For Capture with autoAuthInd "Y" is authorized for its Amount as well.
    ''' </summary>
    Friend Sub AutoAuthorize(ByVal request As Dictionary(Of String, String), ByVal answers As Dictionary(Of String, String))
        If Field(request, "autoAuthInd") <> "Y" Then Return
        answers("AutoAuthProcStatus") = "0"
        answers("AutoAuthStatusMsg") = "Approved"
        answers("AutoAuthTxRefNum") = NewReference()
        answers("AutoAuthFlexRequestedAmt") = Field(request, "Amount")
    End Sub

    Private Function AmountOf(ByVal request As Dictionary(Of String, String)) As Decimal
        If Field(request, "Amount") = "" Then Return 0
        Return Decimal.Parse(Field(request, "Amount"))
    End Function
End Module
