' Stand-in for the payment SDK's Transaction class, which can't be had here. It holds a
' request's fields and hands them to Gateway, the stand-in for the payment gateway.
Public Class Transaction
    Private ReadOnly m_requestType As String
    Private ReadOnly m_fields As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal requestType As String)
        m_requestType = requestType
    End Sub

    ''' <summary>
    ''' The request's fields, names matched without regard to case. A field never set reads "".
    ''' </summary>
    Default Public Property Item(ByVal field As String) As String
        Get
            Return Gateway.Field(m_fields, field)
        End Get
        Set(ByVal value As String)
            m_fields(field) = If(value, "")
        End Set
    End Property

    Public Function Process() As Response
        Return Gateway.Process(m_requestType, New Dictionary(Of String, String)(m_fields, StringComparer.OrdinalIgnoreCase))
    End Function
End Class
