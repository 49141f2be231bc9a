Imports System.Text

''' <summary>
''' A tag with its attributes and the nodes inside it. HTML and ToString give the element's markup
''' as written, from its opening tag to its closing tag or to where the page left it open.
''' </summary>
Public Class HTMLElement
    Inherits HTMLNode

    Private mName As String
    Private mNodes As New HTMLNodeCollection
    Private mAttributes As HTMLAttributeCollection
    Friend Source As String
    Friend StartIndex As Integer
    Friend EndIndex As Integer

    Friend Sub New(ByVal name As String, ByVal source As String, ByVal startIndex As Integer)
        mName = name
        Me.Source = source
        Me.StartIndex = startIndex
        mAttributes = New HTMLAttributeCollection(Me)
    End Sub

    ''' <summary>
    ''' The tag name as written in the page, in any case.
    ''' </summary>
    Public ReadOnly Property Name() As String
        Get
            Return mName
        End Get
    End Property

    Public ReadOnly Property Nodes() As HTMLNodeCollection
        Get
            Return mNodes
        End Get
    End Property

    Public ReadOnly Property Attributes() As HTMLAttributeCollection
        Get
            Return mAttributes
        End Get
    End Property

    ''' <summary>
    ''' All the text inside the element, its descendants' included, as written.
    ''' </summary>
    Public ReadOnly Property Text() As String
        Get
            Dim sb As New StringBuilder()
            For Each node As HTMLNode In mNodes
                If TypeOf node Is HTMLElement Then
                    sb.Append(DirectCast(node, HTMLElement).Text)
                Else
                    sb.Append(node.ToString())
                End If
            Next
            Return sb.ToString()
        End Get
    End Property

    Public Overrides ReadOnly Property FirstChild() As HTMLNode
        Get
            If mNodes.Count = 0 Then Return Nothing
            Return mNodes(0)
        End Get
    End Property

    Public Overrides ReadOnly Property HTML() As String
        Get
            Return Source.Substring(StartIndex, EndIndex - StartIndex)
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return HTML
    End Function

End Class
