''' <summary>
''' Each test reaches the chart the way a user would, through OpenChart: it sets the family on
''' Form1, shows Form1 and clicks ButtonChars. The tests then set a size in chart.ComboBox1, press
''' the style toggles, click sample boxes and check the text and Font of TextSized. Size and style
''' are set before a sample is clicked because the click handlers read them at click time.
''' </summary>
Public Class Form3Tests
    Inherits FormTestBase

    ''' <summary>
    ''' The family is written before ButtonChars is clicked, and the first test expects the opened
    ''' samples to carry that family at 11.25 pt.
    ''' </summary>
    Private Function OpenChart() As Form3
        Forms.Form1.ComboBox1.Text = Family
        Forms.Form1.Show()
        Forms.Form1.ButtonChars.PerformClick()
        Return Forms.Form3
    End Function

    <Fact>
    Public Sub OpeningTheChartGivesTheSamplesTheFamilyChosenOnTheMainWindow()
        Dim chart = OpenChart()
        Assert.True(chart.Visible)
        For Each box In {chart.TextBox1, chart.TextBox60, chart.TextBox120, chart.TextBox187}
            AssertFont(Family, 11.25F, FontStyle.Regular, box.Font)
        Next
    End Sub

    <Theory>
    <InlineData("TextBox5")>
    <InlineData("TextBox20")>
    <InlineData("TextBox120")>
    <InlineData("TextBox140")>
    <InlineData("TextBox170")>
    <InlineData("TextBox186")>
    Public Sub ClickingASampleShowsItInThePreviewAtTheComboSize(name As String)
        Dim chart = OpenChart()
        ' A fractional size checks that the handlers parse into a Single; "10.5" must give 10.5
        ' pt, not 10 or 11.
        chart.ComboBox1.Text = "10.5"
        Dim box = chart.Controls(name)
        Click(box)
        Assert.Equal(box.Text, chart.TextSized.Text)
        AssertFont(Family, 10.5F, FontStyle.Regular, chart.TextSized.Font)
    End Sub

    <Fact>
    Public Sub ANewSizeInTheComboResizesThePreview()
        Dim chart = OpenChart()
        ' The click loads the preview text first, so the size changes below have to restyle
        ' TextSized with no further sample click.
        Click(chart.TextBox30)
        chart.ComboBox1.SelectedItem = "36"
        AssertFont(Family, 36, FontStyle.Regular, chart.TextSized.Font)
        chart.ComboBox1.SelectedItem = "10.5"
        AssertFont(Family, 10.5F, FontStyle.Regular, chart.TextSized.Font)
    End Sub

    <Fact>
    Public Sub BoldAndItalicToggleTheSamplesAndThePreviewAndKeepEachOther()
        Dim chart = OpenChart()
        chart.ComboBox1.Text = "20"
        Click(chart.TextBox2)
        AssertStyleToggles(chart.ButtonBold, chart.ButtonItalic,
            Sub(style)
                AssertFont(Family, 11.25F, style, chart.TextBox2.Font)
                AssertFont(Family, 20, style, chart.TextSized.Font)
            End Sub)
        ' Regular is expected here, so both toggles must be off once AssertStyleToggles returns.
        Click(chart.TextBox150)
        AssertFont(Family, 20, FontStyle.Regular, chart.TextSized.Font)
    End Sub

    <Fact>
    Public Sub AStyleChosenBeforeTheClickShapesThePreview()
        Dim chart = OpenChart()
        chart.ComboBox1.Text = "16"
        chart.ButtonBold.PerformClick()
        chart.ButtonItalic.PerformClick()
        Click(chart.TextBox115)
        AssertFont(Family, 16, FontStyle.Bold Or FontStyle.Italic, chart.TextSized.Font)
        ' This turns bold off and leaves italic on, so the next click takes the italic-only branch
        ' of the handler.
        chart.ButtonBold.PerformClick()
        Click(chart.TextBox165)
        AssertFont(Family, 16, FontStyle.Italic, chart.TextSized.Font)
    End Sub

    <Fact>
    Public Sub WhiteOnDarkTogglesThePreviewColours()
        Dim chart = OpenChart()
        AssertWhiteOnDarkToggles(chart.NegaButton, chart.TextSized)
    End Sub

    <Fact>
    Public Sub ChangedFontReappliesTheFamilyAndClearsTheToggles()
        Dim chart = OpenChart()
        chart.ButtonBold.PerformClick()
        chart.ButtonItalic.PerformClick()
        Forms.Form1.ComboBox1.Text = OtherFamily
        chart.ButtonChangedFont.PerformClick()
        AssertFont(OtherFamily, 11.25F, FontStyle.Regular, chart.TextBox100.Font)
        ' The toggle state lives only in BackColor, so anything other than Coral counts as off.
        Assert.NotEqual(Color.Coral, chart.ButtonBold.BackColor)
        Assert.NotEqual(Color.Coral, chart.ButtonItalic.BackColor)
        Click(chart.TextBox100)
        Assert.Equal(FontStyle.Regular, chart.TextSized.Font.Style)
    End Sub

    <Fact>
    Public Sub CloseClosesTheChart()
        Dim chart = OpenChart()
        chart.ButtonClose.PerformClick()
        Assert.True(chart.IsDisposed)
    End Sub

    <Theory>
    <InlineData("大")>
    <InlineData("")>
    <InlineData("0")>
    Public Sub ASizeThatIsNoPositiveNumberLeavesThePreviewAsItWas(size As String)
        Dim chart = OpenChart()
        chart.ComboBox1.Text = "24"
        Click(chart.TextBox9)
        ' "大", "" and "0" each make ReadFontSize return False, so every click below must leave
        ' TextSized as TextBox9 left it at 24 pt.
        chart.ComboBox1.Text = size
        For Each name In {"TextBox5", "TextBox20", "TextBox40", "TextBox70", "TextBox90", "TextBox125", "TextBox140", "TextBox170", "TextBox186"}
            Click(chart.Controls(name))
        Next
        ' The expected result is 24 pt bold, so the bold toggle must apply the size kept from the
        ' last valid read.
        chart.ButtonBold.PerformClick()
        Assert.Equal(chart.TextBox9.Text, chart.TextSized.Text)
        AssertFont(Family, 24, FontStyle.Bold, chart.TextSized.Font)
    End Sub
End Class
