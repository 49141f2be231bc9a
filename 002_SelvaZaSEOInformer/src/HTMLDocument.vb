''' <summary>
''' Parses a page as browsers take it: the doctype and comments are skipped, tag and attribute names
''' come in any case, empty elements and elements left open do not swallow what follows, and the
''' text of script, style, title and textarea stays that element's text.
''' </summary>
Public Class HTMLDocument

    ''' <summary>
    ''' These hold no content, so they end with their opening tag even when it is written without
    ''' "/&gt;".
    ''' </summary>
    Private Shared ReadOnly EmptyElements As String() = {"AREA", "BASE", "BASEFONT", "BR", "COL", "EMBED", "FRAME", "HR", "IMG", "INPUT", "ISINDEX", "LINK", "META", "PARAM", "SOURCE", "WBR"}
    ''' <summary>
    ''' Everything up to the matching closing tag becomes one text node, so a "&lt;" inside a script
    ''' is never read as markup.
    ''' </summary>
    Private Shared ReadOnly RawTextElements As String() = {"SCRIPT", "STYLE", "TITLE", "TEXTAREA"}
    ' Opening one of these closes a paragraph left open.
    Private Shared ReadOnly BlockElements As String() = {"ADDRESS", "BLOCKQUOTE", "DIV", "DL", "FIELDSET", "FORM", "H1", "H2", "H3", "H4", "H5", "H6", "HR", "LI", "OL", "P", "PRE", "TABLE", "UL"}
    ' Elements that a paragraph or list item left open may still hold when the next one starts.
    Private Shared ReadOnly InlineElements As String() = {"A", "ABBR", "B", "BIG", "CITE", "CODE", "EM", "FONT", "I", "LABEL", "SMALL", "SPAN", "STRIKE", "STRONG", "SUB", "SUP", "TT", "U"}

    Private mNodes As New HTMLNodeCollection
    Private mHTML As String
    Private mWantSpaces As Boolean
    Private mPosition As Integer
    ''' <summary>
    ''' Stack of elements still open, innermost last; the last one is the parent of each new node.
    ''' </summary>
    Private mOpen As New List(Of HTMLElement)

    ''' <summary>
    ''' The nodes at the top of the document.
    ''' </summary>
    Public ReadOnly Property Nodes() As HTMLNodeCollection
        Get
            Return mNodes
        End Get
    End Property

    ''' <summary>
    ''' With wantSpaces False, text that is only white space between tags is dropped.
    ''' </summary>
    Public Shared Function Create(ByVal html As String, ByVal wantSpaces As Boolean) As HTMLDocument
        Dim document As New HTMLDocument
        ' A Nothing page becomes an empty string, so Parse does nothing and the document has no
        ' nodes.
        document.mHTML = If(html, String.Empty)
        document.mWantSpaces = wantSpaces
        document.Parse()
        Return document
    End Function

    Private Sub Parse()
        Do While mPosition < mHTML.Length
            Dim tagStart As Integer = mHTML.IndexOf("<"c, mPosition)
            ' A "<" that starts no markup stays in the text, so "a < b" is kept as one text node.
            Do While tagStart >= 0 AndAlso Not IsMarkup(tagStart)
                tagStart = mHTML.IndexOf("<"c, tagStart + 1)
            Loop
            ' With no markup left, the rest of the page is text.
            If tagStart < 0 Then tagStart = mHTML.Length
            AddText(mPosition, tagStart)
            mPosition = tagStart
            If mPosition >= mHTML.Length Then Exit Do

            ' IsMarkup has confirmed that a character follows the "<", so reading mPosition + 1
            ' below stays in range. An unclosed comment runs to the end of the page.
            If String.CompareOrdinal(mHTML, mPosition, "<!--", 0, 4) = 0 Then
                mPosition = SkipPast("-->", mPosition + 4)
            ElseIf mHTML(mPosition + 1) = "!"c OrElse mHTML(mPosition + 1) = "?"c Then
                ' A doctype, any other "<!" and "<?" are skipped up to the first ">".
                mPosition = SkipPast(">", mPosition + 2)
            ElseIf mHTML(mPosition + 1) = "/"c Then
                ' The name of a closing tag ends at white space, "/", ">" or "="; anything after
                ' it up to ">" is ignored.
                Dim nameEnd As Integer = Me.NameEnd(mPosition + 2)
                Dim name As String = mHTML.Substring(mPosition + 2, nameEnd - mPosition - 2)
                mPosition = SkipPast(">", nameEnd)
                CloseElement(name, tagStart, mPosition)
            Else
                ReadElement()
            End If
        Loop
        ' Elements never closed run to the end of the page, so their HTML holds everything after
        ' their opening tag.
        For Each element As HTMLElement In mOpen
            element.EndIndex = mHTML.Length
        Next
    End Sub

    ''' <summary>
    ''' A "&lt;" starts markup only when a tag name, a closing slash, "!" or "?" follows it.
    ''' </summary>
    Private Function IsMarkup(ByVal index As Integer) As Boolean
        ' A "<" as the last character is text.
        If index + 1 >= mHTML.Length Then Return False
        Dim c As Char = mHTML(index + 1)
        Return Char.IsLetter(c) OrElse c = "/"c OrElse c = "!"c OrElse c = "?"c
    End Function

    Private Function SkipPast(ByVal marker As String, ByVal from As Integer) As Integer
        Dim index As Integer = mHTML.IndexOf(marker, from, StringComparison.Ordinal)
        ' When the marker is missing, the rest of the page is consumed and parsing ends.
        If index < 0 Then Return mHTML.Length
        Return index + marker.Length
    End Function

    Private Function NameEnd(ByVal from As Integer) As Integer
        Dim index As Integer = from
        ' For "<img/>" read from just after "<", the name stops at "/" and is "img"; an empty name
        ' is possible when a stop character comes first.
        Do While index < mHTML.Length AndAlso Not Char.IsWhiteSpace(mHTML(index)) AndAlso "/>=".IndexOf(mHTML(index)) < 0
            index += 1
        Loop
        Return index
    End Function

    Private Sub SkipSpaces()
        Do While mPosition < mHTML.Length AndAlso Char.IsWhiteSpace(mHTML(mPosition))
            mPosition += 1
        Loop
    End Sub

    Private Sub AddText(ByVal from As Integer, ByVal upTo As Integer)
        If upTo <= from Then Return
        Dim text As String = mHTML.Substring(from, upTo - from)
        ' White space between tags is dropped unless wantSpaces was asked for.
        If Not mWantSpaces AndAlso text.Trim().Length = 0 Then Return
        AddNode(New HTMLText(text))
    End Sub

    Private Sub AddNode(ByVal node As HTMLNode)
        ' With nothing open, the node goes to the top of the document; otherwise the innermost
        ' open element is its parent.
        If mOpen.Count = 0 Then
            mNodes.Add(node)
        Else
            Dim parent As HTMLElement = mOpen(mOpen.Count - 1)
            node.SetParent(parent)
            parent.Nodes.Add(node)
        End If
    End Sub

    Private Sub ReadElement()
        Dim tagStart As Integer = mPosition
        Dim nameEnd As Integer = Me.NameEnd(tagStart + 1)
        Dim name As String = mHTML.Substring(tagStart + 1, nameEnd - tagStart - 1)
        Dim upperName As String = name.ToUpper()

        ' For "<p>a<div>", the paragraph ends at "<div", so the div becomes its sibling and not
        ' its child.
        If Array.IndexOf(BlockElements, upperName) >= 0 Then CloseLeftOpen("P", Nothing, tagStart)
        ' A new list item closes the one before it, but the walk stops at a UL or OL, so an item
        ' in a nested list does not close its outer item.
        If upperName = "LI" Then CloseLeftOpen("LI", New String() {"UL", "OL"}, tagStart)

        ' The element starts at its "<"; EndIndex is set once its end is known.
        Dim element As New HTMLElement(name, mHTML, tagStart)
        mPosition = nameEnd
        Dim selfClosed As Boolean = False
        Do
            SkipSpaces()
            If mPosition >= mHTML.Length Then Exit Do
            If mHTML(mPosition) = ">"c Then
                mPosition += 1
                Exit Do
            End If
            If mHTML(mPosition) = "/"c Then
                mPosition += 1
                ' Only a "/" right before ">" marks the tag as self-closed; a "/" anywhere else is
                ' passed over.
                selfClosed = mPosition < mHTML.Length AndAlso mHTML(mPosition) = ">"c
                Continue Do
            End If
            ' The character here is neither white space, ">" nor "/", so ReadAttribute advances at
            ' least one character and the loop always ends.
            ReadAttribute(element)
        Loop

        AddNode(element)
        If selfClosed OrElse Array.IndexOf(EmptyElements, upperName) >= 0 Then
            element.EndIndex = mPosition
        ElseIf Array.IndexOf(RawTextElements, upperName) >= 0 Then
            ' The search ignores case, so "<script>if(a<b)</SCRIPT>" gives the text "if(a<b)".
            Dim closing As Integer = mHTML.IndexOf("</" & name, mPosition, StringComparison.OrdinalIgnoreCase)
            If closing < 0 Then closing = mHTML.Length
            ' The element is pushed only so its text gets it as parent, then popped at once; it
            ' never stays open.
            mOpen.Add(element)
            If closing > mPosition Then AddNode(New HTMLText(mHTML.Substring(mPosition, closing - mPosition)))
            mOpen.RemoveAt(mOpen.Count - 1)
            mPosition = SkipPast(">", closing)
            element.EndIndex = mPosition
        Else
            mOpen.Add(element)
        End If
    End Sub

    Private Sub ReadAttribute(ByVal element As HTMLElement)
        Dim attributeStart As Integer = mPosition
        Dim nameEnd As Integer = Me.NameEnd(mPosition)
        If nameEnd = mPosition Then nameEnd += 1 ' a stray "=" is skipped
        Dim name As String = mHTML.Substring(mPosition, nameEnd - mPosition)
        mPosition = nameEnd
        Dim value As String = String.Empty
        SkipSpaces()
        If mPosition < mHTML.Length AndAlso mHTML(mPosition) = "="c Then
            mPosition += 1
            SkipSpaces()
            If mPosition < mHTML.Length AndAlso (mHTML(mPosition) = """"c OrElse mHTML(mPosition) = "'"c) Then
                Dim quote As Char = mHTML(mPosition)
                ' An unclosed quote runs the value to the end of the page.
                Dim closing As Integer = mHTML.IndexOf(quote, mPosition + 1)
                If closing < 0 Then closing = mHTML.Length
                value = mHTML.Substring(mPosition + 1, closing - mPosition - 1)
                ' This moves past the closing quote, capped at the page length when the quote was
                ' missing.
                mPosition = Math.Min(closing + 1, mHTML.Length)
            Else
                Dim valueStart As Integer = mPosition
                ' An unquoted value runs to white space or ">", so a "/" in it, as in href=a/b, is
                ' kept.
                Do While mPosition < mHTML.Length AndAlso Not Char.IsWhiteSpace(mHTML(mPosition)) AndAlso mHTML(mPosition) <> ">"c
                    mPosition += 1
                Loop
                value = mHTML.Substring(valueStart, mPosition - valueStart)
            End If
        Else
            ' Without "=", the spaces skipped after the name are left out of the attribute's HTML,
            ' and the value stays empty.
            mPosition = nameEnd
        End If
        If name <> "=" Then element.Attributes.add(New HTMLAttribute(name, value, mHTML.Substring(attributeStart, mPosition - attributeStart)))
    End Sub

    ''' <summary>
    ''' Closes the nearest open element of that name, and all opened inside it; a closing tag that
    ''' matches no open element is ignored.
    ''' </summary>
    Private Sub CloseElement(ByVal name As String, ByVal tagStart As Integer, ByVal tagEnd As Integer)
        ' The search starts with the innermost element, so with two open DIVs, "</div>" closes the
        ' inner one.
        For index As Integer = mOpen.Count - 1 To 0 Step -1
            If String.Equals(mOpen(index).Name, name, StringComparison.OrdinalIgnoreCase) Then
                For Each element As HTMLElement In mOpen.GetRange(index + 1, mOpen.Count - index - 1)
                    ' Elements opened inside the match end where the closing tag starts, while the
                    ' match itself ends after that tag.
                    element.EndIndex = tagStart
                Next
                mOpen(index).EndIndex = tagEnd
                mOpen.RemoveRange(index, mOpen.Count - index)
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes an element of that name left open, when only inline elements stand above it and it
    ''' is not beyond one of the boundary elements.
    ''' </summary>
    Private Sub CloseLeftOpen(ByVal name As String, ByVal boundaries As String(), ByVal at As Integer)
        ' Without boundaries, the walk stops at the first element that is not inline. With
        ' boundaries, it stops at a boundary and passes any other element. Each element closed
        ' this way ends where the new tag starts.
        For index As Integer = mOpen.Count - 1 To 0 Step -1
            Dim openName As String = mOpen(index).Name.ToUpper()
            If openName = name Then
                For Each element As HTMLElement In mOpen.GetRange(index, mOpen.Count - index)
                    element.EndIndex = at
                Next
                mOpen.RemoveRange(index, mOpen.Count - index)
                Return
            End If
            If boundaries IsNot Nothing Then
                If Array.IndexOf(boundaries, openName) >= 0 Then Return
            ElseIf Array.IndexOf(InlineElements, openName) < 0 Then
                Return
            End If
        Next
    End Sub

End Class
