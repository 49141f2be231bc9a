''' <summary>
''' Immutable record of a problem found in one SEOStats.PageSection: section and message are fixed
''' by the constructor, there are no setters, and ToString returns only the message.
''' </summary>
Public Class ErrorResult

    Public ReadOnly Property Message() As String
        Get
            Return _message
        End Get
    End Property
    Private _message As String

    Public ReadOnly Property Section() As SEOStats.PageSection
        Get
            Return _section
        End Get
    End Property
    Private _section As SEOStats.PageSection

    Public Sub New(ByVal oErrorSection As SEOStats.PageSection, _
                   ByVal strMessage As String)
        _section = oErrorSection
        _message = strMessage
    End Sub

    Public Overrides Function ToString() As String
        Return Message
    End Function
End Class
