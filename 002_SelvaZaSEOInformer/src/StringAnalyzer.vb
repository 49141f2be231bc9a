''' <summary>
''' This class is to house all general, reusable string processing functions commonly required in word-counter, search ranking and keyword density analysis.
'''
''' All functions in this class are designed to be independent of business logic.
''' </summary>
Friend Class StringAnalyzer
#Region "Constants"
    ''' <summary>
    ''' Each source character is looked up on its own, so the multi-character entries CrLf and
    ''' NewLine act only through their single characters. The apostrophe and the double quote also
    ''' split words.
    ''' </summary>
    Const WORD_DIVIDER_LIST As String = " ,/.!@#$%^&*()?><';:+-=_[]{}|" & ControlChars.Cr & ControlChars.Lf & ControlChars.Tab & ControlChars.CrLf & ControlChars.NewLine & ControlChars.Back & ControlChars.Quote
    ''' <summary>
    ''' The Keywords format and every search step below assume this separator is a single character.
    ''' </summary>
    Const WORD_SEPERATOR_TOKEN As String = " "
#End Region
#Region "Helper Functions"
    ''' <summary>
    ''' Return the number of tokens in the source string.
    ''' </summary>
    ''' <param name="strText">Source string to be counted.</param>
    ''' <returns>Integer</returns>
    Private Shared Function getTokenCount(ByVal strText As String) As Integer
        Dim iCurrentPos As Integer = 0
        Dim iCount As Integer = 0
        iCurrentPos = InStr(strText, WORD_SEPERATOR_TOKEN)
        While iCurrentPos > 0
            iCount += 1
            ' Everything through the found separator is dropped, so the result equals the number
            ' of separator occurrences. An empty string gives 0.
            strText = strText.Substring(iCurrentPos - 1 + WORD_SEPERATOR_TOKEN.Length)
            iCurrentPos = InStr(strText, WORD_SEPERATOR_TOKEN)
        End While
        Return iCount
    End Function
#End Region
#Region "Individual Words Parser and Validators"
    ''' <summary>
    ''' Return True if IsStopWord, False if NotStopWord
    ''' </summary>
    ''' <param name="strWord"></param>
    ''' <remarks>True or False if word is a stop word or not.</remarks>
    Public Shared Function IsStopWord(ByVal strWord As String) As Boolean
        If String.IsNullOrEmpty(strWord) Then Return False
        ' The word is lower-cased before matching, so every entry must stay lower case, and
        ' matching is by whole word only.
        Select Case strWord.ToLower
            Case "a",
                "about",
                "above",
                "across",
                "after",
                "again",
                "against",
                "air",
                "all",
                "almost",
                "along",
                "also",
                "always",
                "an",
                "and",
                "animals",
                "another",
                "answer",
                "any",
                "are",
                "around",
                "as",
                "asked",
                "at",
                "away",
                "back",
                "be",
                "because",
                "been",
                "before",
                "began",
                "being",
                "below",
                "best",
                "better",
                "between",
                "big",
                "both",
                "boy",
                "boys",
                "but",
                "by",
                "called",
                "came",
                "can",
                "change",
                "children",
                "city",
                "come",
                "could",
                "country",
                "day",
                "days",
                "did",
                "different",
                "do",
                "does",
                "don't",
                "down",
                "during",
                "each",
                "earth",
                "end",
                "enough",
                "even",
                "ever",
                "every",
                "example",
                "eyes",
                "far",
                "father",
                "feet",
                "few",
                "find",
                "first",
                "five",
                "following",
                "food",
                "for",
                "form",
                "found",
                "four",
                "from",
                "get",
                "give",
                "go",
                "going",
                "good",
                "got",
                "great",
                "had",
                "hand",
                "hard",
                "has",
                "have",
                "he",
                "head",
                "hear",
                "heard",
                "help",
                "her",
                "here",
                "high",
                "him",
                "himself",
                "his",
                "home",
                "house",
                "how",
                "however",
                "i",
                "if",
                "important",
                "in",
                "into",
                "is",
                "it",
                "it's",
                "its",
                "just",
                "keep",
                "kind",
                "knew",
                "know",
                "land",
                "large",
                "last",
                "learn",
                "left",
                "let",
                "life",
                "light",
                "like",
                "line",
                "little",
                "live",
                "long",
                "look",
                "looked",
                "made",
                "make",
                "man",
                "many",
                "may",
                "me",
                "means",
                "men",
                "might",
                "miles",
                "more",
                "most",
                "mother",
                "mr",
                "much",
                "must",
                "my",
                "name",
                "near",
                "need",
                "never",
                "new",
                "next",
                "night",
                "no",
                "not",
                "now",
                "number",
                "of",
                "off",
                "often",
                "old",
                "on",
                "once",
                "one",
                "only",
                "or",
                "other",
                "others",
                "our",
                "out",
                "over",
                "own",
                "page",
                "paper",
                "part",
                "parts",
                "people",
                "picture",
                "place",
                "play",
                "point",
                "put",
                "read",
                "right",
                "room",
                "said",
                "same",
                "saw",
                "say",
                "school",
                "sea",
                "second",
                "see",
                "sentence",
                "set",
                "several",
                "she",
                "should",
                "show",
                "side",
                "since",
                "small",
                "so",
                "some",
                "something",
                "sometimes",
                "soon",
                "sound",
                "still",
                "story",
                "study",
                "such",
                "sun",
                "sure",
                "take",
                "tell",
                "than",
                "that",
                "the",
                "their",
                "them",
                "then",
                "there",
                "these",
                "they",
                "thing",
                "things",
                "think",
                "this",
                "those",
                "thought",
                "three",
                "through",
                "time",
                "times",
                "to",
                "today",
                "together",
                "told",
                "too",
                "took",
                "top",
                "toward",
                "try",
                "turned",
                "two",
                "under",
                "until",
                "up",
                "us",
                "use",
                "used",
                "using",
                "usually",
                "very",
                "want",
                "was",
                "water",
                "way",
                "ways",
                "we",
                "well",
                "went",
                "were",
                "what",
                "when",
                "where",
                "which",
                "while",
                "white",
                "who",
                "whole",
                "why",
                "will",
                "with",
                "without",
                "word",
                "words",
                "work",
                "world",
                "would",
                "write",
                "year",
                "years",
                "you",
                "young",
                "your"
                Return True
        End Select
        Return False
    End Function
#End Region
#Region "Phrase Parsers and Validators"
    ''' <summary>
    ''' Returns True if there are stop words in the input phrase.
    ''' </summary>
    ''' <param name="strPhrase"></param>
    Public Shared Function HasStopWords(ByVal strPhrase As String) As Boolean
        Dim strTempWord As String
        Dim oWordAnalysis As New WordAnalysis
        Dim bIsNotValid As Boolean = True

        If String.IsNullOrEmpty(strPhrase) Then Return False
        oWordAnalysis = TextToParseObj(strPhrase)

        For Each strTempWord In oWordAnalysis.WordCollection
            If IsStopWord(strTempWord) Then
                bIsNotValid = False
                Exit For
            End If
        Next
        ' The flag starts True and is cleared on the first stop word, so a phrase that parses to
        ' no words returns False.
        Return Not bIsNotValid
    End Function
    ''' <summary>
    ''' Return the First Position a search keyword occured according to word-count.
    ''' </summary>
    ''' <param name="strSourceString"></param>
    ''' <param name="strKeywordPhrase"></param>
    Public Shared Function GetWordPosByWC(ByVal strSourceString As String, ByVal strKeywordPhrase As String) As Integer
        Dim iCharPosition As Integer = 0
        Dim strTempString As String = String.Empty
        Dim iPhraseCount As Integer = 0

        If String.IsNullOrEmpty(strSourceString) Or String.IsNullOrEmpty(strKeywordPhrase) Then Return 0

        ' Both strings take the padded Keywords form and are upper-cased, so the search is
        ' case-insensitive and " KEY " matches only whole words, never a word that merely contains
        ' KEY.
        strSourceString = UCase(StringAnalyzer.TextToParseObj(strSourceString).Keywords)
        strKeywordPhrase = UCase(StringAnalyzer.TextToParseObj(strKeywordPhrase).Keywords)
        iCharPosition = InStr(strSourceString, strKeywordPhrase)

        If iCharPosition = 0 Then Return 0

        ' The prefix runs through the leading space of the match and one character more, so its
        ' spaces equal the phrase's 1-based word position. For " A B KEY C " and " KEY ", InStr
        ' gives 5, the prefix is " A B K" with 3 spaces, and the result is 3.
        strTempString = strSourceString.Substring(0, iCharPosition + 1)
        iPhraseCount = getTokenCount(strTempString)
        Return iPhraseCount
    End Function
    ''' <summary>
    ''' Takes a string and converts it into a Wordcount object and returns it to the source
    ''' </summary>
    ''' <param name="strStringToParse"></param>
    Public Shared Function TextToParseObj(ByVal strStringToParse As String) As WordAnalysis
        Dim strTemp As String = String.Empty
        Dim oAnalysis As New WordAnalysis
        Dim iPos As Integer = 0

        ' Null or empty input returns Nothing, so callers that read .Keywords or .WordCollection
        ' directly must rule out empty input first.
        If String.IsNullOrEmpty(strStringToParse) Then Return Nothing

        oAnalysis.Keywords = String.Empty
        oAnalysis.WordCount = 0
        oAnalysis.WordCollection = New List(Of String)

        For iPos = 0 To strStringToParse.Length - 1
            If InStr(WORD_DIVIDER_LIST, strStringToParse.Substring(iPos, 1)) > 0 Then
                ' The comparison is true for any non-empty buffer, so runs of dividers never add
                ' empty words.
                If strTemp > String.Empty Then
                    ' Only the first word gets a leading space and every word gets a trailing one,
                    ' giving " w1 w2 w3 ". Every word is therefore wrapped in single spaces, which
                    ' the whole-word InStr searches and the space counting in getTokenCount depend
                    ' on.
                    If oAnalysis.Keywords = String.Empty Then
                        oAnalysis.Keywords &= " " & strTemp & " "
                    Else
                        oAnalysis.Keywords &= strTemp & " "
                    End If
                    oAnalysis.WordCollection.Add(strTemp)
                    oAnalysis.WordCount += 1
                End If
                strTemp = String.Empty
            Else
                strTemp = strTemp & strStringToParse.Substring(iPos, 1)
            End If
        Next
        ' The last word is flushed here when the text does not end with a divider.
        If strTemp > String.Empty Then
            If oAnalysis.Keywords = String.Empty Then
                oAnalysis.Keywords &= " " & strTemp & " "
            Else
                oAnalysis.Keywords &= strTemp & " "
            End If
            oAnalysis.WordCollection.Add(strTemp)
            oAnalysis.WordCount += 1
        End If
        Return oAnalysis
    End Function
    ''' <summary>
    ''' Count the number of words in a source string
    ''' </summary>
    ''' <param name="strSourceString"></param>
    ''' <remarks>Returns an Integer</remarks>
    Public Shared Function GetWordCount(ByVal strSourceString As String) As Integer
        Dim iCurrentPos As Integer = 0
        Dim strTempString As String = String.Empty
        Dim iWordCount As Integer = 0

        If String.IsNullOrEmpty(strSourceString) Then Return 0

        strSourceString = UCase(StringAnalyzer.TextToParseObj(strSourceString).Keywords)
        ' The padded form has one more space than it has words. " A B C " holds 4 spaces, which
        ' gives 3 words.
        iWordCount = getTokenCount(strSourceString) - 1

        ' Text made only of dividers yields an empty Keywords string, which counts -1 here, so the
        ' result is clamped to 0.
        Return IIf(iWordCount > 0, iWordCount, 0)
    End Function
    ''' <summary>
    ''' Get the opening phrase of a given source string and return it.
    ''' </summary>
    ''' <param name="strSourceString"></param>
    ''' <param name="iWordCount">Integer count of words required from start of text>></param>
    ''' <param name="eMode">Integer value representing the requested output format.</param>
    ''' <returns>String</returns>
    ''' <remarks>ParseOutputType values can be as displayed below...
    '''    ' 0 - Parsed version displaying words with delimiting spaces
    '''    ' 1 - Simple version using standard spaces
    ''' And outputformat of phrase.</remarks>
    Public Shared Function GetFirstWords(ByVal strSourceString As String, ByVal iWordCount As Integer, ByVal eMode As ParseOutputType) As String
        Dim oFirstWordCollection As Generic.List(Of String)
        Dim iDisplayCount As Integer
        Dim strResult As String = String.Empty
        Dim iCount As Integer

        If String.IsNullOrEmpty(strSourceString) Then Return String.Empty
        iDisplayCount = 0

        oFirstWordCollection = TextToParseObj(strSourceString).WordCollection
        ' The count is the smaller of the requested count and the number of words. A zero or
        ' negative request returns an empty string.
        iDisplayCount = IIf(oFirstWordCollection.Count < iWordCount, oFirstWordCollection.Count, iWordCount)

        For iCount = 0 To iDisplayCount - 1
            If eMode = ParseOutputType.SearchEngineView Then
                If strResult = String.Empty Then
                    strResult &= oFirstWordCollection.Item(iCount)
                Else
                    strResult &= " " & oFirstWordCollection.Item(iCount)
                End If
            ElseIf eMode = ParseOutputType.Tokenized Then
                If strResult = String.Empty Then
                    ' Tokenized output has the same " w1 w2 " padding as Keywords, so it can be
                    ' searched the same way.
                    strResult &= " " & oFirstWordCollection.Item(iCount) & " "
                Else
                    strResult &= oFirstWordCollection.Item(iCount) & " "
                End If
            End If
        Next
        Return strResult
    End Function
    ''' <summary>
    ''' Get the closing phrase of a given source string and return it.
    ''' </summary>
    ''' <param name="strSourceString"></param>
    ''' <param name="iWordCount">Integer count of words required from end of text>></param>
    ''' <param name="eMode">Integer value representing the requested output format.</param>
    ''' <returns>String</returns>
    ''' <remarks>ParseOutputType values can be as displayed below...
    '''    ' 0 - Parsed version displaying words with delimiting spaces
    '''    ' 1 - Simple version using standard spaces
    ''' And outputformat of phrase.</remarks>
    Public Shared Function GetLastWords(ByVal strSourceString As String, ByVal iWordCount As Integer, ByVal eMode As ParseOutputType) As String
        Dim oLastWordCollection As Generic.List(Of String)
        Dim iDisplayCount As Integer
        Dim strResult As String = String.Empty
        Dim iCount As Integer

        If String.IsNullOrEmpty(strSourceString) Then Return String.Empty

        iDisplayCount = 0

        oLastWordCollection = TextToParseObj(strSourceString).WordCollection
        iDisplayCount = IIf(oLastWordCollection.Count < iWordCount, oLastWordCollection.Count, iWordCount)
        ' For 10 words and a request of 3, the output starts at index 7 and covers the last three
        ' words in order.
        Dim iStartPos As Integer = oLastWordCollection.Count - iDisplayCount

        For iCount = iStartPos To oLastWordCollection.Count - 1
            If eMode = ParseOutputType.SearchEngineView Then
                If strResult = String.Empty Then
                    strResult &= oLastWordCollection.Item(iCount)
                Else
                    strResult &= " " & oLastWordCollection.Item(iCount)
                End If
            ElseIf eMode = ParseOutputType.Tokenized Then
                If strResult = String.Empty Then
                    strResult &= " " & oLastWordCollection.Item(iCount) & " "
                Else
                    strResult &= oLastWordCollection.Item(iCount) & " "
                End If
            End If
        Next
        Return strResult
    End Function
    ''' <summary>
    ''' Is there a keyword or phrase in the text that appears more than once.
    ''' </summary>
    ''' <param name="strSourceText"></param>
    ''' <remarks>Returns true if there is a keyword or phrase in the text that appears more than once.</remarks>
    Public Shared Function HasKeywordRepeats(ByVal strSourceText As String, ByVal strKeywordPhrase As String) As Boolean
        Dim iCurrentPos As Integer = 0
        Dim strTempSource As String = String.Empty
        Dim strTempKeyword As String = String.Empty
        Dim strTempString As String = String.Empty
        Dim bReturn As Boolean = False

        ' Trimming comes before the emptiness check, so a whitespace-only phrase returns False.
        If Not IsNothing(strKeywordPhrase) Then strKeywordPhrase = strKeywordPhrase.Trim

        If String.IsNullOrEmpty(strSourceText) Or String.IsNullOrEmpty(strKeywordPhrase) Then
            Return False
        End If

        strSourceText = UCase(StringAnalyzer.TextToParseObj(strSourceText).Keywords)
        strKeywordPhrase = UCase(StringAnalyzer.TextToParseObj(strKeywordPhrase).Keywords)
        ' A phrase of dividers alone, such as "-", holds no word to find.
        If strKeywordPhrase = String.Empty Then Return False

        iCurrentPos = InStr(strSourceText, strKeywordPhrase)
        While iCurrentPos > 0
            ' The cut leaves the remainder starting at the match's trailing space, which a
            ' following occurrence would use as its leading space. For " BIG RED BIG RED CAR " and
            ' " BIG RED " the match is at 1, and the remainder from index 8 is " BIG RED CAR ".
            strSourceText = strSourceText.Substring((iCurrentPos - 1 + strKeywordPhrase.Length) - WORD_SEPERATOR_TOKEN.Length)
            If strSourceText.Length >= strKeywordPhrase.Length Then
                strTempString = strSourceText.Substring(0, strKeywordPhrase.Length)
                ' True only when one occurrence is directly followed by another, as in "big red
                ' big red". Occurrences with other words between them keep the loop searching, and
                ' the function then ends with False.
                If strTempString = strKeywordPhrase Then
                    bReturn = True
                    Exit While
                End If
            End If
            iCurrentPos = InStr(strSourceText, strKeywordPhrase)
        End While

        Return bReturn
    End Function
#End Region
#Region "Keyword Analysis - Frequency, Density and Prominence"
    ''' <summary>
    ''' Get the number of occurences you see a given keyword in a document
    ''' </summary>
    ''' <param name="strSourceText"></param>
    ''' <param name="strKeywordPhrase"></param>
    ''' <remarks>Returns an integer value for keyword frequency</remarks>
    Public Shared Function GetKeywordFrequency(ByVal strSourceText As String, ByVal strKeywordPhrase As String) As Integer
        Dim iCurrentPos As Integer = 0
        Dim iCount As Integer = 0

        If Not IsNothing(strKeywordPhrase) Then strKeywordPhrase = strKeywordPhrase.Trim

        If String.IsNullOrEmpty(strSourceText) Or String.IsNullOrEmpty(strKeywordPhrase) Then Return 0

        strSourceText = UCase(StringAnalyzer.TextToParseObj(strSourceText).Keywords)
        strKeywordPhrase = UCase(StringAnalyzer.TextToParseObj(strKeywordPhrase).Keywords)
        ' A phrase of dividers alone, such as "-", holds no word to find.
        If strKeywordPhrase = String.Empty Then Return 0

        iCurrentPos = InStr(strSourceText, strKeywordPhrase)
        While iCurrentPos > 0
            iCount += 1
            ' Stepping back one space lets adjacent and overlapping occurrences each count. For "
            ' A A A " and " A A ", the first match at 1 cuts at index 4, leaving " A A ", so the
            ' count is 2.
            strSourceText = strSourceText.Substring(iCurrentPos - 1 + strKeywordPhrase.Length - WORD_SEPERATOR_TOKEN.Length)
            iCurrentPos = InStr(strSourceText, strKeywordPhrase)
        End While

        Return iCount
    End Function
    ''' <summary>
    ''' Calculate Prominence based on word count position marker.
    ''' </summary>
    ''' <param name="intWordCount"></param>
    ''' <param name="intPhraseWordPos"></param>
    Public Shared Function CalcProminence(ByVal intWordCount As Integer, ByVal intPhraseWordPos As Integer) As Single
        ' Word 1 scores 100, and each later position loses 100 / intWordCount. For 20 words,
        ' position 6 gives 100 - 5 * 5 = 75. intWordCount must be above zero.
        Return 100 - ((100 / intWordCount) * (intPhraseWordPos - 1))
    End Function
    ''' <summary>
    ''' Return List of Words for a given Keyword Phrase
    ''' </summary>
    ''' <param name="strSourceText"></param>
    ''' <param name="iWordCount"></param>
    ''' <param name="sngMinDensity"></param>
    ''' <param name="sngMaxDensity"></param>
    ''' <param name="bIncludeStopWords">Boolean value is true if you wish to include stopwords in final density results.</param>
    Public Shared Function GetKeywordDensity(ByVal strSourceText As String, ByVal iWordCount As Integer, ByVal sngMinDensity As Single, ByVal sngMaxDensity As Single, ByVal bIncludeStopWords As Boolean) As List(Of DensityResult)
        Dim oResultsList As New List(Of String)
        Dim oCorpus As List(Of String)
        Dim strTempPhrase As String
        Dim strTempKeyword As String
        Dim strTempWord As String
        Dim bIsNotValid As Boolean = False

        If Not IsNothing(strSourceText) Then strSourceText = strSourceText.Trim

        ' Null, empty or whitespace-only text returns Nothing instead of an empty list.
        If String.IsNullOrEmpty(strSourceText) Then Return Nothing

        ' We can't pass in validated Keyword Collection as we need to check for stopword 
        ' Flag before sending to low-level validation function.
        Try
            ' The text is trimmed and non-empty here, so a parse object is always returned. Text
            ' made only of dividers yields an empty collection.
            oCorpus = StringAnalyzer.TextToParseObj(strSourceText).WordCollection
        Catch oEx As Exception
            Throw New Exception("Unable to convert source text to word list.", oEx)
        End Try

        Select Case iWordCount
            Case 1
                For Each strTempWord In oCorpus
                    If Not bIncludeStopWords And StringAnalyzer.IsStopWord(strTempWord) Then
                        bIsNotValid = False
                    Else
                        bIsNotValid = True
                        For Each strTempKeyword In oResultsList
                            ' Words are stored lower-cased, so this comparison ignores case and
                            ' each distinct word is listed once.
                            If strTempKeyword.ToUpper = strTempWord.ToUpper Then
                                bIsNotValid = False
                                Exit For
                            End If
                        Next
                    End If
                    If bIsNotValid Then oResultsList.Add(strTempWord.ToLower)
                Next
            Case 2, 3, 4, 5
                ' A phrase size larger than the number of words in the text throws instead of
                ' returning an empty list.
                If oCorpus.Count < iWordCount Then Throw New Exception("Unable to process a multi-word density analysis because source text has less than phrase word count.")

                Dim iCount As Integer
                Dim iSubCount As Integer

                ' iCount is the 1-based index of the window's last word. The first window ends at
                ' word iWordCount, and the last window ends at the final word.
                For iCount = iWordCount To oCorpus.Count
                    strTempPhrase = String.Empty
                    bIsNotValid = True

                    ' Search for higher than 1 existing phrases (SEO)
                    For iSubCount = iWordCount - 1 To 0 Step -1
                        ' The words are added oldest first. For iWordCount 3 and iCount 5, the
                        ' indices 2, 3 and 4 give words 3 to 5 in their original order.
                        strTempPhrase &= IIf(strTempPhrase > "", " ", String.Empty) & oCorpus(iCount - iSubCount - 1).ToString
                    Next

                    For Each strTempKeyword In oResultsList

                        If Not bIncludeStopWords AndAlso StringAnalyzer.IsStopWord(oCorpus(iCount - 1).ToString) Then
                            bIsNotValid = False
                            Exit For
                        End If

                        If strTempKeyword.ToUpper = strTempPhrase.ToUpper Then
                            bIsNotValid = False
                            Exit For
                        End If
                    Next
                    If bIsNotValid Then
                        If Not bIncludeStopWords Then
                            ' With stop words excluded, a stop word anywhere in the phrase rejects
                            ' it, not only one at the end.
                            If Not StringAnalyzer.HasStopWords(strTempPhrase) Then
                                oResultsList.Add(strTempPhrase.ToLower)
                            Else
                                Continue For
                            End If
                        Else
                            oResultsList.Add(strTempPhrase.ToLower)
                        End If
                    End If
                Next
            Case Else
                Throw New Exception("Density analysis can only be performed on 1-5 word phrases.")
        End Select
        ' This passes the collected candidates to the private overload, which measures each one
        ' and keeps only those within the density range.
        Return StringAnalyzer.GetKeywordDensity(strSourceText, oResultsList, sngMinDensity, sngMaxDensity)
    End Function
    ''' <summary>
    ''' Return Prominence percentile for a given Keyword phrase fromm a given source text.
    ''' </summary>
    ''' <param name="strSourceText"></param>
    ''' <param name="strKeywordPhrase"></param>
    ''' <returns>Float</returns>
    Public Shared Function GetKeywordProminence(ByVal strSourceText As String, ByVal strKeywordPhrase As String) As Single
        Dim oSourceAnalysis As New WordAnalysis
        Dim oKeywordAnalysis As New WordAnalysis
        Dim iCount As Integer
        Dim iWordPosByWC As Integer
        Dim shTemp As Single = 0.0
        Dim shResult As Single = 0.0

        If Not IsNothing(strKeywordPhrase) Then strKeywordPhrase = strKeywordPhrase.Trim

        If strSourceText.Length = 0 Or strKeywordPhrase.Length = 0 Then Return 0

        ' Get word position of search phrase in text.
        iWordPosByWC = GetWordPosByWC(strSourceText, strKeywordPhrase)

        ' A phrase starting at the first word returns 100 at once, whatever its length, with no
        ' averaging over its later words.
        If iWordPosByWC = 1 Then Return 100
        If iWordPosByWC > 1 Then
            oSourceAnalysis = StringAnalyzer.TextToParseObj(strSourceText)
            oKeywordAnalysis = StringAnalyzer.TextToParseObj(strKeywordPhrase)

            shTemp = CalcProminence(oSourceAnalysis.WordCount, iWordPosByWC)
            shResult += shTemp

            ' The result averages the prominence of each word the phrase covers. For 20 words and
            ' a 2-word phrase at word 6, the values 75 and 70 give 72.5.
            For iCount = 1 To oKeywordAnalysis.WordCount - 1
                shTemp = CalcProminence(oSourceAnalysis.WordCount, iWordPosByWC + iCount)
                shResult += shTemp
            Next
            Return shResult / oKeywordAnalysis.WordCount
        End If

        ' A phrase not found (position 0) gives 0.
        Return 0
    End Function
    ''' <summary>
    ''' Return a recommended Integer offset for optimal prominence based on Source Word Count, Keyword Phrase Word Count and Current Prominence Location.
    ''' </summary>
    ''' <param name="intTotalWordCount"></param>
    ''' <param name="intKeywordWordCount"></param>
    ''' <param name="iCurrentProminence"></param>
    ''' <param name="sngRecommendedProminence"></param>
    Public Function GetRecommendedProminenceOffset(ByVal intTotalWordCount As Integer, ByVal intKeywordWordCount As Integer, ByVal iCurrentProminence As Integer, ByVal sngRecommendedProminence As Single) As Integer
        Return Nothing
    End Function
    ''' <summary>
    ''' Return a recommended Integer offset for optimal density. 
    ''' </summary>
    ''' <param name="intKeywordWordCount"></param>
    ''' <param name="iCurrentOccurences"></param>
    ''' <param name="sngRecommendedDensity"></param>
    ''' <remarks>Calculation for Optimal density.
    ''' Required occurences of word in phrase = Round(Ceiling((DifferenceFromRecommendedDensity) / (KeywordPhraseWordCount))),
    ''' So if Ceiling is >0 and Less Than Recommended, then additional keyword phrases must be added to body copy by that Integer sum.
    ''' This function only suggests changes, it does not state where these Integer 'number of phrase' changes should occur.
    ''' </remarks>
    Public Shared Function GetRecommendedDensityOffset(ByVal intTotalWordCount As Integer, ByVal intKeywordWordCount As Integer, ByVal iCurrentOccurences As Integer, ByVal sngRecommendedDensity As Single) As Integer
        Dim iTotalOccurences As Integer = 0
        Dim iDensityDifference As Single = 0
        Dim sngCurrentDensity As Single = 0.0
        Dim sngDensitySplit As Single = 0
        Dim iResult As Integer

        ' Get how much to change density to get the recommended density.
        sngCurrentDensity = (100 / intTotalWordCount) * intKeywordWordCount * iCurrentOccurences
        ' When the current density is above the target this is negative. Ceiling then moves toward
        ' zero, so -1.5 gives -1 and -0.5 gives 0.
        iDensityDifference = sngRecommendedDensity - sngCurrentDensity


        ' Conditional practical rounding of decimal operand to ensure changes produce appreciable change to overall density.
        sngDensitySplit = 100 / intTotalWordCount * intKeywordWordCount

        ' If result is 0.05555555 then result becomes 0.0, therefore eliminating appreciable change.
        ' So if result is less than 1, we Round Up, not down.
        iResult = Math.Ceiling(iDensityDifference / sngDensitySplit)

        Return iResult
    End Function
    ''' <summary>
    ''' Return a Generic.List of DensityResult objects defined for values within min and max density range.
    ''' </summary>
    ''' <param name="strSourceText"></param>
    ''' <param name="oKeywordList"></param>
    ''' <param name="sngDensityMin"></param>
    ''' <param name="sngDensityMax"></param>
    Private Shared Function GetKeywordDensity(ByVal strSourceText As String, ByVal oKeywordList As Generic.List(Of String), ByVal sngDensityMin As Single, ByVal sngDensityMax As Single) As Generic.List(Of DensityResult)
        Dim iCurrentPos As Integer = 0
        Dim oTempAnalysis As New WordAnalysis
        Dim oResult As New WordAnalysis
        Dim strTempSource As String = String.Empty
        Dim strTempKeyword As String = String.Empty
        Dim strKeyword As String
        Dim oDensityResult As DensityResult
        Dim iCount As Integer
        Dim oResults As New Generic.List(Of DensityResult)

        If String.IsNullOrEmpty(strSourceText) Or oKeywordList Is Nothing Then Return Nothing

        oTempAnalysis = TextToParseObj(strSourceText)

        For Each strKeyword In oKeywordList
            If Not String.IsNullOrEmpty(strKeyword) Then
                oDensityResult = New DensityResult
                iCount = 0
                strTempSource = UCase(oTempAnalysis.Keywords)
                oDensityResult.Word = strKeyword
                oResult = TextToParseObj(strKeyword)
                strTempKeyword = UCase(oResult.Keywords)

                iCurrentPos = InStr(strTempSource, strTempKeyword)
                While iCurrentPos > 0
                    iCount += 1
                    ' Keyword list entries are words joined by single spaces, so the raw length
                    ' plus the 1-based position lands on the match's trailing space. With "big
                    ' red" found at 1, the cut is at 8, the same step the other search loops take.
                    strTempSource = strTempSource.Substring(iCurrentPos + strKeyword.Length + WORD_SEPERATOR_TOKEN.Length - 1)
                    iCurrentPos = InStr(strTempSource, strTempKeyword)
                End While

                ' Density is 100 times the phrase's word count times its occurrences, divided by
                ' the source word count. For 200 words and a 2-word phrase found 3 times: 100 /
                ' (200 / 2) * 3 = 3.
                oDensityResult.Density = (100 / (CDbl(oTempAnalysis.WordCount) / oResult.WordCount)) * iCount

                ' Both bounds are inclusive, and results outside them are dropped.
                If oDensityResult.Density >= sngDensityMin And oDensityResult.Density <= sngDensityMax Then
                    oResults.Add(oDensityResult)
                End If
            End If
        Next
        Return oResults
    End Function
    ''' <summary>
    ''' Return density of words as a percentage
    ''' </summary>
    ''' <param name="strSourceText"></param>
    ''' <param name="strKeywordPhrase"></param>
    ''' <returns>Float</returns>
    ''' <remarks>Returns a float percentage value based on the keyword occuring within the source text.</remarks>
    Public Shared Function GetKeywordDensity(ByVal strSourceText As String, ByVal strKeywordPhrase As String) As Single
        Dim iCurrentPos As Integer = 0
        Dim iCount As Integer = 0
        Dim oTempAnalysis As New WordAnalysis
        Dim oResult As New WordAnalysis
        Dim strTempSource As String = String.Empty
        Dim strTempKeyword As String = String.Empty

        If Not IsNothing(strKeywordPhrase) Then strKeywordPhrase = strKeywordPhrase.Trim

        ' A Single function returning Nothing gives 0 here.
        If String.IsNullOrEmpty(strSourceText) Or String.IsNullOrEmpty(strKeywordPhrase) Then Return Nothing

        oTempAnalysis = TextToParseObj(strSourceText)
        oResult = TextToParseObj(strKeywordPhrase)

        strTempSource = UCase(oTempAnalysis.Keywords)
        strTempKeyword = UCase(oResult.Keywords)
        ' A phrase of dividers alone, such as "-", holds no word to find.
        If strTempKeyword = String.Empty Then Return Nothing

        iCurrentPos = InStr(strTempSource, strTempKeyword)
        While iCurrentPos > 0
            iCount += 1
            ' As in GetKeywordFrequency, the cut steps back one space from the end of the padded
            ' match, so adjacent occurrences each count.
            strTempSource = strTempSource.Substring(iCurrentPos - 1 + strTempKeyword.Length - WORD_SEPERATOR_TOKEN.Length)
            iCurrentPos = InStr(strTempSource, strTempKeyword)
        End While
        ' For 200 words and "red car" found 3 times, the result is 100 / (200 / 2) * 3 = 3.
        Return (100 / (CDbl(oTempAnalysis.WordCount) / oResult.WordCount)) * iCount
    End Function
#End Region
#Region "Selective Enums"
    ''' <summary>
    ''' 0 = Parsed duplicated space-delimited version of phrase.
    ''' 1 = Search Engine view of phrase - Space delimited version of phrase.
    ''' </summary>
    Public Enum ParseOutputType As Integer
        ''' <summary>
        ''' This gives " w1 w2 ", matching the Keywords padding. Any value other than the two listed
        ''' makes the first- and last-words functions return an empty string.
        ''' </summary>
        Tokenized = 0
        SearchEngineView = 1
    End Enum
#End Region
End Class
