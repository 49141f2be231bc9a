''' <summary>
''' Table of every measure the add-in can report, keyed by SEOElement.Key and filled once in the
''' constructor.
''' </summary>
Public Class SEOElements
    Inherits Dictionary(Of String, SEOElement)

    ''' <summary>
    ''' Each instance fills itself here, so the table is complete as soon as New returns. A second
    ''' instance repeats the whole fill and holds its own newly created SEOElement objects.
    ''' </summary>
    Public Sub New()
        ' Initialize runs before the caller receives the object, so FindForCategory and key
        ' lookups never see a half-filled table. If any Add throws, construction fails and no
        ' instance is returned.
        Initialize()
    End Sub

    ''' <summary>
    ''' Linear scan of all entries that returns an empty list when none match. The result order
    ''' follows the dictionary's enumeration, which Dictionary does not promise to be insertion
    ''' order.
    ''' </summary>
    Public Function FindForCategory(ByVal category As PagePropertyCategory) As List(Of SEOElement)
        ' A new list is built on every call, so a caller can reorder or trim the result without
        ' touching the dictionary. The SEOElement objects in it are the same ones the table holds.
        Dim values As New List(Of SEOElement)
        ' Dictionary's enumerator is a structure. Keeping it in this one local lets MoveNext and
        ' Current advance the same copy. Adding or removing entries during the loop would make
        ' MoveNext throw InvalidOperationException.
        Dim enm As Dictionary(Of String, SEOElement).Enumerator

        enm = Me.GetEnumerator
        ' For an empty table MoveNext returns False at once, the body never runs and the list
        ' created above goes back with no items.
        While enm.MoveNext

            ' Current stays on the same pair until the next MoveNext, so kv.Value here and
            ' enm.Current.Value below are the same element.
            Dim kv As KeyValuePair(Of String, SEOElement) = enm.Current
            ' Each entry carries exactly one category, so a single pass collects a whole group.
            ' For example, FindForCategory(altText) returns four entries: frequency, density, word
            ' count and character count. A category with no registered entries returns an empty
            ' list.
            If kv.Value.PropertyCategory = category Then
                values.Add(enm.Current.Value)
            End If
        End While

        Return values
    End Function

    ''' <summary>
    ''' The element's own Key property becomes the dictionary key, so later lookups by string must
    ''' match what Key returns for that element. Within this class the caller is Initialize.
    ''' </summary>
    Private Sub addElement(ByVal pageProp As SEOElement)
        ' Dictionary.Add throws ArgumentException on a key already present. Every key string
        ' in Initialize must therefore be unique, or construction fails.
        Me.Add(pageProp.Key, pageProp)
    End Sub

    ''' <summary>
    ''' Each entry is filed under one PagePropertyCategory. An entry added here appears wherever
    ''' FindForCategory is asked for that category.
    ''' </summary>
    Private Sub Initialize()
        ' Page issues are all bool flags, one for each condition detected.
        addElement(New SEOElement("all_caps_title", "All Caps Title", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Detects whether or not the page title is in ALL CAPS."))
        ' Keys in page issues carry no section prefix, unlike the groups below, whose keys start
        ' with body_, meta_description_, url_, h1_ and so on.
        addElement(New SEOElement("css_in_separate_file", "CSS in Separate File", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "CSS is referenced in a separate file."))
        addElement(New SEOElement("has_controls", "Has Controls", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "The page contains Java or ActiveX controls."))
        addElement(New SEOElement("has_frames", "Has Frames", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Detects whether or not your page is using frames."))
        addElement(New SEOElement("internal_javascript", "Internal JavaScript", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Detects whether or not VBScript / JavaScript is present in the body of your page."))
        ' JavaScript and VB Script get two separate keys and two separate entries. Each is
        ' therefore found and reported on its own, although both sit in pageIssues.
        addElement(New SEOElement("internal_vbscript", "Internal VB Script", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Detects whether or not VBScript / JavaScript is present in the body of your page."))
        addElement(New SEOElement("keyword_repeats", "Keyword Repeats", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Indicates whether immediate keyword repeats were detected anywhere in the body of the page."))
        addElement(New SEOElement("tiny_text", "Tiny Text", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Indicates whether or not tiny text was detected anywhere in the page body."))
        addElement(New SEOElement("robots_blocking", "Robots Blocking", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Indicates whether or not the page is being blocked by your robots.txt file."))
        addElement(New SEOElement("keyword_contains_stop_words", "Contains Stop Words", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "Indicates whether or not stop words could be found within your optimizaton keyword."))
        ' This is the last page-issue entry. With it, FindForCategory(pageIssues) returns eleven
        ' entries.
        addElement(New SEOElement("special_characters_in_url", "Special Chars in URL", PagePropertyType.bool, PagePropertyCategory.pageIssues, _
         "The URL contains special characters."))

        '-------------START-BODY-------------
        addElement(New SEOElement("body_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.body, _
         "Number of times your keyword appears in a specific section of your page."))
        ' Across every group, frequency, word count, character count and link count entries use
        ' int, while density and prominence use sing, and the flags use bool.
        addElement(New SEOElement("body_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.body, _
         "Ratio of occurrences per total words in the context."))
        addElement(New SEOElement("body_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.body, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        ' Word count is registered for the body, meta, URL, alternate text, heading, title and
        ' emphasis groups. It is not registered for the link-text groups, so
        ' FindForCategory(internalLinks) offers no word count.
        addElement(New SEOElement("body_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.body, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("body_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.body, _
         "Represents the number of characters within the context."))
        ' Only the body group has beginning and end flags, matching Body.KeywordInBeginning
        ' and KeywordInEnd.
        addElement(New SEOElement("body_keyword_in_beginning", "Keyword in Beginning", PagePropertyType.bool, PagePropertyCategory.body, _
         "Indicates whether keyword could be found at the beginning of the page."))
        ' With the two position flags the body group holds seven entries, more than any other
        ' group except page issues.
        addElement(New SEOElement("body_keyword_in_end", "Keyword in End", PagePropertyType.bool, PagePropertyCategory.body, _
         "Indicates whether keyword could be found at the end of the page."))
        '-------------END-BODY-------------

        '-------------START-META DESCRIPTION-------------
        addElement(New SEOElement("meta_description_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.metaDescription, _
         "Ratio of occurrences per total words in the context."))
        ' The meta description group repeats the body's five numeric measures under the
        ' meta_description_ prefix, without the beginning and end flags, so it yields five
        ' entries.
        addElement(New SEOElement("meta_description_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.metaDescription, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("meta_description_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.metaDescription, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("meta_description_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.metaDescription, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("meta_description_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.metaDescription, _
         "Represents the number of characters within the context."))
        '-------------END-META DESCRIPTION-------------

        addElement(New SEOElement("meta_keywords_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.metaKeywords, _
         "Ratio of occurrences per total words in the context."))
        ' Meta keywords reuse the same five numeric suffixes under meta_keywords_ and add one bool
        ' entry below, for six entries in all.
        addElement(New SEOElement("meta_keywords_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.metaKeywords, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("meta_keywords_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.metaKeywords, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("meta_keywords_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.metaKeywords, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("meta_keywords_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.metaKeywords, _
         "Represents the number of characters within the context."))
        ' This is the one mixed-case key. The default string comparer is case-sensitive, so
        ' lookups must spell it exactly as written here.
        addElement(New SEOElement("meta_keywords_InBody", "Meta Keywords in Body Text", PagePropertyType.bool, PagePropertyCategory.metaKeywords, _
         "The number of keywords encountered in the body text."))
        '-------------END-META KEYWORDS-------------

        addElement(New SEOElement("url_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.pageURL, _
         "Ratio of occurrences per total words in the context."))
        ' URL keys use the prefix url_ while the category member is pageURL. Key strings therefore
        ' do not follow the enum member name and cannot be built from it.
        addElement(New SEOElement("url_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.pageURL, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("url_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.pageURL, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("url_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.pageURL, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("url_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.pageURL, _
         "Represents the number of characters within the context."))

        ' Alternate texts have no prominence entry, unlike the body, meta, URL, header and
        ' title groups.
        addElement(New SEOElement("alternate_text_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.altText, _
         "Ratio of occurrences per total words in the context."))
        ' The alternate-text prefix is spelled out as alternate_text_, while the category member
        ' is altText.
        addElement(New SEOElement("alternate_text_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.altText, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("alternate_text_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.altText, _
         "Defines the number of words within the context."))
        ' No emphasis group below has a character count. Indexing the table with
        ' bold_text_character_count throws KeyNotFoundException, while TryGetValue returns False.
        addElement(New SEOElement("alternate_text_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.altText, _
         "Represents the number of characters within the context."))

        '-------------START-HEADER-------------
        '-------------START-H1-H3-------------
        addElement(New SEOElement("h1_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.h1, _
         "Ratio of occurrences per total words in the context."))
        ' Only three heading levels are registered, although Body also holds Headers4.
        addElement(New SEOElement("h1_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.h1, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("h1_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.h1, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("h1_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.h1, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("h1_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.h1, _
         "Represents the number of characters within the context."))

        ' The three heading groups are built alike: five entries each, under the prefixes h1_, h2_
        ' and h3_. FindForCategory(h2) therefore returns the same five measures as h1, for its own
        ' level.
        addElement(New SEOElement("h2_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.h2, _
         "Ratio of occurrences per total words in the context."))
        addElement(New SEOElement("h2_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.h2, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("h2_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.h2, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("h2_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.h2, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("h2_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.h2, _
         "Represents the number of characters within the context."))

        addElement(New SEOElement("h3_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.h3, _
         "Ratio of occurrences per total words in the context."))
        addElement(New SEOElement("h3_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.h3, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("h3_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.h3, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("h3_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.h3, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("h3_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.h3, _
         "Represents the number of characters within the context."))
        '-------------END-H1-H3-------------
        '-------------END-HEADER-------------

        '-------------START-TITLE-------------
        addElement(New SEOElement("title_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.title, _
         "Ratio of occurrences per total words in the context."))
        ' The title group has the five numeric measures plus its own stop-word flag, so
        ' FindForCategory(title) returns six entries, the same count as meta keywords.
        addElement(New SEOElement("title_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.title, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("title_keyword_prominence", "Keyword Prominence", PagePropertyType.sing, PagePropertyCategory.title, _
         "The proximity of your keyword towards the beginning of a specific section of your page."))
        addElement(New SEOElement("title_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.title, _
         "Defines the number of words within the context."))
        addElement(New SEOElement("title_character_count", "Character Count", PagePropertyType.int, PagePropertyCategory.title, _
         "Represents the number of characters within the context."))
        ' The title group alone adds its own stop-word flag, beside the keyword stop-word flag
        ' in page issues.
        addElement(New SEOElement("title_contains_stop_words", "Contains Stop Words", PagePropertyType.bool, PagePropertyCategory.title, _
         "The title contains one or more stopwords."))
        '-------------END-TITLE-------------

        '-------------START-LINKS-------------
        addElement(New SEOElement("internal_link_text_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.internalLinks, _
         "Number of times your keyword appears in a specific section of your page."))
        ' Density is added before frequency here, the reverse of the other groups. Lookups go by
        ' key, so the order of these two calls does not affect them.
        addElement(New SEOElement("internal_link_text_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.internalLinks, _
         "Ratio of occurrences per total words in the context."))

        ' Link-text groups carry only density and frequency. The link counts are in the
        ' linkCount group below.
        addElement(New SEOElement("outbound_link_text_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.outboundLinks, _
         "Number of times your keyword appears in a specific section of your page."))
        ' The key prefixes here are internal_link_text_ and outbound_link_text_, which differ from
        ' the category members internalLinks and outboundLinks.
        addElement(New SEOElement("outbound_link_text_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.outboundLinks, _
         "Ratio of occurrences per total words in the context."))

        ' The three link counts share one category, so FindForCategory(linkCount) returns them
        ' together.
        addElement(New SEOElement("internal_link_count", "Internal", PagePropertyType.int, PagePropertyCategory.linkCount, _
         "The number of links pointing to resources on your site."))
        ' Link counts end in _link_count without _text_, so their keys cannot clash with the
        ' link-text keys above even though all of them start with internal_ or outbound_.
        addElement(New SEOElement("outbound_link_count", "Outbound", PagePropertyType.int, PagePropertyCategory.linkCount, _
         "The number of links pointing to resources external to your site."))
        ' total_link_count is registered as its own int entry. Nothing in this class derives it
        ' from the internal and outbound counts.
        addElement(New SEOElement("total_link_count", "Total", PagePropertyType.int, PagePropertyCategory.linkCount, _
         "The total number of internal/outbound links on the page."))
        '-------------END-LINKS-------------

        '-------------START-BOLD-------------
        addElement(New SEOElement("bold_text_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.boldText, _
         "Ratio of occurrences per total words in the context."))
        ' The emphasis groups register frequency, density and word count, with no character
        ' count or prominence.
        addElement(New SEOElement("bold_text_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.boldText, _
         "Number of times your keyword appears in a specific section of your page."))
        ' The category member is boldText while the key prefix is bold_text_. The same split holds
        ' for underLinedText with underlined_text_ and for italicizedText with italicized_text_.
        addElement(New SEOElement("bold_text_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.boldText, _
         "Defines the number of words within the context."))

        addElement(New SEOElement("underlined_text_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.underLinedText, _
         "Ratio of occurrences per total words in the context."))
        addElement(New SEOElement("underlined_text_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.underLinedText, _
         "Number of times your keyword appears in a specific section of your page."))
        addElement(New SEOElement("underlined_text_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.underLinedText, _
         "Defines the number of words within the context."))

        addElement(New SEOElement("italicized_text_keyword_frequency", "Keyword Frequency", PagePropertyType.int, PagePropertyCategory.italicizedText, _
         "Ratio of occurrences per total words in the context."))
        addElement(New SEOElement("italicized_text_keyword_density", "Keyword Density", PagePropertyType.sing, PagePropertyCategory.italicizedText, _
         "Number of times your keyword appears in a specific section of your page."))
        ' This is the last addElement call. Summing the groups gives 11, 7, 5, 6, 5, 4, three
        ' times 5, 6, 2, 2, 3 and three times 3, so Count is 75 once the constructor has returned.
        addElement(New SEOElement("italicized_text_word_count", "Word Count", PagePropertyType.int, PagePropertyCategory.italicizedText, _
         "Defines the number of words within the context."))
        '-------------END-BOLD-------------
    End Sub
End Class
