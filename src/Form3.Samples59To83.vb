Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Character cells. Each one's click handler below copies that cell's Text into TextSized.
    ''' </summary>
    Friend WithEvents TextBox59 As TextBox
    ''' <summary>
    ''' The field is declared WithEvents, so the Handles clause of its click handler follows
    ''' whatever TextBox the field holds. Assigning a different TextBox to the field moves the
    ''' handler to that control, and setting the field to Nothing detaches the handler.
    ''' </summary>
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents TextBox70 As TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or change these cells. A cell's Text
    ''' may therefore differ from its designer value by the time its click handler copies it.
    ''' </summary>
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents TextBox82 As TextBox
    ''' <summary>
    ''' This is the last of the 25 cells in this range, TextBox59 through TextBox83. Each cell has
    ''' exactly one handler below, and no two cells share a handler.
    ''' </summary>
    Friend WithEvents TextBox83 As TextBox

    ''' <summary>
    ''' Rebuilds the preview font from the current size, family and toggles, then shows this cell's
    ''' text. The family name is read from ComboBox1 on the Form1 default instance, so that form's
    ''' selection governs every preview here.
    ''' </summary>
    Private Sub TextBox59_Click(sender As Object, e As EventArgs) Handles TextBox59.Click
        ' "14" gives 14 pt and "10.5" gives 10.5 pt. Empty or non-numeric text, or a size of 0 or
        ' below, ends the click here, before anything in the preview changes.
        If Not ReadFontSize() Then Return

        ' With bold on, a bold font is set first and replaced by Bold Or Italic if italic is also
        ' on. So the both-on case is handled inside this branch, and the ElseIf below covers only
        ' italic without bold.
        If ButtonBold.BackColor = Color.Coral Then
            ' The three-argument Font overload measures fontSize in points. When it is given a
            ' family name that is not installed, it substitutes a default family instead of
            ' throwing, so an unknown name from Form1's combo box still gives a preview.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            ' Example: with size text "12" and both toggles Coral, the statement above builds a 12
            ' pt Bold font. This test then passes, and the next statement replaces it with style 3
            ' (Bold 1 Or Italic 2), leaving TextSized with a 12 pt bold italic font.
            If ButtonItalic.BackColor = Color.Coral Then
                ' Overrides the bold-only font from the line above. The style flags combine
                ' bitwise.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            ' Reached only when bold is off.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' Neither toggle is on, so this overload gives FontStyle.Regular.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' Runs only after a font was built. If a Font call throws, both the font
        ' and the text stay as they were after the previous click.
        TextSized.Text = TextBox59.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox60.
    ''' </summary>
    Private Sub TextBox60_Click(sender As Object, e As EventArgs) Handles TextBox60.Click
        ' The size check is the only guard in the handler, and the cell's own Text is never
        ' tested. An empty cell therefore passes, gets the new font, and blanks the preview text.
        If Not ReadFontSize() Then Return

        ' The toggle test is equality with the named color Coral. System.Drawing.Color equality
        ' also compares a color's name, so a BackColor built with Color.FromArgb from the same
        ' ARGB value counts as off here.
        If ButtonBold.BackColor = Color.Coral Then
            ' Example: with size text "8" and only bold on, this branch runs and the italic test
            ' below fails, so the preview keeps this 8 pt Bold font.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            ' Example: with size text "16", bold off and italic on, the bold test fails and this
            ' branch gives a 16 pt font of style 2, Italic alone.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' The whole Text of the cell is copied, not a single character. A cell holding several
        ' characters previews all of them in the new font.
        TextSized.Text = TextBox60.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox61.
    ''' </summary>
    Private Sub TextBox61_Click(sender As Object, e As EventArgs) Handles TextBox61.Click
        ' Every branch reads fontSize only after this check returns True, so all Font calls in one
        ' click use the same size.
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' ComboBox1.Text is read again in each Font call. The calls in one click run in
            ' sequence on the UI thread, so they all get the same family name.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' The handler ignores sender and reads TextBox61 by name. Wiring another control's Click
        ' to this handler would still preview TextBox61's text.
        TextSized.Text = TextBox61.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox62.
    ''' </summary>
    Private Sub TextBox62_Click(sender As Object, e As EventArgs) Handles TextBox62.Click
        ' A mouse click inside the box raises Click, but moving focus into the box with Tab does
        ' not. Keyboard navigation alone leaves the preview unchanged.
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' Form1 here is the Visual Basic default instance. If that form has not been created
            ' yet, this reference creates it, and the family name then comes from that new
            ' instance's combo box.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox62.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox63.
    ''' </summary>
    Private Sub TextBox63_Click(sender As Object, e As EventArgs) Handles TextBox63.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' If the chosen family has no bold face, the Font constructor can throw
            ' ArgumentException for this style. The handler then stops before its Text assignment.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' Text is assigned only after one of the four font branches has finished. The preview
        ' therefore never receives this cell's text on a click whose font construction threw.
        TextSized.Text = TextBox63.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox64.
    ''' </summary>
    Private Sub TextBox64_Click(sender As Object, e As EventArgs) Handles TextBox64.Click
        If Not ReadFontSize() Then Return

        ' The four toggle combinations map as follows: both off gives Regular (0), italic only
        ' gives Italic (2), bold only gives Bold (1), and both on gives Bold Or Italic (3). Two of
        ' the four are handled inside this If.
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
        TextSized.Text = TextBox64.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox65.
    ''' </summary>
    Private Sub TextBox65_Click(sender As Object, e As EventArgs) Handles TextBox65.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                ' Bold Or Italic is a bitwise Or of FontStyle flags with the result 3. Adding
                ' another style, such as Underline, would need a further Or in each branch of
                ' every handler in this range.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' All 25 handlers in this range share this body and differ only in the cell they read. Any
        ' change to the style rules has to be made in each of them, or the cells will preview
        ' differently.
        TextSized.Text = TextBox65.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox66.
    ''' </summary>
    Private Sub TextBox66_Click(sender As Object, e As EventArgs) Handles TextBox66.Click
        ' The size guard comes first, so a bad size leaves the preview untouched whichever toggles
        ' are on.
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
        TextSized.Text = TextBox66.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox67.
    ''' </summary>
    Private Sub TextBox67_Click(sender As Object, e As EventArgs) Handles TextBox67.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' ComboBox.Text is whatever text the combo currently shows, and it is passed to Font
            ' unchanged, with no trimming or matching against installed families.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox67.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox68.
    ''' </summary>
    Private Sub TextBox68_Click(sender As Object, e As EventArgs) Handles TextBox68.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' With both toggles off, this two-argument overload gives FontStyle.Regular in points.
            ' Underline and Strikeout are never requested by any branch, so only bold and italic
            ' ever reach the preview.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox68.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox69.
    ''' </summary>
    Private Sub TextBox69_Click(sender As Object, e As EventArgs) Handles TextBox69.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' Example: with size text "24", bold on and italic off, this font is 24 pt Bold. The
            ' nested test below fails, so this font stays.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox69.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox70.
    ''' </summary>
    Private Sub TextBox70_Click(sender As Object, e As EventArgs) Handles TextBox70.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            ' A button's BackColor that is anything other than Coral, including its default color,
            ' counts as off in these tests.
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox70.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox71.
    ''' </summary>
    Private Sub TextBox71_Click(sender As Object, e As EventArgs) Handles TextBox71.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            ' Example: with size text "9" and only italic on, this branch gives a 9 pt Italic
            ' font. The bold branch's fonts are never built on this path.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox71.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox72.
    ''' </summary>
    Private Sub TextBox72_Click(sender As Object, e As EventArgs) Handles TextBox72.Click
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
        TextSized.Text = TextBox72.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox73.
    ''' </summary>
    Private Sub TextBox73_Click(sender As Object, e As EventArgs) Handles TextBox73.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                ' In the both-on case, TextSized briefly holds the bold-only font before this
                ' assignment replaces it. Each assignment is a separate Font object built from the
                ' same family and size.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox73.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox74.
    ''' </summary>
    Private Sub TextBox74_Click(sender As Object, e As EventArgs) Handles TextBox74.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                ' ButtonItalic is tested here only after bold has passed. When bold is on, the
                ' italic test in the ElseIf is never evaluated.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox74.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox75.
    ''' </summary>
    Private Sub TextBox75_Click(sender As Object, e As EventArgs) Handles TextBox75.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' Example: with size text "11" and neither button Coral, both tests fail and the
            ' preview becomes 11 pt Regular in the family shown by Form1's combo box.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox75.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox76.
    ''' </summary>
    Private Sub TextBox76_Click(sender As Object, e As EventArgs) Handles TextBox76.Click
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
        TextSized.Text = TextBox76.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox77.
    ''' </summary>
    Private Sub TextBox77_Click(sender As Object, e As EventArgs) Handles TextBox77.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' Both toggle colors are read at click time and no style is stored between clicks. The
            ' style built here always matches the buttons as they are when this cell is clicked.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox77.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox78.
    ''' </summary>
    Private Sub TextBox78_Click(sender As Object, e As EventArgs) Handles TextBox78.Click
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
        TextSized.Text = TextBox78.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox79.
    ''' </summary>
    Private Sub TextBox79_Click(sender As Object, e As EventArgs) Handles TextBox79.Click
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
        TextSized.Text = TextBox79.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox80.
    ''' </summary>
    Private Sub TextBox80_Click(sender As Object, e As EventArgs) Handles TextBox80.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' The bold test does not depend on the italic button, so bold alone and bold with
            ' italic both start from this Bold font.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox80.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox81.
    ''' </summary>
    Private Sub TextBox81_Click(sender As Object, e As EventArgs) Handles TextBox81.Click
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
        ' The text is copied after the font is set, and the copy is made once per click. Editing
        ' the cell afterwards does not change the preview until the cell is clicked again.
        TextSized.Text = TextBox81.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox82.
    ''' </summary>
    Private Sub TextBox82_Click(sender As Object, e As EventArgs) Handles TextBox82.Click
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
        TextSized.Text = TextBox82.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox59_Click, previewing TextBox83.
    ''' </summary>
    Private Sub TextBox83_Click(sender As Object, e As EventArgs) Handles TextBox83.Click
        ' The size is read fresh on every click, so the size text can be changed between clicks
        ' without any other step.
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
        ' This cell's Text replaces whatever the preview showed, even when the previous click came
        ' from a different cell.
        TextSized.Text = TextBox83.Text
    End Sub
End Class
