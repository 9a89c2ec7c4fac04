' Stand-in for the payment SDK's Response class, which can't be had here. Gateway computes its
' values from the request.
Public Class Response
    Private ReadOnly m_request As Dictionary(Of String, String)
    Private ReadOnly m_answers As Dictionary(Of String, String)

    Public ReadOnly Property Good As Boolean
    Public ReadOnly Property Approved As Boolean
    Public ReadOnly Property Status As Integer
    Public ReadOnly Property AuthCode As String
    Public ReadOnly Property Message As String
    Public ReadOnly Property TxRefNum As String
    Public ReadOnly Property CVV2ResponseCode As String
    Public ReadOnly Property AVSResponseCode As String
    Public ReadOnly Property ResponseCode As String

    ''' <summary>
    ''' answers holds every value computed for the request; a name it lacks reads "".
    ''' </summary>
    Friend Sub New(ByVal request As Dictionary(Of String, String), ByVal answers As Dictionary(Of String, String))
        m_request = request
        m_answers = answers
        Status = CInt(Answer("Status"))
        Good = Status = 0
        Approved = Answer("Approved") = "True"
        AuthCode = Answer("AuthCode")
        Message = Answer("Message")
        TxRefNum = Answer("TxRefNum")
        CVV2ResponseCode = Answer("CVV2ResponseCode")
        AVSResponseCode = Answer("AVSResponseCode")
        ResponseCode = Answer("ResponseCode")
    End Sub

    Private Function Answer(ByVal name As String) As String
        Return Gateway.Field(m_answers, name)
    End Function

    ''' <summary>
    ''' A value computed for the request, else the request's field of that name, else "".
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal field As String) As String
        Get
            If m_answers.ContainsKey(field) Then Return m_answers(field)
            Return Gateway.Field(m_request, field)
        End Get
    End Property
End Class
