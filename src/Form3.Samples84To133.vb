' Previews sample text in the TextSized control. A click on any of the sample text boxes numbered
' 84 to 133 builds a font and copies that box's text into TextSized. Every handler follows the
' same order. ReadFontSize must succeed first. Then the family is taken from ComboBox1 on Form1,
' the size from fontSize, and the style from whether ButtonBold and ButtonItalic have Coral as
' their back color. Boxes 84 to 108 each have their own handler naming their box, while 109 to 133
' share one handler that finds the clicked box through sender.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach each Click handler to whatever TextBox
    ''' these fields hold. Assigning a different TextBox to one of them moves its handler to that
    ''' control, and a value of Nothing leaves the handler with no source.
    ''' </summary>
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shows TextBox84's text in TextSized with the current family, size and style. The size check
    ''' has to come first, because the Font constructor rejects a size of zero or less with an
    ''' ArgumentException. Each branch below then assigns a fresh Font to TextSized.Font.
    ''' </summary>
    Private Sub TextBox84_Click(sender As System.Object, e As System.EventArgs) Handles TextBox84.Click
        ' Empty or non-numeric text, or a size of 0 or less, ends the click here, before the
        ' preview changes. A fractional entry such as "10.5" is shown at that size.
        If Not ReadFontSize() Then Return
        ' When ButtonBold is Coral, a bold font is built first. If ButtonItalic is Coral too, the
        ' nested If replaces it with Bold Or Italic. So both on ends bold italic, and bold alone
        ' stays bold.
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            ' Reached only when ButtonBold is not Coral, so the result is italic alone. For
            ' example, ButtonItalic Coral with ButtonBold in any other color at size 14 gives a
            ' 14-point italic font.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' Neither button is Coral here. The two-argument constructor gives FontStyle.Regular,
            ' and like the other three it measures the size in points.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If

        ' The text is copied after the font is set, and only when ReadFontSize succeeded. A
        ' rejected size therefore leaves both the previous font and the previous text in
        ' TextSized.
        TextSized.Text = TextBox84.Text
    End Sub
    ''' <summary>
    ''' Identical to TextBox84_Click except that TextBox85's text is previewed. Each handler carries
    ''' its own copy of the style rules, so a change to them has to be made in every one of these
    ''' handlers.
    ''' </summary>
    Private Sub TextBox85_Click(sender As System.Object, e As System.EventArgs) Handles TextBox85.Click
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

        TextSized.Text = TextBox85.Text
    End Sub
    ''' <summary>
    ''' Same steps for TextBox86. Worked case: fontSize 12, ButtonBold Coral, ButtonItalic not
    ''' Coral. The outer If builds Font(family, 12, Bold), the nested If is skipped, and TextSized
    ''' shows TextBox86's text in 12-point bold.
    ''' </summary>
    Private Sub TextBox86_Click(sender As System.Object, e As System.EventArgs) Handles TextBox86.Click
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

        TextSized.Text = TextBox86.Text
    End Sub
    ''' <summary>
    ''' The tests use Color equality, which in System.Drawing compares the color's name and
    ''' known-color state as well as its ARGB value. A back color made with Color.FromArgb(255, 127,
    ''' 80) is therefore not equal to Color.Coral, and it counts as off.
    ''' </summary>
    Private Sub TextBox87_Click(sender As System.Object, e As System.EventArgs) Handles TextBox87.Click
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

        TextSized.Text = TextBox87.Text
    End Sub
    ''' <summary>
    ''' FontStyle.Bold is 1 and FontStyle.Italic is 2, so Bold Or Italic is 3. That single value
    ''' carries both flags into the Font constructor.
    ''' </summary>
    Private Sub TextBox88_Click(sender As System.Object, e As System.EventArgs) Handles TextBox88.Click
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

        TextSized.Text = TextBox88.Text
    End Sub
    ''' <summary>
    ''' Form1 here is Visual Basic's default instance of that form, and its ComboBox1.Text is read
    ''' at the moment of the click. A family chosen there shows up on the next click on a sample
    ''' box.
    ''' </summary>
    Private Sub TextBox89_Click(sender As System.Object, e As System.EventArgs) Handles TextBox89.Click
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

        TextSized.Text = TextBox89.Text
    End Sub
    ''' <summary>
    ''' Preview for TextBox90. These handlers read the two button colors only when a sample box is
    ''' clicked, so the style used is whatever the colors are at that instant.
    ''' </summary>
    Private Sub TextBox90_Click(sender As System.Object, e As System.EventArgs) Handles TextBox90.Click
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

        TextSized.Text = TextBox90.Text
    End Sub
    ''' <summary>
    ''' Worked case for TextBox91: both buttons Coral at size 9. The outer If sets a 9-point bold
    ''' font, then the nested If replaces it with 9-point Bold Or Italic. That second Font is the
    ''' one TextSized keeps.
    ''' </summary>
    Private Sub TextBox91_Click(sender As System.Object, e As System.EventArgs) Handles TextBox91.Click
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

        TextSized.Text = TextBox91.Text
    End Sub
    ''' <summary>
    ''' When ReadFontSize returns False, nothing below runs. TextSized keeps whatever a previous
    ''' click set, even if that click came from a different box.
    ''' </summary>
    Private Sub TextBox92_Click(sender As System.Object, e As System.EventArgs) Handles TextBox92.Click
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

        TextSized.Text = TextBox92.Text
    End Sub
    ''' <summary>
    ''' The Font is built from a family name string rather than a FontFamily object. Whatever string
    ''' ComboBox1.Text returns at that moment is the name passed to the constructor.
    ''' </summary>
    Private Sub TextBox93_Click(sender As System.Object, e As System.EventArgs) Handles TextBox93.Click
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

        TextSized.Text = TextBox93.Text
    End Sub
    ''' <summary>
    ''' Same steps for TextBox94. Only its own Text ends up in TextSized, regardless of which box
    ''' was clicked before.
    ''' </summary>
    Private Sub TextBox94_Click(sender As System.Object, e As System.EventArgs) Handles TextBox94.Click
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

        TextSized.Text = TextBox94.Text
    End Sub
    ''' <summary>
    ''' Worked case for TextBox95: ButtonBold not Coral, ButtonItalic Coral, size 10.5. The bold
    ''' test fails, the ElseIf matches, and a 10.5-point italic font is assigned.
    ''' </summary>
    Private Sub TextBox95_Click(sender As System.Object, e As System.EventArgs) Handles TextBox95.Click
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

        TextSized.Text = TextBox95.Text
    End Sub
    ''' <summary>
    ''' A click with both buttons in a non-Coral color at size 20 takes the Else branch. It gives a
    ''' regular 20-point font showing TextBox96's text.
    ''' </summary>
    Private Sub TextBox96_Click(sender As System.Object, e As System.EventArgs) Handles TextBox96.Click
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

        TextSized.Text = TextBox96.Text
    End Sub
    ''' <summary>
    ''' Each click assigns a new Font object to TextSized.Font, replacing the one set by the
    ''' previous click on any sample box.
    ''' </summary>
    Private Sub TextBox97_Click(sender As System.Object, e As System.EventArgs) Handles TextBox97.Click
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

        TextSized.Text = TextBox97.Text
    End Sub
    ''' <summary>
    ''' Setting TextSized.Text replaces the preview contents completely. An empty TextBox98 leaves
    ''' TextSized empty, but still with the newly built font.
    ''' </summary>
    Private Sub TextBox98_Click(sender As System.Object, e As System.EventArgs) Handles TextBox98.Click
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

        TextSized.Text = TextBox98.Text
    End Sub
    ''' <summary>
    ''' Handles TextBox99.Click ties this method to that control's Click event, so it runs on a
    ''' mouse click in the box. Moving focus into the box with Tab does not raise Click.
    ''' </summary>
    Private Sub TextBox99_Click(sender As System.Object, e As System.EventArgs) Handles TextBox99.Click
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

        TextSized.Text = TextBox99.Text
    End Sub
    ''' <summary>
    ''' The bold test runs before the italic one. That order is what lets the nested If produce the
    ''' combined style, since the ElseIf is never reached while ButtonBold is Coral.
    ''' </summary>
    Private Sub TextBox100_Click(sender As System.Object, e As System.EventArgs) Handles TextBox100.Click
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

        TextSized.Text = TextBox100.Text
    End Sub
    ''' <summary>
    ''' Same preview steps for TextBox101. The font depends on fontSize, the Form1 combo text and
    ''' the two button colors, never on which box was clicked.
    ''' </summary>
    Private Sub TextBox101_Click(sender As System.Object, e As System.EventArgs) Handles TextBox101.Click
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

        TextSized.Text = TextBox101.Text
    End Sub
    ''' <summary>
    ''' ReadFontSize runs on every click before fontSize is used, so each click applies the size as
    ''' it stands when that click happens.
    ''' </summary>
    Private Sub TextBox102_Click(sender As System.Object, e As System.EventArgs) Handles TextBox102.Click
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

        TextSized.Text = TextBox102.Text
    End Sub
    ''' <summary>
    ''' Worked case: ButtonBold and ButtonItalic both Coral at size 16 yields 16-point Bold Or
    ''' Italic. The result is the same whichever button was switched on first, because only the
    ''' current colors are tested.
    ''' </summary>
    Private Sub TextBox103_Click(sender As System.Object, e As System.EventArgs) Handles TextBox103.Click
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

        TextSized.Text = TextBox103.Text
    End Sub
    ''' <summary>
    ''' Preview for TextBox104. The style branches never look at the text being shown, so the same
    ''' font settings apply to every sample box.
    ''' </summary>
    Private Sub TextBox104_Click(sender As System.Object, e As System.EventArgs) Handles TextBox104.Click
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

        TextSized.Text = TextBox104.Text
    End Sub
    ''' <summary>
    ''' With the constructor's default unit, fontSize is an em size in points. A value of 12 here
    ''' gives the same height as a 12-point font elsewhere in Windows Forms.
    ''' </summary>
    Private Sub TextBox105_Click(sender As System.Object, e As System.EventArgs) Handles TextBox105.Click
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

        TextSized.Text = TextBox105.Text
    End Sub
    ''' <summary>
    ''' The family name from ComboBox1 is passed unchanged to each of the four constructors, so
    ''' bold, italic and regular previews all use the same family.
    ''' </summary>
    Private Sub TextBox106_Click(sender As System.Object, e As System.EventArgs) Handles TextBox106.Click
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

        TextSized.Text = TextBox106.Text
    End Sub
    ''' <summary>
    ''' Preview for TextBox107. If ButtonBold is Coral, the ElseIf is skipped even when ButtonItalic
    ''' is Coral, and the nested If supplies the italic part instead.
    ''' </summary>
    Private Sub TextBox107_Click(sender As System.Object, e As System.EventArgs) Handles TextBox107.Click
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

        TextSized.Text = TextBox107.Text
    End Sub
    ''' <summary>
    ''' Last of the per-box handlers. From TextBox109 on, one shared handler does the same work.
    ''' </summary>
    Private Sub TextBox108_Click(sender As System.Object, e As System.EventArgs) Handles TextBox108.Click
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

        TextSized.Text = TextBox108.Text
    End Sub

    ''' <summary>
    ''' Same as TextBox84_Click for TextBox109 through TextBox133, where the preview shows the text
    ''' of the box that was clicked.
    ''' </summary>
    Private Sub TextBox109To133_Click(sender As System.Object, e As System.EventArgs) _
            Handles TextBox109.Click, TextBox110.Click, TextBox111.Click, TextBox112.Click, TextBox113.Click,
            TextBox114.Click, TextBox115.Click, TextBox116.Click, TextBox117.Click, TextBox118.Click,
            TextBox119.Click, TextBox120.Click, TextBox121.Click, TextBox122.Click, TextBox123.Click,
            TextBox124.Click, TextBox125.Click, TextBox126.Click, TextBox127.Click, TextBox128.Click,
            TextBox129.Click, TextBox130.Click, TextBox131.Click, TextBox132.Click, TextBox133.Click
        ' Same size check as in the per-box handlers. With a rejected size, the clicked box's text
        ' is not shown and the font is not changed.
        If Not ReadFontSize() Then Return
        ' Style selection matches TextBox84_Click exactly. A change to these rules must be
        ' repeated in each separate handler above to keep all fifty sample boxes consistent.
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

        ' sender is the control whose Click event fired. Since every event listed in Handles
        ' belongs to a TextBox, the cast yields the clicked box. For example, clicking TextBox120
        ' puts TextBox120's text into TextSized. A sender of any other type would make CType throw
        ' InvalidCastException.
        TextSized.Text = CType(sender, TextBox).Text
    End Sub
End Class
