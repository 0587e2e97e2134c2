''' <summary>
''' Checks the window that Form1's ButtonPrefered opens. Display picks Family in Form1, opens the
''' window, types Sample and presses ButtonPreferedDisp, and each test works on the window it
''' returns. The tests check that the text is shown in that family at 24 points, that the size
''' buttons keep bold and italic, and that the style buttons toggle each other independently. They
''' also check that the style buttons do nothing before a display, and that the colour and close
''' buttons work.
''' </summary>
Public Class Form4Tests
    Inherits FormTestBase

    Private Const Sample As String = "あア亜Ag"

    ''' <summary>
    ''' Order matters: the family is set in Form1 before ButtonPrefered is clicked, and the sample
    ''' is typed before ButtonPreferedDisp, because the tests expect the displayed text and font to
    ''' match these values.
    ''' </summary>
    Private Function Display() As Form4
        Forms.Form1.ComboBox1.Text = Family
        Forms.Form1.Show()
        Forms.Form1.ButtonPrefered.PerformClick()
        Dim window = Forms.Form4
        window.ComboBox1.Text = Sample
        window.ButtonPreferedDisp.PerformClick()
        Return window
    End Function

    <Fact>
    Public Sub DisplayShowsTheTypedTextInTheChosenFamilyAtPrintSize()
        Dim window = Display()
        Assert.True(window.Visible)
        Assert.Equal(Sample, window.TextBox1.Text)
        AssertFont(Family, 24, FontStyle.Regular, window.TextBox1.Font)
        Assert.Contains(Sample, window.ComboBox1.Items.Cast(Of String)())
        Assert.Equal(Color.Coral, window.ButtonPrDispPrint.BackColor)
    End Sub

    <Fact>
    Public Sub TheSizeButtonsKeepBoldAndItalic()
        Dim window = Display()
        window.ButtonBoldPrefered.PerformClick()
        window.ButtonItalicPrefered.PerformClick()
        ' Each tuple pairs a size button with its expected point size; the 10pt button gives 10.5
        ' points, and each clicked button turns Coral.
        For Each [step] In {(window.ButtonPrDisp9pt, 9.0F), (window.ButtonPrDisp10pt, 10.5F), (window.ButtonPrDispPrint, 24.0F)}
            [step].Item1.PerformClick()
            AssertFont(Family, [step].Item2, FontStyle.Bold Or FontStyle.Italic, window.TextBox1.Font)
            Assert.Equal(Color.Coral, [step].Item1.BackColor)
        Next
        ' Turning italic off and then picking 9 points leaves 9-point Bold; turning bold off too
        ' and going back to print size leaves 24-point Regular.
        window.ButtonItalicPrefered.PerformClick()
        window.ButtonPrDisp9pt.PerformClick()
        AssertFont(Family, 9, FontStyle.Bold, window.TextBox1.Font)
        window.ButtonBoldPrefered.PerformClick()
        window.ButtonPrDispPrint.PerformClick()
        AssertFont(Family, 24, FontStyle.Regular, window.TextBox1.Font)
    End Sub

    <Fact>
    Public Sub BoldAndItalicToggleAtTheHeldSizeAndKeepEachOther()
        Dim window = Display()
        window.ButtonPrDisp10pt.PerformClick()
        AssertStyleToggles(window.ButtonBoldPrefered, window.ButtonItalicPrefered,
            Sub(style) AssertFont(Family, 10.5F, style, window.TextBox1.Font))
    End Sub

    <Fact>
    Public Sub BoldAndItalicBeforeAnyDisplayDoNothing()
        ' The window is opened but nothing is displayed, so the style buttons should not turn
        ' Coral.
        Forms.Form1.Show()
        Forms.Form1.ButtonPrefered.PerformClick()
        Dim window = Forms.Form4
        window.ButtonBoldPrefered.PerformClick()
        window.ButtonItalicPrefered.PerformClick()
        Assert.NotEqual(Color.Coral, window.ButtonBoldPrefered.BackColor)
        Assert.NotEqual(Color.Coral, window.ButtonItalicPrefered.BackColor)
    End Sub

    <Fact>
    Public Sub WhiteOnDarkTogglesTheDisplayColours()
        Dim window = Display()
        AssertWhiteOnDarkToggles(window.NegaButtonPrefered, window.TextBox1)
    End Sub

    <Fact>
    Public Sub CloseClosesTheWindow()
        Dim window = Display()
        window.ButtonClose.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub
End Class
