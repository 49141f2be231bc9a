''' <summary>
''' Aggregates a list of PageFactor elements, such as all bold words of a body, and reports the base
''' metrics over them: counts (frequency, words, characters) are summed, while density and
''' prominence are averaged per element. Most methods come in pairs, one over all elements and one
''' over only the first iThreshold elements in insertion order, so the order of Add calls decides
''' which elements a threshold covers. Every element is queried afresh on each call, and no totals
''' are cached.
''' </summary>
Public Class PageFactorArray
    Inherits PageFactorBase

    ''' <summary>
    ''' Elements in the order Add received them; nothing here removes or reorders them.
    ''' </summary>
    Private m_oFactors As List(Of PageFactor)

    Public Sub New()
        MyBase.New()

        m_oFactors = New List(Of PageFactor)
    End Sub

    Public Sub Add(ByVal oPageFactor As PageFactor)
        m_oFactors.Add(oPageFactor)
    End Sub

    Public Function GetTextArray() As List(Of String)
        Dim strRetVal As New List(Of String)

        For iCount As Int32 = 0 To m_oFactors.Count - 1
            strRetVal.Add(m_oFactors(iCount).Text)
        Next

        Return strRetVal
    End Function

#Region "Methods"

    ''' <summary>
    ''' Sums per-element frequency over the first min(iThreshold, Count) elements; the total is an
    ''' integer even though it is returned as Single. A null or empty keyword returns 0 before the
    ''' threshold is checked, so that case never throws.
    ''' </summary>
    Public Overloads Function GetKeywordFrequency(ByVal strKeyword As String, ByVal iThreshold As Integer) As Single
        Dim fltRetVal As Int32 = 0
        Dim iIndex As Int32

        If String.IsNullOrEmpty(strKeyword) Then
            Return 0     ' Invalid input
        End If

        If iThreshold < 1 Then
            Throw New Exception("Threshold must be greater than 0")
        End If

        ' IIf clamps the element limit: with 3 elements and iThreshold 5 the loop covers 3, and
        ' with iThreshold 2 it covers 2.
        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            fltRetVal += m_oFactors(iCount).GetKeywordFrequency(strKeyword)
        Next

        Return fltRetVal
    End Function

    Public Overrides Function GetKeywordFrequency(ByVal strKeyword As String) As Integer
        Dim iRetVal As Int32 = 0
        Dim oPageProperty As PageFactor

        If String.IsNullOrEmpty(strKeyword) Then
            Return 0  ' Invalid input
        End If

        For Each oPageProperty In m_oFactors
            iRetVal += oPageProperty.GetKeywordFrequency(strKeyword)
        Next

        Return iRetVal
    End Function

    ''' <summary>
    ''' Average density over the first min(iThreshold, Count) elements, counting elements where the
    ''' keyword is absent; for densities 2, 4 and 0 with iThreshold 3 the result is 6 / 3 = 2, and
    ''' with iThreshold 2 it is 6 / 2 = 3.
    ''' </summary>
    Public Overloads Function GetKeywordDensity(ByVal strKeyword As String, ByVal iThreshold As Integer) As Single
        Dim fltRetVal As Single = 0
        Dim iIndex As Int32

        If String.IsNullOrEmpty(strKeyword) Then
            Return 0     ' Invalid input
        End If

        If iThreshold < 1 Then
            Throw New Exception("Threshold must be greater than 0")
        End If

        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            fltRetVal += m_oFactors(iCount).GetKeywordDensity(strKeyword)
        Next

        ' A zero sum returns 0 directly, which also avoids dividing by zero when the array is
        ' empty.
        If fltRetVal > 0 Then
            Return fltRetVal / iIndex
        End If

        Return 0
    End Function

    Public Overrides Function GetKeywordDensity(ByVal strKeyword As String) As Single
        Dim fltRetVal As Single = 0
        Dim oPageProperty As PageFactor

        If String.IsNullOrEmpty(strKeyword) Then
            Return 0     ' Invalid input
        End If

        ' Every element counts in the divisor, so adding an element without the keyword lowers the
        ' average.
        For Each oPageProperty In m_oFactors
            fltRetVal += oPageProperty.GetKeywordDensity(strKeyword)
        Next

        If fltRetVal > 0 Then
            Return fltRetVal / m_oFactors.Count
        End If

        Return 0
    End Function

    Public Overloads Function GetKeywordProminence(ByVal strKeyword As String, ByVal iThreshold As Integer) As Single
        Dim fltRetVal As Single = 0
        Dim iIndex As Int32

        If String.IsNullOrEmpty(strKeyword) Then
            Return 0     ' Invalid input
        End If

        If iThreshold < 1 Then
            Throw New Exception("Threshold must be greater than 0")
        End If

        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            fltRetVal += m_oFactors(iCount).GetKeywordProminence(strKeyword)
        Next

        If fltRetVal > 0 Then
            Return fltRetVal / iIndex
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Same averaging scheme as GetKeywordDensity, applied to prominence over all elements.
    ''' </summary>
    Public Overrides Function GetKeywordProminence(ByVal strKeyword As String) As Single
        Dim fltRetVal As Single = 0
        Dim oPageProperty As PageFactor

        If String.IsNullOrEmpty(strKeyword) Then
            Return 0     ' Invalid input
        End If

        For Each oPageProperty In m_oFactors
            fltRetVal += oPageProperty.GetKeywordProminence(strKeyword)
        Next

        If fltRetVal > 0 Then
            Return fltRetVal / m_oFactors.Count
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Unlike the keyword overloads, this one does not reject iThreshold below 1; such a value
    ''' gives a limit of at most 0, the loop does not run and the result is 0.
    ''' </summary>
    Public Overloads Function GetWordCount(ByVal iThreshold As Integer) As Integer
        Dim iIndex As Int32
        Dim iRetVal As Int32 = 0

        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            iRetVal += m_oFactors(iCount).GetWordCount()
        Next

        Return iRetVal
    End Function

    Public Overrides Function GetWordCount() As Integer
        Dim iRetVal As Int32 = 0
        Dim oPageProperty As PageFactor

        For Each oPageProperty In m_oFactors
            iRetVal += oPageProperty.GetWordCount()

        Next

        Return iRetVal
    End Function

    ''' <summary>
    ''' Counts characters of each element's cleaned Text, which can differ from GetRawTextCC and
    ''' GetHTMLCC over the same elements.
    ''' </summary>
    Public Overrides Function GetTextCC() As Integer
        Dim iRetVal As Int32 = 0
        Dim oPageProperty As PageFactor

        For Each oPageProperty In m_oFactors
            iRetVal += oPageProperty.Text.Length

        Next

        Return iRetVal
    End Function

    Public Overloads Function GetTextCC(ByVal iThreshold As Integer) As Integer
        Dim iIndex As Int32
        Dim iRetVal As Int32 = 0

        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            iRetVal += m_oFactors(iCount).Text.Length()

        Next

        Return iRetVal
    End Function

    ''' <summary>
    ''' Length of the unconverted raw text of all elements; the threshold overload below limits it
    ''' like the others.
    ''' </summary>
    Public Function GetRawTextCC() As Integer
        Dim iRetVal As Int32 = 0
        Dim oPageProperty As PageFactor

        For Each oPageProperty In m_oFactors
            iRetVal += oPageProperty.RawText.Length

        Next

        Return iRetVal
    End Function

    Public Function GetRawTextCC(ByVal iThreshold As Integer) As Integer
        Dim iIndex As Int32
        Dim iRetVal As Int32 = 0

        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            iRetVal += m_oFactors(iCount).RawText.Length()

        Next

        Return iRetVal
    End Function

    ''' <summary>
    ''' Length of each element's HTML string as given to its constructor.
    ''' </summary>
    Public Function GetHTMLCC() As Integer
        Dim iRetVal As Int32 = 0
        Dim oPageProperty As PageFactor

        For Each oPageProperty In m_oFactors
            iRetVal += oPageProperty.HTML.Length

        Next

        Return iRetVal
    End Function

    Public Function GetHTMLCC(ByVal iThreshold As Integer) As Integer
        Dim iIndex As Int32
        Dim iRetVal As Int32 = 0

        iIndex = IIf(m_oFactors.Count >= iThreshold, iThreshold, m_oFactors.Count)

        For iCount As Int32 = 0 To iIndex - 1
            iRetVal += m_oFactors(iCount).HTML.Length()

        Next

        Return iRetVal
    End Function

    Public Function Count() As Integer
        Return m_oFactors.Count
    End Function

#End Region
End Class
