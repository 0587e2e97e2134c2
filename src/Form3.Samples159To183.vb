' Shows the text of whichever sample box is clicked in the TextSized preview, using the font
' family named by Form1.ComboBox1, the size that ReadFontSize reads into the shared fontSize
' field, and a style taken from the bold and italic buttons. Those buttons carry their on/off
' state in their BackColor, where Coral means on, and these handlers only read that color. Every
' handler runs the same steps in the same order: validate the size, build and assign the font,
' then copy the text. ReadFontSize must come first because the Font constructors read fontSize,
' and a failed read returns before TextSized is touched.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind Click to these fields; without it,
    ''' the handler that names a field in its Handles clause does not compile.
    ''' </summary>
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A field left Nothing raises no Click, so the handler for that field never runs.
    ''' </summary>
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Style comes from two independent flags, so there are four outcomes: bold, italic, both, or
    ''' neither, each built as a fresh Font from the same family and size.
    ''' </summary>
    Private Sub TextBox159_Click(sender As Object, e As EventArgs) Handles TextBox159.Click
        ' "12" gives 12 pt and "10.5" gives 10.5 pt. Empty or non-numeric text, or a size of zero
        ' or less, ends the click before any font is built.
        If Not ReadFontSize() Then Return

        ' Only the exact Coral color counts as on; any other BackColor, including the control's
        ' default, takes the Else branch.
        If ButtonBold.BackColor = Color.Coral Then
            ' This bold font is assigned even when italic is also on; the nested test then
            ' replaces it, so the preview ends with both flags. If that second constructor throws,
            ' the bold font stays on TextSized.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                ' Or combines the two flags, Bold (1) and Italic (2), into 3.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            ' Reached only with bold off, so italic here means italic alone.
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                ' The two-argument constructor gives FontStyle.Regular, so with neither button
                ' Coral any earlier bold or italic on the preview is cleared.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        ' The text is copied last. If a Font constructor above throws, the
        ' preview keeps its previous text.
        TextSized.Text = TextBox159.Text
    End Sub


    ''' <summary>
    ''' Example: size text "14", bold Coral, italic not Coral. ReadFontSize succeeds, the outer test
    ''' builds a 14 pt bold font, the nested test fails, and TextSized shows TextBox160's text in
    ''' that font.
    ''' </summary>
    Private Sub TextBox160_Click(sender As Object, e As EventArgs) Handles TextBox160.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            ' Form1 is reached through its Visual Basic default instance, so the family is
            ' whatever ComboBox1 holds at the moment of the click, read once per constructor call.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        ' The text is copied exactly as typed; an empty box gives an empty preview in the new
        ' font.
        TextSized.Text = TextBox160.Text
    End Sub

    ''' <summary>
    ''' Example: size "9", bold off, italic Coral. The outer test fails, the Else branch picks
    ''' italic, and the preview shows TextBox161's text in 9 pt italic.
    ''' </summary>
    Private Sub TextBox161_Click(sender As Object, e As EventArgs) Handles TextBox161.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox161.Text
    End Sub

    ''' <summary>
    ''' Example: size "10.5", both buttons Coral. A 10.5 pt bold font is built and assigned, then
    ''' replaced by a 10.5 pt font whose style is Bold Or Italic, value 3.
    ''' </summary>
    Private Sub TextBox162_Click(sender As Object, e As EventArgs) Handles TextBox162.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox162.Text
    End Sub

    ''' <summary>
    ''' Example: size "20", neither button Coral. Both tests fail, and a regular 20 pt font is used
    ''' for TextBox163's text.
    ''' </summary>
    Private Sub TextBox163_Click(sender As Object, e As EventArgs) Handles TextBox163.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox163.Text
    End Sub

    ''' <summary>
    ''' Example: size text "abc". ReadFontSize returns False, the handler returns at once, and
    ''' TextSized keeps its old font and text, so the click appears to do nothing.
    ''' </summary>
    Private Sub TextBox164_Click(sender As Object, e As EventArgs) Handles TextBox164.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox164.Text
    End Sub

    ''' <summary>
    ''' A size of "0" stops the handler the same way as non-numeric text; no style branch runs and
    ''' TextBox165's text is not copied.
    ''' </summary>
    Private Sub TextBox165_Click(sender As Object, e As EventArgs) Handles TextBox165.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox165.Text
    End Sub

    ''' <summary>
    ''' Every handler here writes to the same TextSized, so the last box clicked decides what the
    ''' preview shows; these handlers keep no record of which box that was.
    ''' </summary>
    Private Sub TextBox166_Click(sender As Object, e As EventArgs) Handles TextBox166.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox166.Text
    End Sub

    ''' <summary>
    ''' fontSize is read only after ReadFontSize has refreshed it, so each click uses the size text
    ''' current at that moment, not the size from an earlier click.
    ''' </summary>
    Private Sub TextBox167_Click(sender As Object, e As EventArgs) Handles TextBox167.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox167.Text
    End Sub

    ''' <summary>
    ''' Example: bold Coral, italic Coral, size "8". The final font is 8 pt bold italic; the order
    ''' in which the two flags are tested does not change the result, because the nested test covers
    ''' the pair.
    ''' </summary>
    Private Sub TextBox168_Click(sender As Object, e As EventArgs) Handles TextBox168.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox168.Text
    End Sub

    ''' <summary>
    ''' Family, size and style all come from state read at click time: ComboBox1's text, fontSize
    ''' and the two BackColors. The four constructors differ only in their style argument.
    ''' </summary>
    Private Sub TextBox169_Click(sender As Object, e As EventArgs) Handles TextBox169.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox169.Text
    End Sub

    ''' <summary>
    ''' Example: size "72", bold off, italic off. The preview takes a regular 72 pt font and shows
    ''' TextBox170's text.
    ''' </summary>
    Private Sub TextBox170_Click(sender As Object, e As EventArgs) Handles TextBox170.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox170.Text
    End Sub

    ''' <summary>
    ''' The handler reads neither sender nor e; the source text is taken from TextBox171 by name, so
    ''' the handler stays tied to that one box.
    ''' </summary>
    Private Sub TextBox171_Click(sender As Object, e As EventArgs) Handles TextBox171.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox171.Text
    End Sub

    ''' <summary>
    ''' Example: size "11", only bold Coral. The result is 11 pt bold, and TextBox172's text
    ''' replaces whatever another box had put in the preview.
    ''' </summary>
    Private Sub TextBox172_Click(sender As Object, e As EventArgs) Handles TextBox172.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox172.Text
    End Sub

    ''' <summary>
    ''' Example: size "-5". ReadFontSize rejects it, as it does any size of zero or less, so
    ''' clicking TextBox173 leaves the preview unchanged.
    ''' </summary>
    Private Sub TextBox173_Click(sender As Object, e As EventArgs) Handles TextBox173.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox173.Text
    End Sub

    ''' <summary>
    ''' Example: size "16", only italic Coral. The result is 16 pt italic for TextBox174's text.
    ''' </summary>
    Private Sub TextBox174_Click(sender As Object, e As EventArgs) Handles TextBox174.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox174.Text
    End Sub

    ''' <summary>
    ''' A handler for another sample box needs this whole body with only the Handles field and the
    ''' copied box changed; if the copied box pointed at a different field, the preview would show
    ''' the wrong text.
    ''' </summary>
    Private Sub TextBox175_Click(sender As Object, e As EventArgs) Handles TextBox175.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox175.Text
    End Sub

    ''' <summary>
    ''' Example: size "24", both buttons Coral. The result is a 24 pt font with style Bold Or Italic
    ''' for TextBox176's text.
    ''' </summary>
    Private Sub TextBox176_Click(sender As Object, e As EventArgs) Handles TextBox176.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox176.Text
    End Sub

    ''' <summary>
    ''' Example: size "7.5", neither button Coral. The result is 7.5 pt regular for TextBox177.
    ''' </summary>
    Private Sub TextBox177_Click(sender As Object, e As EventArgs) Handles TextBox177.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox177.Text
    End Sub

    ''' <summary>
    ''' Example: empty size text. ReadFontSize fails, so TextBox178's text never reaches the
    ''' preview.
    ''' </summary>
    Private Sub TextBox178_Click(sender As Object, e As EventArgs) Handles TextBox178.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox178.Text
    End Sub

    ''' <summary>
    ''' Example: size "13", bold Coral, italic off. The result is 13 pt bold for TextBox179's text.
    ''' </summary>
    Private Sub TextBox179_Click(sender As Object, e As EventArgs) Handles TextBox179.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox179.Text
    End Sub

    ''' <summary>
    ''' Example: italic Coral, bold off, size "15". The result is 15 pt italic for TextBox180's
    ''' text.
    ''' </summary>
    Private Sub TextBox180_Click(sender As Object, e As EventArgs) Handles TextBox180.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox180.Text
    End Sub

    ''' <summary>
    ''' Example: size "30", both buttons Coral. After the intermediate bold font, the preview ends
    ''' with 30 pt bold italic for TextBox181.
    ''' </summary>
    Private Sub TextBox181_Click(sender As Object, e As EventArgs) Handles TextBox181.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox181.Text
    End Sub

    ''' <summary>
    ''' Example: size "18", neither button Coral. The result is 18 pt regular for TextBox182's text.
    ''' </summary>
    Private Sub TextBox182_Click(sender As Object, e As EventArgs) Handles TextBox182.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox182.Text
    End Sub

    ''' <summary>
    ''' Example: size "12", with bold Coral on one click and turned off before the next. The next
    ''' click of TextBox183 takes the Else branch and builds a regular 12 pt font, because each
    ''' click derives its style from the current colors.
    ''' </summary>
    Private Sub TextBox183_Click(sender As Object, e As EventArgs) Handles TextBox183.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            Else
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

            End If
        End If
        TextSized.Text = TextBox183.Text
    End Sub

End Class
