' Previews sample text: clicking any of 25 text boxes copies its text into TextSized and gives
' TextSized a new Font. The font uses the family named in Form1.ComboBox1, the size in fontSize,
' and bold and italic taken from whether ButtonBold and ButtonItalic are coloured Color.Coral.
' Each handler keeps one order: ReadFontSize must return True, then the style is chosen from the
' two button colours, then the text is copied. fontSize, both buttons' BackColor and
' Form1.ComboBox1 are shared with the rest of the form and are read only at click time, so a
' change there shows on the next click. Apart from ReadFontSize, the handlers write only
' TextSized.Font and TextSized.Text.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are the 25 sample boxes, TextBox34 through TextBox58. WithEvents is what lets the
    ''' Handles clauses below bind. Reassigning one of these fields moves its Click handler from the
    ''' old control to the new one, and a field left as Nothing raises no clicks at all.
    ''' </summary>
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox58 closes the range, so the sample boxes in this part run from 34 to 58 inclusive, 25
    ''' in all, each with exactly one Click handler below.
    ''' </summary>
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shows TextBox34's text in the preview. The final font is one of four style combinations. For
    ''' example, with Bold on, Italic off, fontSize 12 and a family F in the combo, the result is
    ''' New Font(F, 12, Bold), and TextSized then reads whatever TextBox34 holds.
    ''' </summary>
    Private Sub TextBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.Click
        ' Empty or non-numeric text, zero or a negative number ends the click here, before the
        ' preview's font or text is touched. Decimal text is kept, so "10.5" gives 10.5 pt.
        If Not ReadFontSize() Then Return
        ' The toggle state lives only in the button colour. Color equality compares more than the
        ' ARGB value, so a button painted with Color.FromArgb of coral's components would not
        ' match Color.Coral here. Whatever turns a style on has to assign Color.Coral itself.
        If ButtonBold.BackColor = Color.Coral Then
            ' Bold is applied first. When Italic is also coral, the next line replaces this font,
            ' so the bold-only font stays only while Italic is off.
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                ' Italic Or Bold combines the two flags into one FontStyle (Bold 1 plus Italic 2
                ' gives 3), so both toggles on yield a bold italic preview.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            ' This is reached only with Bold off, so Italic is applied alone. The ElseIf keeps it
            ' from also running after the Bold branch.
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' With neither toggle coral, the two-argument constructor gives Regular style,
            ' measured in points like the other branches.
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' The text is copied after the font is set, so it is drawn in the new settings. When
        ' ReadFontSize fails, this line is skipped along with the font, and the previous preview
        ' stays in place.
        TextSized.Text = TextBox34.Text
    End Sub

    ''' <summary>
    ''' Runs the same sequence for TextBox35. Example: with Italic on, Bold off and fontSize 10.5,
    ''' the ElseIf branch builds an italic 10.5 pt font before the text is copied.
    ''' </summary>
    Private Sub TextBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.Click
        ' Nothing after this line runs when ReadFontSize returns False, so TextSized keeps both
        ' its old font and its old text.
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox35.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox36's text. With both toggles off and fontSize 20, control falls through to the
    ''' Else branch and gives a regular 20 pt font in the chosen family.
    ''' </summary>
    Private Sub TextBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox36.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox37's text. With both toggles coral, the Bold branch runs first and its nested
    ''' check then replaces the bold font with a bold italic one.
    ''' </summary>
    Private Sub TextBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                ' This runs only inside the Bold branch, so Italic alone never reaches it.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox37.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox38's text. The family name is read from Form1.ComboBox1 on each click, so
    ''' picking a new family there leaves the preview unchanged until a sample box is clicked again.
    ''' </summary>
    Private Sub TextBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox38.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox39's text. A family name that is not installed does not stop the handler,
    ''' because the Font constructor substitutes a sans-serif family and the preview still updates.
    ''' </summary>
    Private Sub TextBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox39.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox40's text. If the named family does not support the requested style, such as a
    ''' family without a regular face while both toggles are off, the Font constructor throws
    ''' ArgumentException. The text line below is then never reached.
    ''' </summary>
    Private Sub TextBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox40.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox41's text. The style checks depend only on the two buttons, not on which box
    ''' was clicked, so TextBox41 and TextBox34 give identical fonts under identical settings.
    ''' </summary>
    Private Sub TextBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox41.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox42's text. Example: with Bold coral, Italic not coral and fontSize 16, the Bold
    ''' branch sets a bold 16 pt font and the nested Italic check leaves it as is.
    ''' </summary>
    Private Sub TextBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox42.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox43's text. Each click builds a fresh Font object, so clicking the same box
    ''' twice with unchanged settings still assigns a new one.
    ''' </summary>
    Private Sub TextBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox43.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox44's text. TextSized.Text is replaced, not appended, so clicking TextBox44
    ''' after TextBox43 shows only TextBox44's text.
    ''' </summary>
    Private Sub TextBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox44.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox45's text. An empty TextBox45 still sets the font and then clears the preview
    ''' text, because the copy runs whatever the box holds.
    ''' </summary>
    Private Sub TextBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox45.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox46's text. Example: with Italic on, Bold off and fontSize 9, the Bold branch is
    ''' skipped, the ElseIf matches, and the font is italic 9 pt.
    ''' </summary>
    Private Sub TextBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox46.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox47's text. The Bold check comes first, so when Bold is coral the ElseIf is
    ''' skipped regardless of Italic. The nested If is the only place the combined style is built.
    ''' </summary>
    Private Sub TextBox47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox47.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox48's text. Any BackColor other than Color.Coral counts as off, so a button in
    ''' its default colour gives no bold or italic.
    ''' </summary>
    Private Sub TextBox48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox48.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox49's text. Example: with both toggles coral and fontSize 14, the bold 14 pt
    ''' font is set and then replaced by Italic Or Bold at 14 pt.
    ''' </summary>
    Private Sub TextBox49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox49.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox50's text. TextBox50.Text is read at click time, so whatever the box holds at
    ''' that moment is what appears in the preview.
    ''' </summary>
    Private Sub TextBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox50.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox51's text. A size rejected by ReadFontSize leaves the current preview font in
    ''' place, even if the bold or italic toggles have changed since the last click.
    ''' </summary>
    Private Sub TextBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox51.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox52's text. Example: with both toggles off and fontSize 11, the Else branch
    ''' gives a regular 11 pt font.
    ''' </summary>
    Private Sub TextBox52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox52.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox53's text. Handles TextBox53.Click binds this method to that one box only, and
    ''' each other box has its own handler.
    ''' </summary>
    Private Sub TextBox53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox53.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox54's text. Example: with Bold on and fontSize 24, the result is a bold 24 pt
    ''' font, because Italic's nested check fails.
    ''' </summary>
    Private Sub TextBox54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox54.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox55's text, following the same order as the other handlers: size check, then
    ''' font, then text.
    ''' </summary>
    Private Sub TextBox55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox55.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox56's text. The family comes from a control on another form, so the preview
    ''' depends on that form's combo box holding a family name when the click happens.
    ''' </summary>
    Private Sub TextBox56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox56.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox57's text. Example: with Italic on, Bold off and fontSize 18, the ElseIf gives
    ''' an italic 18 pt font.
    ''' </summary>
    Private Sub TextBox57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        TextSized.Text = TextBox57.Text
    End Sub

    ''' <summary>
    ''' Shows TextBox58's text, the last box in the range, with the same style rules as every other
    ''' handler.
    ''' </summary>
    Private Sub TextBox58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.Click
        If Not ReadFontSize() Then Return
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            ' With Bold and Italic both coral, this replaces the bold-only font just set, giving
            ' FontStyle value 3.
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic Or FontStyle.Bold)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            TextSized.Font = New System.Drawing.Font(Form1.ComboBox1.Text, fontSize)
        End If
        ' The copy runs last, so the preview text and its font always change together on a
        ' successful click.
        TextSized.Text = TextBox58.Text
    End Sub

End Class
