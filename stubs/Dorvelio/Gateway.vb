' Stand-in for the payment gateway, which can't be had here. It answers each request from the
' request itself and from the profiles and FlexCache cards it keeps (Profiles, FlexCache); the
' load test calls Process from several threads at once.
Friend Module Gateway
    ''' <summary>
    ''' The fields each request type needs besides MerchantID, in the order they are checked.
    ''' "*" stands for the account, which depends on CardBrand (see AccountFields).
    ''' </summary>
    Private ReadOnly RequiredFields As New Dictionary(Of String, String())(StringComparer.Ordinal) From {
        {"Auth", {"Amount", "*"}},
        {"AuthCapture", {"Amount", "*"}},
        {"ForcedAuth", {"Amount", "*", "AuthCode"}},
        {"Refund", {"Amount", "*"}},
        {"Capture", {"TxRefNum"}},
        {"Void", {"TxRefNum"}},
        {"PartialVoid", {"TxRefNum", "Amount"}},
        {"BatchSettlement", {}},
        {"Profile", {"profileCRUDAction"}},
        {"FlexCache", {"flexAction", "CreditCardNumber"}},
        {"FlexCacheBatch", {"batchFlexAction", "startAccountNumber", "activationCount"}},
        {"FlexCacheCapture", {"TxRefNum"}},
        {"FlexCacheVoid", {"TxRefNum"}}}

    Friend Function Process(ByVal requestType As String, ByVal request As Dictionary(Of String, String)) As Response
        Dim answers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        answers("CardType") = CardType(requestType, request)
        answers("CAVVRespCode") = If(Field(request, "CAVV") <> "" OrElse Field(request, "MCAAV") <> "", "Y", "")

        Dim reason As String = Failure(requestType, request)
        If reason Is Nothing Then
            Select Case requestType
                Case "Profile"
                    reason = Profiles.Process(request, answers)
                Case "FlexCache"
                    reason = FlexCache.Process(request, answers)
                Case "FlexCacheBatch"
                    reason = FlexCache.ActivateBatch(request, answers)
                Case "FlexCacheCapture"
                    FlexCache.AutoAuthorize(request, answers)
            End Select
        End If

        If requestType = "Profile" Then
            answers("CustomerProfileAction") = Field(request, "profileCRUDAction")
            answers("ProfileProcStatus") = If(reason Is Nothing, "0", "1")
            answers("CustomerProfileMessage") = If(reason, "Profile Request Processed")
        ElseIf Field(request, "customerRefNum") <> "" Then
            ' Any other request that names a profile is told whether that profile exists.
            answers("CustomerProfileAction") = "R"
            answers("ProfileProcStatus") = If(Profiles.Exists(Field(request, "customerRefNum")), "0", "1")
        End If

        If reason IsNot Nothing Then
            answers("Status") = "1"
            answers("Message") = reason
            Return New Response(request, answers)
        End If

        answers("Status") = "0"
        answers("CVV2ResponseCode") = If(Field(request, "cardSecVal") <> "", "M", "")
        If Field(request, "AVSZip") <> "" Then answers("AVSResponseCode") = If(Field(request, "AVSAddress1") <> "", "Y", "Z")

        Dim sale As Boolean = requestType = "Auth" OrElse requestType = "AuthCapture" OrElse requestType = "ForcedAuth" OrElse requestType = "Refund"
        Dim card As String = Field(request, "CreditCardNumber")
        If sale AndAlso card <> "" AndAlso Not Luhn(card) Then
            answers("ResponseCode") = "05"
            answers("Message") = "Declined"
        Else
            answers("Approved") = "True"
            answers("ResponseCode") = "00"
            answers("Message") = "Approved"
        End If

        Select Case requestType
            Case "Capture", "Void", "PartialVoid", "FlexCacheCapture", "FlexCacheVoid"
                answers("TxRefNum") = Field(request, "TxRefNum")
            Case Else
                answers("TxRefNum") = NewReference()
        End Select

        If answers.ContainsKey("Approved") Then
            Select Case requestType
                Case "ForcedAuth"
                    answers("AuthCode") = Field(request, "AuthCode")
                Case "Auth", "AuthCapture"
                    answers("AuthCode") = answers("TxRefNum").Substring(0, 6)
            End Select
        End If
        Return New Response(request, answers)
    End Function

    ''' <summary>
    ''' The reason the request can't be processed, or Nothing when it can.
    ''' </summary>
    Private Function Failure(ByVal requestType As String, ByVal request As Dictionary(Of String, String)) As String
        Dim fields As String() = Nothing
        If Not RequiredFields.TryGetValue(requestType, fields) Then Return "Unknown request type"

        Dim names As New List(Of String) From {"MerchantID"}
        For Each name As String In fields
            If name = "*" Then
                names.AddRange(AccountFields(request))
            Else
                names.Add(name)
            End If
        Next
        For Each name As String In names
            If Field(request, name) = "" Then Return name & " is required"
        Next

        If Not IsDigits(Field(request, "Amount")) Then Return "Amount must be digits only"
        Return Nothing
    End Function

    Private Function AccountFields(ByVal request As Dictionary(Of String, String)) As String()
        Select Case Field(request, "CardBrand")
            Case "EC"
                Return {"CheckDDA", "BCRtNum"}
            Case "ED"
                Return {"CheckDDA", "EUDDBankSortCode"}
            Case Else
                Return {"CreditCardNumber"}
        End Select
    End Function

    Private Function CardType(ByVal requestType As String, ByVal request As Dictionary(Of String, String)) As String
        Select Case requestType
            Case "FlexCache", "FlexCacheBatch", "FlexCacheCapture", "FlexCacheVoid"
                Return "FC"
        End Select
        If Field(request, "CardBrand") <> "" Then Return Field(request, "CardBrand")

        Dim card As String = Field(request, "CreditCardNumber")
        If card.StartsWith("4") Then Return "VI"
        If card.StartsWith("5") Then Return "MC"
        If card.StartsWith("34") OrElse card.StartsWith("37") Then Return "AX"
        If card.StartsWith("6") Then Return "DI"
        Return ""
    End Function

    ''' <summary>
    ''' The Luhn check: from the right, every second digit is doubled (less 9 when over 9), and
    ''' the sum of all digits must end in 0.
    ''' </summary>
    Private Function Luhn(ByVal number As String) As Boolean
        If Not IsDigits(number) Then Return False
        Dim sum As Integer = 0
        For i As Integer = 0 To number.Length - 1
            Dim digit As Integer = AscW(number(number.Length - 1 - i)) - AscW("0"c)
            If i Mod 2 = 1 Then
                digit *= 2
                If digit > 9 Then digit -= 9
            End If
            sum += digit
        Next
        Return sum Mod 10 = 0
    End Function

    Friend Function IsDigits(ByVal text As String) As Boolean
        For Each c As Char In text
            If c < "0"c OrElse c > "9"c Then Return False
        Next
        Return True
    End Function

    Friend Function NewReference() As String
        Return Guid.NewGuid().ToString("N").ToUpperInvariant()
    End Function

    Friend Function Field(ByVal request As Dictionary(Of String, String), ByVal name As String) As String
        Dim value As String = Nothing
        If request.TryGetValue(name, value) Then Return value
        Return ""
    End Function
End Module
