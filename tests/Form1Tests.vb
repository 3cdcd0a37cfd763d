Imports System.Reflection
Imports Xunit

' Each test shows the real Form1, so that Form1_Load runs as it does when the program starts.
Public Class Form1Tests
    ''' <summary>
    ''' Shows a new Form1 so its Load handler runs before any assertion; callers wrap the result in
    ''' Using so each test disposes its own window.
    ''' </summary>
    Private Shared Function ShownForm() As LoremIpsumGenerator.Form1
        Dim form As New LoremIpsumGenerator.Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Builds expected output as count copies of line joined by Environment.NewLine with no
    ''' trailing separator, so Lines("a", 3) gives "a", NewLine, "a", NewLine, "a".
    ''' </summary>
    Private Shared Function Lines(line As String, count As Integer) As String
        Return String.Join(Environment.NewLine, Enumerable.Repeat(line, count))
    End Function

    <Fact>
    Public Sub StartFillsTheListsAndSetsTheSlidersAndTheirLabels()
        Using form = ShownForm()
            Assert.Equal({"p", "h1", "h2", "h3", "h4", "h5", "h6", "span"}, form.ComboBoxTags.Items.Cast(Of String)())
            Assert.Equal({"Yes", "No"}, form.ComboBoxInclude.Items.Cast(Of String)())
            ' The arrays are compared element by element, in the order Minimum, Maximum, Value.
            Assert.Equal({1, 50, 1}, {form.TrackBarParagraphs.Minimum, form.TrackBarParagraphs.Maximum, form.TrackBarParagraphs.Value})
            Assert.Equal({1, 200, 10}, {form.TrackBarWords.Minimum, form.TrackBarWords.Maximum, form.TrackBarWords.Value})
            Assert.Equal("1", form.LabelParagraphsValue.Text)
            Assert.Equal("10", form.LabelWordsValue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MovingASliderShowsItsValueInItsLabel()
        Using form = ShownForm()
            For Each slider In {(form.TrackBarParagraphs, form.LabelParagraphsValue), (form.TrackBarWords, form.LabelWordsValue)}
                ' 37 lies inside both ranges (1 to 50 and 1 to 200), so the assignment is valid
                ' for each slider.
                slider.Item1.Value = 37
                ' A user's move raises Scroll through the protected OnScroll.
                GetType(TrackBar).GetMethod("OnScroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(slider.Item1, {EventArgs.Empty})
                Assert.Equal("37", slider.Item2.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GenerateWrapsEachParagraphInTheTagOnlyWhenIncludeHtmlIsYes()
        Using form = ShownForm()
            ' Three paragraphs of five words each; the expected paragraph is the first five words
            ' of the text, "Lorem ipsum dolor sit amet,".
            form.TrackBarParagraphs.Value = 3
            form.TrackBarWords.Value = 5
            form.ComboBoxTags.SelectedItem = "h2"
            form.ComboBoxInclude.SelectedItem = "Yes"
            form.ButtonGenerate.PerformClick()
            Assert.Equal(Lines("<h2>Lorem ipsum dolor sit amet,</h2>", 3), form.TextBoxOutput.Text)

            form.ComboBoxInclude.SelectedItem = "No"
            form.ButtonGenerate.PerformClick()
            Assert.Equal(Lines("Lorem ipsum dolor sit amet,", 3), form.TextBoxOutput.Text)

            ' An index of -1 clears the selection, and the expected output matches the "No" case,
            ' so only "Yes" adds tags.
            form.ComboBoxInclude.SelectedIndex = -1
            form.ButtonGenerate.PerformClick()
            Assert.Equal(Lines("Lorem ipsum dolor sit amet,", 3), form.TextBoxOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MoreWordsThanTheTextHoldsGiveTheWholeTextOncePerParagraph()
        Using form = ShownForm()
            form.TrackBarParagraphs.Value = 2
            ' 200 is the slider's maximum, more than the 119 words the text holds.
            form.TrackBarWords.Value = 200
            form.ButtonGenerate.PerformClick()
            ' StringSplitOptions.None keeps empty pieces, so a trailing newline would give three
            ' entries and fail the length check.
            Dim paragraphs = form.TextBoxOutput.Text.Split({Environment.NewLine}, StringSplitOptions.None)
            Assert.Equal(2, paragraphs.Length)
            Assert.All(paragraphs, Sub(paragraph)
                                       Assert.Equal(119, paragraph.Split(" "c).Length)
                                       Assert.EndsWith("consequat mauris nunc.", paragraph)
                                   End Sub)
        End Using
    End Sub
End Class
