''' <summary>
''' A node of a parsed page: an element or a run of text.
''' </summary>
Public MustInherit Class HTMLNode

    Private mParent As HTMLElement

    ''' <summary>
    ''' The enclosing element; Nothing for a node at the top of the document.
    ''' </summary>
    Public ReadOnly Property Parent() As HTMLElement
        Get
            Return mParent
        End Get
    End Property

    Friend Sub SetParent(ByVal parent As HTMLElement)
        mParent = parent
    End Sub

    ''' <summary>
    ''' The node's markup as written in the page.
    ''' </summary>
    Public MustOverride ReadOnly Property HTML() As String

    Public Overridable ReadOnly Property FirstChild() As HTMLNode
        Get
            Return Nothing
        End Get
    End Property

End Class
