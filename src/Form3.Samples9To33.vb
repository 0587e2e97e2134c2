' Turns a click on any of the sample text boxes numbered 9 through 33 into a preview in TextSized,
' showing the clicked box's own text. The font family comes from Form1's ComboBox1, the size from
' this form's ComboBox1 through ReadFontSize, and the style from the two style buttons. Every
' handler runs the same three steps in the same order: check the size and stop if it fails, build
' a Font from the current Bold and Italic state, then copy the text. A style button counts as on
' only when its BackColor equals Color.Coral, and the handlers only read those colours. Apart from
' the controls, fontSize is the only shared state, and each click rewrites it before using it.
Option Explicit On

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the preview size in points, fractions such as 10.5 included. ReadFontSize sets it
    ''' from ComboBox1 when a size is chosen and on every sample click.
    ''' </summary>
    Public fontSize As Single

    ''' <summary>
    ''' Reads ComboBox1 into fontSize and returns True. Empty text, text that is no number, and a
    ''' size of 0 or less return False and keep fontSize, so the caller leaves the preview as it was.
    ''' </summary>
    Private Function ReadFontSize() As Boolean
        ' Local target for TryParse, so a failed parse never touches fontSize; the field is
        ' written only after both checks pass.
        Dim size As Single
        ' Single.TryParse uses the current culture with the default Float and AllowThousands
        ' styles, so surrounding spaces are accepted. OrElse short-circuits, so the sign check
        ' runs only on a parsed value, and "0" or "-3" return False just as "abc" does.
        If Not Single.TryParse(ComboBox1.Text, size) OrElse size <= 0 Then Return False
        fontSize = size
        Return True
    End Function

    ''' <summary>
    ''' WithEvents is what lets each Handles clause below bind one box's Click to its handler; a
    ''' Handles clause cannot name a field declared without it.
    ''' </summary>
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox16 is declared after TextBox30, but declaration order has no effect here, since each
    ''' box is wired by name in its own Handles clause.
    ''' </summary>
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The two style buttons are read only through BackColor. Color equality compares the colour's
    ''' name and kind as well as its ARGB value, so a button given Coral's numbers through
    ''' Color.FromArgb would not count as on; the on state has to be Color.Coral itself.
    ''' </summary>
    Friend WithEvents ButtonBold As System.Windows.Forms.Button
    Friend WithEvents ButtonItalic As System.Windows.Forms.Button
    ''' <summary>
    ''' A new sample box needs its own WithEvents field here and a handler of the same shape as
    ''' those below.
    ''' </summary>
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Preview handler for TextBox9. The style comes from a four-way table over the two buttons:
    ''' both Coral gives Bold Or Italic, Bold alone gives Bold, Italic alone gives Italic, and
    ''' neither gives the two-argument Font.
    ''' </summary>
    Private Sub TextBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.Click
        ' "10.5" gives 10.5 pt. A size that is no positive number ends the click before any font
        ' is built, and the preview stays as it was.
        If Not ReadFontSize() Then Return

        ' In the Bold branch a Bold font is assigned first and, if Italic is also on, replaced
        ' right away by the combined style, so TextSized ends with one of the two.
        If ButtonBold.BackColor = Color.Coral Then
            ' Form1.ComboBox1.Text goes through the default Form1 instance, so the family name is
            ' whatever that instance's ComboBox1 shows at the moment of the click.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                ' FontStyle is a flags enum, so Or joins the Bold and Italic bits into a single
                ' style value.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
            Else
                ' The constructor without a style argument gives FontStyle.Regular.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
            End If
        End If

        ' Reached only after the size check passed, so an invalid size leaves both the font and
        ' the text of TextSized untouched.
        TextSized.Text = TextBox9.Text
    End Sub
    ''' <summary>
    ''' Same steps as TextBox9_Click, with TextBox10 as the text source. Example: ComboBox1 "12",
    ''' Bold Coral, Italic not; ReadFontSize sets fontSize to 12 and TextSized gets a 12 pt Bold
    ''' font.
    ''' </summary>
    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click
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

        TextSized.Text = TextBox10.Text
    End Sub
    ''' <summary>
    ''' Example with both buttons Coral and size "9": the Bold font from the first assignment is
    ''' overwritten by the Bold Or Italic one, so the preview is 9 pt bold italic.
    ''' </summary>
    Private Sub TextBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.Click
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

        TextSized.Text = TextBox11.Text
    End Sub
    ''' <summary>
    ''' Example with only Italic Coral and size "14.25": the Else branch runs and its inner If picks
    ''' FontStyle.Italic at 14.25 pt; fractional sizes pass through unchanged as Single.
    ''' </summary>
    Private Sub TextBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.Click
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

        TextSized.Text = TextBox12.Text
    End Sub
    ''' <summary>
    ''' Example with neither button Coral and size "8": both Ifs fail and the preview gets the
    ''' regular 8 pt font in Form1's chosen family.
    ''' </summary>
    Private Sub TextBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.Click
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

        TextSized.Text = TextBox13.Text
    End Sub
    ''' <summary>
    ''' Example with size text "0": ReadFontSize returns False and the handler ends, so TextSized
    ''' keeps the font and text it had before, which may come from a different sample box.
    ''' </summary>
    Private Sub TextBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.Click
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

        TextSized.Text = TextBox14.Text
    End Sub
    ''' <summary>
    ''' Example with empty or non-numeric size text: TryParse fails and fontSize keeps its last good
    ''' value, but this handler returns without using it.
    ''' </summary>
    Private Sub TextBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.Click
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

        TextSized.Text = TextBox15.Text
    End Sub
    ''' <summary>
    ''' fontSize is refreshed on every click, so a size typed into ComboBox1 after the last
    ''' selection still takes effect here.
    ''' </summary>
    Private Sub TextBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.Click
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

        TextSized.Text = TextBox16.Text
    End Sub
    ''' <summary>
    ''' The button colours are read on each click and never cached, so the style used is the one in
    ''' force at the moment of this click.
    ''' </summary>
    Private Sub TextBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.Click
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

        TextSized.Text = TextBox17.Text
    End Sub
    ''' <summary>
    ''' Example with size "-2": TryParse succeeds but the sign check fails, so the handler returns
    ''' before any Font is created.
    ''' </summary>
    Private Sub TextBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.Click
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

        TextSized.Text = TextBox18.Text
    End Sub
    ''' <summary>
    ''' Example with size " 11 " with spaces: the default number style allows leading and trailing
    ''' white space, so fontSize becomes 11 and the font is built at 11 pt.
    ''' </summary>
    Private Sub TextBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.Click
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

        TextSized.Text = TextBox19.Text
    End Sub
    ''' <summary>
    ''' The family string is read from Form1 again on each click, so a family changed there shows in
    ''' the next preview without anything on this form changing.
    ''' </summary>
    Private Sub TextBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.Click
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

        TextSized.Text = TextBox20.Text
    End Sub
    ''' <summary>
    ''' Only the font and text of TextSized change here; fontSize is the one Form3 field this
    ''' handler writes, and it does so through ReadFontSize.
    ''' </summary>
    Private Sub TextBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.Click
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

        TextSized.Text = TextBox21.Text
    End Sub
    ''' <summary>
    ''' Example with Bold Coral and Italic in any other colour, such as its default: only
    ''' Color.Coral counts as on, so the result is Bold alone.
    ''' </summary>
    Private Sub TextBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.Click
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

        TextSized.Text = TextBox22.Text
    End Sub
    ''' <summary>
    ''' This body matches TextBox9_Click line for line, so a change to the style rules has to be
    ''' made in every one of these handlers to keep the boxes consistent.
    ''' </summary>
    Private Sub TextBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.Click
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

        TextSized.Text = TextBox23.Text
    End Sub
    ''' <summary>
    ''' Example with size "72" and Italic alone: the preview becomes 72 pt italic. No upper bound is
    ''' checked here, so the size is limited only by what the Font constructor accepts.
    ''' </summary>
    Private Sub TextBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.Click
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

        TextSized.Text = TextBox24.Text
    End Sub
    ''' <summary>
    ''' Example with size "10.5" and both buttons Coral: two Font objects are built in this click,
    ''' and only the second, Bold Or Italic at 10.5 pt, stays on TextSized.
    ''' </summary>
    Private Sub TextBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.Click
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

        TextSized.Text = TextBox25.Text
    End Sub
    ''' <summary>
    ''' If TextBox26 is empty, the font still changes and TextSized is set to the empty string.
    ''' </summary>
    Private Sub TextBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.Click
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

        TextSized.Text = TextBox26.Text
    End Sub
    ''' <summary>
    ''' Example with neither button Coral and size "16": the two-argument Font gives a regular 16 pt
    ''' face.
    ''' </summary>
    Private Sub TextBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.Click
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

        TextSized.Text = TextBox27.Text
    End Sub
    ''' <summary>
    ''' sender and e are not read; the text is taken from TextBox28 by name, so pointing another
    ''' control's Click at this handler would still show TextBox28's text.
    ''' </summary>
    Private Sub TextBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.Click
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

        TextSized.Text = TextBox28.Text
    End Sub
    ''' <summary>
    ''' Example with Italic Coral, Bold not, and size "20": the outer If fails, and the Else branch
    ''' finds Italic on and sets a 20 pt italic font.
    ''' </summary>
    Private Sub TextBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.Click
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

        TextSized.Text = TextBox29.Text
    End Sub
    ''' <summary>
    ''' Putting the Italic test inside each Bold branch covers all four on and off combinations; a
    ''' third style would need its own test in both branches.
    ''' </summary>
    Private Sub TextBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.Click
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

        TextSized.Text = TextBox30.Text
    End Sub
    ''' <summary>
    ''' Example with size "9.75" and both buttons off: the font is regular 9.75 pt, and Single holds
    ''' 9.75 exactly, so no rounding enters the size.
    ''' </summary>
    Private Sub TextBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.Click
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

        TextSized.Text = TextBox31.Text
    End Sub
    ''' <summary>
    ''' The early return fixes the order: size first, then style, then text. Moving the text copy
    ''' above the size check would show new text in the old font whenever the size is invalid.
    ''' </summary>
    Private Sub TextBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.Click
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

        TextSized.Text = TextBox32.Text
    End Sub
    ''' <summary>
    ''' Last sample handler, with the same flow as the others. Example with Bold Coral only and size
    ''' "18": an 18 pt bold font, then TextBox33's text.
    ''' </summary>
    Private Sub TextBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.Click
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

        ' TextBox33's text is read at click time, so its contents at that moment are what the
        ' preview shows.
        TextSized.Text = TextBox33.Text
    End Sub
End Class
