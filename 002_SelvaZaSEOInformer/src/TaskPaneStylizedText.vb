' Task pane titled Stylized Text that gives its base class a stats table and an ordered list of
' element keys for bold, underlined and italicized text.
Imports System.Windows.Forms

Partial Public Class TaskPaneStylizedText
	Inherits TaskPaneBase

	Sub New()
		Me.InitializeComponent()
	End Sub

	Overrides ReadOnly Property Title() As String
		Get
			Return "Stylized Text"
		End Get
	End Property

	Friend Overrides ReadOnly Property HelpTopic() As String
		Get
			Return "stylized_text_panel"
		End Get
	End Property

	Protected Overrides Function GetLayoutPanel() As System.Windows.Forms.TableLayoutPanel
		Return tblStats
	End Function

	Protected Overrides Function GetElements() As String()
		' Keys come in three style groups, each with word count, keyword frequency and keyword
		' density, and each group follows an empty entry; the bold group follows two.
		Return New String() {"", "", "bold_text_word_count", "bold_text_keyword_frequency", "bold_text_keyword_density", "", "underlined_text_word_count", "underlined_text_keyword_frequency", "underlined_text_keyword_density", "", "italicized_text_word_count", "italicized_text_keyword_frequency", "italicized_text_keyword_density"}
	End Function
End Class
