''' <summary>
''' Checks how the main window reaches the other windows. ShowListButton opens Form2, which lists
''' the installed families. SelectFontButton copies the chosen family into Form1's combo as its text
''' and only item. ButtonQuit disposes Form1 together with Form2, Form3 and Form4.
''' </summary>
Public Class MainWindowTests
    Inherits FormTestBase

    Private Function OpenList() As Form2
        Forms.Form1.Show()
        Forms.Form1.ShowListButton.PerformClick()
        Return Forms.Form2
    End Function

    <Fact>
    Public Sub TheFontListHoldsTheInstalledFamilies()
        Dim list = OpenList()
        Assert.True(list.Visible)
        Assert.Contains(Family, list.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub ChoosingAFontPutsItIntoTheMainWindowsCombo()
        Dim list = OpenList()
        ' With nothing selected, this click must leave both the combo's text and its items empty.
        list.SelectFontButton.PerformClick()
        Assert.Equal("", Forms.Form1.ComboBox1.Text)
        Assert.Empty(Forms.Form1.ComboBox1.Items)
        list.ListBox1.SelectedItem = Family
        list.SelectFontButton.PerformClick()
        Assert.Equal(Family, Forms.Form1.ComboBox1.Text)
        Assert.Equal({Family}, Forms.Form1.ComboBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub QuitClosesTheMainWindowAndTheOthers()
        Dim main = Forms.Form1
        main.ComboBox1.Text = Family
        main.Show()
        main.ShowListButton.PerformClick()
        main.ButtonChars.PerformClick()
        main.ButtonPrefered.PerformClick()
        ' The windows are captured before quitting, so the checks test these instances rather than
        ' any fresh default ones.
        Dim others As Form() = {Forms.Form2, Forms.Form3, Forms.Form4}
        main.ButtonQuit.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.All(others, Sub(window) Assert.True(window.IsDisposed))
    End Sub
End Class
