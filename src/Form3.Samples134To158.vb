' Each text box numbered 134 to 158 is a sample source for one shared preview box, TextSized:
' clicking a box restyles the preview and copies that box's text into it. Every handler runs the
' same steps in the same order. ReadFontSize must succeed first. Then the back colours of the Bold
' and Italic buttons choose a style, a new Font is built from the family name in Form1.ComboBox1
' at fontSize, and the clicked box's text is copied last. The handlers share state only through
' those controls and fontSize, which they read but never assign, so the preview shows the settings
' as they stood at the latest click.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to each box's Click event; removing
    ''' it from any of these fields makes that handler's Handles clause fail to compile. Adding a
    ''' sample box needs a field here and a handler of the same shape.
    ''' </summary>
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Handler for box 134. Its last line reads TextBox134 by name rather than through sender, so
    ''' if more controls were added to this Handles clause, clicking them would still show box 134's
    ''' text.
    ''' </summary>
    Private Sub TextBox134_Click(sender As Object, e As EventArgs) Handles TextBox134.Click
        ' "12" gives 12 pt and "10.5" gives 10.5 pt. Empty or non-numeric text, or a size of 0 or
        ' less, ends the click here and leaves the preview as it was.
        If Not ReadFontSize() Then Return
        ' Bold counts as on only when the button's BackColor equals Color.Coral.
        ' System.Drawing.Color equality also compares the known-colour identity, so a colour built
        ' with Color.FromArgb to the same RGB values would count as off.
        If ButtonBold.BackColor = Color.Coral Then
            ' With Bold on, this Bold-only font is always built first. When Italic is also on, the
            ' next step replaces it, so the bold-and-italic path creates two fonts per click.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            ' Italic is tested here only inside the Bold branch; Italic on its own is handled by
            ' the ElseIf below.
            If ButtonItalic.BackColor = Color.Coral Then
                ' FontStyle flags combine bitwise: Bold is 1 and Italic is 2, so Bold Or Italic is
                ' 3, which asks for both at once.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            ' Reached only with Bold off, because the outer If has already taken every case where
            ' Bold is on. If the family has no face for the requested style, the Font constructor
            ' throws ArgumentException, and nothing here catches it.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' Leaving out the style argument gives FontStyle.Regular. Any underline or strikeout
            ' carried by TextSized's previous font is dropped here and in the other branches,
            ' because only bold and italic are rebuilt.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' The copy happens after the font is set, whatever the box contains, so each click resets
        ' the preview text to exactly this box's current Text and discards whatever TextSized held
        ' before.
        TextSized.Text = TextBox134.Text
    End Sub

    ''' <summary>
    ''' Same steps as TextBox134_Click, with TextBox135 as the source; only the box named on the
    ''' last line differs. A change to the styling rules must therefore be made in all twenty-five
    ''' handlers alike.
    ''' </summary>
    Private Sub TextBox135_Click(sender As Object, e As EventArgs) Handles TextBox135.Click
        ' A False result returns before any Font is built. This matters because the Font
        ' constructor throws ArgumentException for a size of zero or less.
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox135.Text
    End Sub

    ''' <summary>
    ''' Worked case, Bold Coral and Italic any other colour: the outer test passes and a Bold font
    ''' is set, the inner test fails, and the preview stays bold only.
    ''' </summary>
    Private Sub TextBox136_Click(sender As Object, e As EventArgs) Handles TextBox136.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox136.Text
    End Sub

    ''' <summary>
    ''' Worked case, both buttons Coral: the Bold font is set and then at once replaced by a Bold Or
    ''' Italic font.
    ''' </summary>
    Private Sub TextBox137_Click(sender As Object, e As EventArgs) Handles TextBox137.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox137.Text
    End Sub

    ''' <summary>
    ''' Worked case, only Italic Coral: the outer test fails, the ElseIf passes, and the preview
    ''' gets an Italic font.
    ''' </summary>
    Private Sub TextBox138_Click(sender As Object, e As EventArgs) Handles TextBox138.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox138.Text
    End Sub

    ''' <summary>
    ''' Worked case, neither button Coral: both tests fail, and the Else branch builds a regular
    ''' font at fontSize.
    ''' </summary>
    Private Sub TextBox139_Click(sender As Object, e As EventArgs) Handles TextBox139.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox139.Text
    End Sub

    ''' <summary>
    ''' The Font constructor used here measures size in points by default, so a fontSize of 24 gives
    ''' a 24-point face whose pixel height depends on the display's DPI.
    ''' </summary>
    Private Sub TextBox140_Click(sender As Object, e As EventArgs) Handles TextBox140.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox140.Text
    End Sub

    ''' <summary>
    ''' If the name in Form1.ComboBox1 is not an installed family, the Font constructor substitutes
    ''' a default family instead of throwing, so the preview quietly shows a different face.
    ''' </summary>
    Private Sub TextBox141_Click(sender As Object, e As EventArgs) Handles TextBox141.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox141.Text
    End Sub

    ''' <summary>
    ''' Form1 here is the project's default form instance. A separately constructed Form1 would not
    ''' be the one whose combo box is read.
    ''' </summary>
    Private Sub TextBox142_Click(sender As Object, e As EventArgs) Handles TextBox142.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox142.Text
    End Sub

    ''' <summary>
    ''' The style is decided from the button colours at click time. Changing Bold or Italic later
    ''' leaves the preview as it is until a sample box is clicked again.
    ''' </summary>
    Private Sub TextBox143_Click(sender As Object, e As EventArgs) Handles TextBox143.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox143.Text
    End Sub

    ''' <summary>
    ''' In the same way, choosing a new family in Form1.ComboBox1 has no effect here until the next
    ''' click on a sample box.
    ''' </summary>
    Private Sub TextBox144_Click(sender As Object, e As EventArgs) Handles TextBox144.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox144.Text
    End Sub

    ''' <summary>
    ''' A new Font object is assigned on every click, even when its size, family and style match the
    ''' current one.
    ''' </summary>
    Private Sub TextBox145_Click(sender As Object, e As EventArgs) Handles TextBox145.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox145.Text
    End Sub

    Private Sub TextBox146_Click(sender As Object, e As EventArgs) Handles TextBox146.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox146.Text
    End Sub

    ''' <summary>
    ''' Click is raised by a mouse click on the box. Moving focus into it with the Tab key does not
    ''' raise Click, so tabbing through the samples leaves the preview unchanged.
    ''' </summary>
    Private Sub TextBox147_Click(sender As Object, e As EventArgs) Handles TextBox147.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox147.Text
    End Sub

    ''' <summary>
    ''' The sender and e arguments are unused; the handler knows its box only through the Handles
    ''' clause and the name on its last line.
    ''' </summary>
    Private Sub TextBox148_Click(sender As Object, e As EventArgs) Handles TextBox148.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox148.Text
    End Sub

    ''' <summary>
    ''' The Bold and Italic tests are independent reads, so the four colour combinations map to
    ''' exactly four fonts: Regular, Bold, Italic, and Bold Or Italic.
    ''' </summary>
    Private Sub TextBox149_Click(sender As Object, e As EventArgs) Handles TextBox149.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox149.Text
    End Sub

    Private Sub TextBox150_Click(sender As Object, e As EventArgs) Handles TextBox150.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox150.Text
    End Sub

    ''' <summary>
    ''' Only the exact Coral colour is tested, so no other colour the buttons may take has any
    ''' effect on the chosen style.
    ''' </summary>
    Private Sub TextBox151_Click(sender As Object, e As EventArgs) Handles TextBox151.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox151.Text
    End Sub

    Private Sub TextBox152_Click(sender As Object, e As EventArgs) Handles TextBox152.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox152.Text
    End Sub

    Private Sub TextBox153_Click(sender As Object, e As EventArgs) Handles TextBox153.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox153.Text
    End Sub

    ''' <summary>
    ''' The family name is read again from the combo box for each New Font call, so on the
    ''' bold-and-italic path both fonts use the name current at that moment.
    ''' </summary>
    Private Sub TextBox154_Click(sender As Object, e As EventArgs) Handles TextBox154.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox154.Text
    End Sub

    Private Sub TextBox155_Click(sender As Object, e As EventArgs) Handles TextBox155.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox155.Text
    End Sub

    ''' <summary>
    ''' Keeping the ReadFontSize check as the first statement means an invalid size leaves both the
    ''' preview's font and its text untouched, not just the font.
    ''' </summary>
    Private Sub TextBox156_Click(sender As Object, e As EventArgs) Handles TextBox156.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox156.Text
    End Sub

    Private Sub TextBox157_Click(sender As Object, e As EventArgs) Handles TextBox157.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox157.Text
    End Sub

    ''' <summary>
    ''' Last of the sample handlers. Box 158's Text becomes the preview text after its font is
    ''' applied, as in the others.
    ''' </summary>
    Private Sub TextBox158_Click(sender As Object, e As EventArgs) Handles TextBox158.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox158.Text
    End Sub
End Class
