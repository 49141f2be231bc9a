''' <summary>
''' Gathers the fixed string keys for page checks and text measurements, grouped by page area,
''' together with the list of category labels. Each key's text joins a lowercase area name to a
''' measure name with underscores. Because these are Const members, their text is copied into the
''' code that uses them at compile time, so changing a value means rebuilding that code too.
''' </summary>
Public Class Constants
    ''' <summary>
    ''' These keys name single page checks rather than area measures, so they have no area prefix
    ''' and no measure suffix.
    ''' </summary>
    Public Const allCapsTitle As String = "all_caps_title"
    Public Const cssInSeparateFile As String = "css_in_separate_file"
    Public Const hasControls As String = "has_controls"
    Public Const hasFrames As String = "has_frames"
    Public Const internalJavaScript As String = "internal_javascript"
    Public Const internalVBScript As String = "internal_vbscript"
    Public Const keywordRepeats As String = "keyword_repeats"
    Public Const tinyText As String = "tiny_text"
    Public Const robotsBlocking As String = "robots_blocking"
    Public Const keywordContainsStopWords As String = "keyword_contains_stop_words"
    Public Const specialCharsInURL As String = "special_characters_in_url"

    ''' <summary>
    ''' From here on each group shares one area prefix, and the name endings KWF, KWD, KWP, WC and
    ''' CC match the value endings keyword_frequency, keyword_density, keyword_prominence,
    ''' word_count and character_count.
    ''' </summary>
    Public Const bodyKWF As String = "body_keyword_frequency"
    Public Const bodyKWD As String = "body_keyword_density"
    Public Const bodyKWP As String = "body_keyword_prominence"
    Public Const bodyWC As String = "body_word_count"
    Public Const bodyCC As String = "body_character_count"
    ''' <summary>
    ''' Only the body group has keys for where the keyword sits, at the beginning and at the end.
    ''' </summary>
    Public Const bodyKeywordInBeginning As String = "body_keyword_in_beginning"
    Public Const bodyKeywordInEnd As String = "body_keyword_in_end"

    Public Const metaDescriptionKWF As String = "meta_description_keyword_frequency"
    Public Const metaDescriptionKWD As String = "meta_description_keyword_density"
    Public Const metaDescriptionKWP As String = "meta_description_keyword_prominence"
    Public Const metaDescriptionWC As String = "meta_description_word_count"
    Public Const metaDescriptionCC As String = "meta_description_character_count"

    Public Const metaKeywordsKWF As String = "meta_keywords_keyword_frequency"
    Public Const metaKeywordsKWD As String = "meta_keywords_keyword_density"
    Public Const metaKeywordsKWP As String = "meta_keywords_keyword_prominence"
    Public Const metaKeywordsWC As String = "meta_keywords_word_count"
    Public Const metaKeywordsCC As String = "meta_keywords_character_count"
    ''' <summary>
    ''' This value keeps the capitalised InBody, unlike the all-lowercase values around it, so text
    ''' compared with it must use the same casing.
    ''' </summary>
    Public Const metaKeywordsInBody As String = "meta_keywords_InBody"

    Public Const urlKWF As String = "url_keyword_frequency"
    Public Const urlKWD As String = "url_keyword_density"
    Public Const urlKWP As String = "url_keyword_prominence"
    Public Const urlWC As String = "url_word_count"
    Public Const urlCC As String = "url_character_count"

    ''' <summary>
    ''' This group has no prominence key.
    ''' </summary>
    Public Const alternateTextKWF As String = "alternate_text_keyword_frequency"
    Public Const alternateTextKWD As String = "alternate_text_keyword_density"
    Public Const alternateTextWC As String = "alternate_text_word_count"
    Public Const alternateTextCC As String = "alternate_text_character_count"

    Public Const h1KWF As String = "h1_keyword_frequency"
    Public Const h1KWD As String = "h1_keyword_density"
    Public Const h1KWP As String = "h1_keyword_prominence"
    Public Const h1WC As String = "h1_word_count"
    Public Const h1CC As String = "h1_character_count"

    Public Const h2KWF As String = "h2_keyword_frequency"
    Public Const h2KWD As String = "h2_keyword_density"
    Public Const h2KWP As String = "h2_keyword_prominence"
    Public Const h2WC As String = "h2_word_count"
    Public Const h2CC As String = "h2_character_count"

    Public Const h3KWF As String = "h3_keyword_frequency"
    Public Const h3KWD As String = "h3_keyword_density"
    Public Const h3KWP As String = "h3_keyword_prominence"
    Public Const h3WC As String = "h3_word_count"
    Public Const h3CC As String = "h3_character_count"

    Public Const titleKWF As String = "title_keyword_frequency"
    Public Const titleKWD As String = "title_keyword_density"
    Public Const titleKWP As String = "title_keyword_prominence"
    Public Const titleWC As String = "title_word_count"
    Public Const titleCC As String = "title_character_count"
    ''' <summary>
    ''' This is the title-specific form of keywordContainsStopWords above.
    ''' </summary>
    Public Const titleContainsStopWords As String = "title_contains_stop_words"

    ''' <summary>
    ''' This group lists density before frequency and has no prominence, word or character count
    ''' keys; the three count keys that follow are plain counts with no keyword part.
    ''' </summary>
    Public Const internalLinkTextKWD As String = "internal_link_text_keyword_density"
    Public Const internalLinkTextKWF As String = "internal_link_text_keyword_frequency"
    Public Const outboundLinkTextKWD As String = "outbound_link_text_keyword_density"
    Public Const outboundLinkTextKWF As String = "outbound_link_text_keyword_frequency"
    Public Const internalLinkCount As String = "internal_link_count"
    Public Const outboundLinkCount As String = "outbound_link_count"
    Public Const totalLinkCount As String = "total_link_count"

    ''' <summary>
    ''' The names here begin with body, but the values begin with bold_text, underlined_text and
    ''' italicized_text, so a search for a stored key must use the value rather than the name.
    ''' </summary>
    Public Const bodyBoldKWF As String = "bold_text_keyword_frequency"
    Public Const bodyBoldKWD As String = "bold_text_keyword_density"
    Public Const bodyBoldWC As String = "bold_text_word_count"

    Public Const bodyUnderlinedKWF As String = "underlined_text_keyword_frequency"
    Public Const bodyUnderlinedKWD As String = "underlined_text_keyword_density"
    Public Const bodyUnderlinedWC As String = "underlined_text_word_count"

    Public Const bodyItalicizedKWF As String = "italicized_text_keyword_frequency"
    Public Const bodyItalicizedKWD As String = "italicized_text_keyword_density"
    Public Const bodyItalicizedWC As String = "italicized_text_word_count"

    ''' <summary>
    ''' Builds a new array on each call, so a caller can change its copy without affecting other
    ''' callers; it holds 16 labels in a fixed order that is not alphabetical.
    ''' </summary>
    Public Shared Function CategoryNames() As String()
        Return New String() {"Body", "Image Alt Text", _
                            "Internal Link Text", "Outbound Link Text", "Link Count", "Meta Description", _
                            "Meta Keywords", "Page Issues", "Page URL", "H1 Headings", _
                            "H2 Headings", "H3 Headings", "Bold Text", "Underlined Text", _
                            "Italicized Text", "Page Title"}
    End Function

End Class
