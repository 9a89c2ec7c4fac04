' Part of the stand-in for the payment gateway, which can't be had here: the customer profiles it
' keeps by customerRefNum, in memory for the process's life.
Friend Module Profiles
    Private ReadOnly Stored As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.Ordinal)

    ''' <summary>
    ''' Carries out a Profile request: C stores its fields (under a new customerRefNum when none
    ''' was sent), R answers with the stored ones, U replaces them, D removes them. Returns the
    ''' reason it failed, or Nothing.
    ''' </summary>
    Friend Function Process(ByVal request As Dictionary(Of String, String), ByVal answers As Dictionary(Of String, String)) As String
        Dim action As String = Field(request, "profileCRUDAction")
        Dim refNum As String = Field(request, "customerRefNum")
        If action <> "C" AndAlso action <> "R" AndAlso action <> "U" AndAlso action <> "D" Then Return "profileCRUDAction must be C, R, U or D"
        If action = "C" AndAlso refNum = "" Then refNum = NewReference()
        If refNum = "" Then Return "customerRefNum is required"

        SyncLock Stored
            If action <> "C" AndAlso Not Stored.ContainsKey(refNum) Then Return "Profile not found"
            Select Case action
                Case "C", "U"
                    Dim fields As New Dictionary(Of String, String)(request, StringComparer.OrdinalIgnoreCase)
                    fields("customerRefNum") = refNum
                    Stored(refNum) = fields
                Case "R"
                    For Each pair As KeyValuePair(Of String, String) In Stored(refNum)
                        answers(pair.Key) = pair.Value
                    Next
                Case "D"
                    Stored.Remove(refNum)
            End Select
        End SyncLock
        answers("CustomerRefNum") = refNum
        Return Nothing
    End Function

    Friend Function Exists(ByVal refNum As String) As Boolean
        SyncLock Stored
            Return Stored.ContainsKey(refNum)
        End SyncLock
    End Function
End Module
