''' <summary>
''' A plain list of nodes that holds the document's top level and each element's children.
''' </summary>
Public Class HTMLNodeCollection
    Inherits List(Of HTMLNode)
End Class
