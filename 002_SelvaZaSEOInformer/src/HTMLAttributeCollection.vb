''' <summary>
''' Typed list of HTMLAttribute built on CollectionBase, optionally tied to an owning HTMLElement.
''' Attributes can be read by position or found by name without regard to case. The string indexer
''' and FindByName both go through IndexOf.
''' </summary>
Public Class HTMLAttributeCollection
    Inherits CollectionBase

    ''' <summary>
    ''' This is Nothing when the collection is built with the public constructor.
    ''' </summary>
    Private mElement As HTMLElement

    Public Sub New()
        mElement = Nothing
    End Sub

    Friend Sub New(ByVal element As HTMLElement)
        mElement = element
    End Sub

    Default Public Property Item(ByVal index As Integer) As HTMLAttribute
        Get
            Return CType(List(index), HTMLAttribute)
        End Get
        Set(ByVal Value As HTMLAttribute)
            List(index) = Value
        End Set
    End Property

    Default Public ReadOnly Property Item(ByVal name As String) As HTMLAttribute
        Get
            Return FindByName(name)
        End Get
    End Property

    Public Function FindByName(ByVal name As String) As HTMLAttribute
        Dim index As Integer = IndexOf(name)
        ' A missing name yields Nothing instead of throwing.
        If index = -1 Then Return Nothing
        Return Me(index)
    End Function

    Public Function IndexOf(ByVal name As String) As Integer
        For i As Integer = 0 To List.Count - 1
            ' The scan is linear and ignores case, so "HREF" matches "href". Only the first
            ' attribute with a given name is reachable by name.
            If Item(i).Name.ToLower.Equals(name.ToLower) Then
                Return i
            End If
        Next
        Return -1
    End Function

    Public Function add(ByVal attribute As HTMLAttribute) As Integer
        Return List.Add(attribute)
    End Function

End Class
