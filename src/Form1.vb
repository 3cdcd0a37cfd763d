Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Initialize ComboBox and TrackBar controls
        Dim tagOptions As String() = {"p", "h1", "h2", "h3", "h4", "h5", "h6", "span"}
        Dim includeOptions As String() = {"Yes", "No"}
        ComboBoxTags.Items.AddRange(tagOptions)
        ComboBoxInclude.Items.AddRange(includeOptions)
        TrackBarParagraphs.Value = 1
        TrackBarParagraphs.Minimum = 1
        TrackBarParagraphs.Maximum = 50
        ' TrackBar keeps its default range of 0 to 10 until Minimum and Maximum are set below, and
        ' assigning a Value outside the current range throws, so any start value above 10 must
        ' come after Maximum.
        TrackBarWords.Value = 10
        TrackBarWords.Minimum = 1
        TrackBarWords.Maximum = 200
        ' Scroll fires only when the user moves a slider, not when Value is set in code, so the
        ' labels are filled here once.
        LabelParagraphsValue.Text = TrackBarParagraphs.Value.ToString()
        LabelWordsValue.Text = TrackBarWords.Value.ToString()
    End Sub

    Private Sub TrackBarParagraphs_Scroll(sender As Object, e As EventArgs) Handles TrackBarParagraphs.Scroll
        LabelParagraphsValue.Text = TrackBarParagraphs.Value.ToString()
    End Sub

    Private Sub TrackBarWords_Scroll(sender As Object, e As EventArgs) Handles TrackBarWords.Scroll
        LabelWordsValue.Text = TrackBarWords.Value.ToString()
    End Sub

    Private Sub ButtonGenerate_Click(sender As Object, e As EventArgs) Handles ButtonGenerate.Click
        ' Get the selected options from the UI controls
        Dim numParagraphs As Integer = TrackBarParagraphs.Value
        Dim numWordsPerParagraph As Integer = TrackBarWords.Value
        Dim selectedTag As String = ComboBoxTags.SelectedItem?.ToString()
        ' With no item chosen, SelectedItem is Nothing, which never equals "Yes", and with no tag
        ' chosen there is nothing to wrap in, so either way the output stays unwrapped.
        Dim includeHtml As String = ComboBoxInclude.SelectedItem?.ToString()

        ' Generate the Lorem Ipsum text
        Dim loremIpsumText As String = GenerateLoremIpsum(numParagraphs, selectedTag, includeHtml, numWordsPerParagraph)

        ' Display the generated text in the TextBoxOutput
        TextBoxOutput.Text = loremIpsumText
    End Sub

    Private Function GenerateLoremIpsum(paragraphs As Integer, tag As String, includeHtml As String, wordsPerParagraph As Integer) As String
        ' Generate Lorem Ipsum text based on the user's selections
        Dim loremText As String = "Lorem ipsum dolor sit amet, consectetur adipiscing elit, sed do eiusmod tempor incididunt ut labore et dolore magna aliqua. Diam in arcu cursus euismod quis viverra nibh. Nunc aliquet bibendum enim facilisis gravida neque convallis a cras. Sagittis purus sit amet volutpat Consequat mauris. Duis ultricies lacus sed turpis tincidunt id. Consequat interdum varius sit amet mattis vulputate. Enim sed faucibus turpis in eu. Ridiculus mus mauris vitae ultricies leo integer malesuada nunc vel. Nulla pharetra diam sit amet nisl suscipit. Lobortis elementum nibh tellus molestie nunc non blandit massa enim. Dis parturient montes nascetur ridiculus mus. Justo nec ultrices dui sapien eget. Enim tortor at auctor urna nunc. Dictumst quisque sagittis purus sit amet volutpat consequat mauris nunc."
        Dim generatedText As New List(Of String)

        ' Every paragraph is identical, always taken from the start of the text.
        For i As Integer = 1 To paragraphs
            ' Generate a paragraph with the specified number of words per paragraph
            Dim paragraph As String = GenerateWords(wordsPerParagraph, loremText)

            ' Include HTML tags if selected
            If includeHtml = "Yes" AndAlso tag IsNot Nothing Then
                generatedText.Add($"<{tag}>{paragraph}</{tag}>")
            Else
                generatedText.Add(paragraph)
            End If
        Next

        ' Join the generated paragraphs with line breaks
        Return String.Join(Environment.NewLine, generatedText)
    End Function

    Private Function GenerateWords(numWords As Integer, loremText As String) As String
        ' Generate a specific number of words from the loremText
        Dim words As String() = loremText.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        ' A request beyond the text's word count returns the whole text, so the slider's 200 can
        ' yield fewer words.
        Return If(numWords <= words.Length, String.Join(" ", words.Take(numWords)), String.Join(" ", words))
    End Function

End Class
