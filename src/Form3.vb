' Previews the font family chosen in Form1's combo box. Every TextBox placed directly on the form
' shows that family at a fixed 11.25 pt, and clicking one of TextBox1 to TextBox8 copies its text
' into TextSized at the size read from the combo box. Bold and Italic are toggle buttons whose on
' state lives only in their BackColor being Coral. The style handlers and the preview handlers
' read both buttons to choose Regular, Bold, Italic or Bold Or Italic. Each change builds a new
' Font object, and NegaButton switches the preview between dark and system colors, with its state
' kept the same Coral way.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these fields' events.
    ''' </summary>
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox181 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox182 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox183 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox185 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox186 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox187 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is not Form1.ComboBox1. Its SelectedIndexChanged handler refreshes the preview size,
    ''' while the font family always comes from Form1's combo box.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The enlarged preview box, and the only control whose font uses fontSize rather than 11.25.
    ''' </summary>
    Friend WithEvents TextSized As System.Windows.Forms.TextBox
    Friend WithEvents NegaButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    Public Property Antialias As Boolean

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim item As Control
        'tamaño y tipo de fuente
        For Each item In Me.Controls
            ' The type test is exact, so classes derived from TextBox are skipped. Me.Controls
            ' holds only direct children, so text boxes inside containers keep their font.
            If item.GetType() Is GetType(TextBox) Then
                ' Form1.ComboBox1 is reached through the default form instance. Its Text is used
                ' as the family name each time, so the sample boxes follow whatever it shows at
                ' that moment.
                item.Font = New Font(Form1.ComboBox1.Text, 11.25F)
            End If
        Next


        'cambio de cursor
        For Each item In Me.Controls
            ' Every direct child, text boxes included, shows the arrow cursor instead of the text
            ' I-beam.
            item.Cursor = Cursors.Default
        Next item

    End Sub


    ''' <summary>
    ''' Turns both style toggles off and then rebuilds each direct-child TextBox as Regular 11.25 pt
    ''' in the current Form1 family. This is how a family change made on Form1 reaches this form
    ''' after it has loaded.
    ''' </summary>
    Private Sub ButtonChangedFont_Click(sender As Object, e As EventArgs) Handles ButtonChangedFont.Click

        ' Setting BackColor clears the themed look, and UseVisualStyleBackColor = True brings it
        ' back. Together they mark the toggle as off, because the handlers only test for Coral.
        ButtonBold.BackColor = Color.FromKnownColor(System.Drawing.KnownColor.Control)
        ButtonBold.UseVisualStyleBackColor = True
        ButtonItalic.BackColor = Color.FromKnownColor(System.Drawing.KnownColor.Control)
        ButtonItalic.UseVisualStyleBackColor = True

        Dim item As Control
        For Each item In Me.Controls
            If item.GetType() Is GetType(TextBox) Then
                item.Font = New Font(Form1.ComboBox1.Text, 11.25F)
            End If
        Next


    End Sub


    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

#Region "tamaño de fuente"


    ''' <summary>
    ''' Toggles Bold. Any BackColor other than Coral counts as off. For example, with Italic on and
    ''' Bold off, a click turns Bold on and the boxes end as Bold Or Italic. With both on, a click
    ''' takes the Else branch and leaves Italic only.
    ''' </summary>
    Private Sub ButtonBold_Click(sender As Object, e As EventArgs) Handles ButtonBold.Click


        If Not ButtonBold.BackColor = Color.Coral Then


            ButtonBold.BackColor = Color.Coral
            Dim item As Control
            For Each item In Me.Controls
                If item.GetType() Is GetType(TextBox) Then
                    item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Bold)
                End If
            Next
            ' The preview keeps the size last stored in fontSize, which this handler does not
            ' re-read. If TextSized is a direct child, the loop above has just set it to 11.25, so
            ' this line has to come after the loop.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)

            If ButtonItalic.BackColor = Color.Coral Then
                For Each item In Me.Controls
                    If item.GetType() Is GetType(TextBox) Then
                        ' Bold Or Italic combines the two flags. This pass overwrites the Bold-only fonts set just above.
                        item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Bold Or FontStyle.Italic)
                    End If
                Next
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        Else

            ' Turning Bold off restyles everything from the Italic state alone, so the result is
            ' either Italic or Regular and never stays Bold.
            ButtonBold.BackColor = Color.FromKnownColor(System.Drawing.KnownColor.Control)
            ButtonBold.UseVisualStyleBackColor = True

            If ButtonItalic.BackColor = Color.Coral Then
                For Each item In Me.Controls
                    If item.GetType() Is GetType(TextBox) Then
                        item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Italic)
                    End If
                Next
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
            Else
                For Each item In Me.Controls
                    If item.GetType() Is GetType(TextBox) Then
                        item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Regular)
                    End If
                Next
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Regular)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirror of ButtonBold_Click with the two buttons swapped. The combined style is reached from
    ''' whichever button is pressed second, so both handlers must pick the same fonts or the two
    ''' routes would disagree.
    ''' </summary>
    Private Sub ButtonItalic_Click(sender As Object, e As EventArgs) Handles ButtonItalic.Click

        If Not ButtonItalic.BackColor = Color.Coral Then


            ButtonItalic.BackColor = Color.Coral
            Dim item As Control
            For Each item In Me.Controls
                If item.GetType() Is GetType(TextBox) Then
                    item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Italic)
                End If
            Next
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

            If ButtonBold.BackColor = Color.Coral Then
                For Each item In Me.Controls
                    If item.GetType() Is GetType(TextBox) Then
                        item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Bold Or FontStyle.Italic)
                    End If
                Next
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        Else

            ' Same reset as for Bold: the BackColor goes back to Control and the themed look is
            ' restored, which reads as off everywhere else.
            ButtonItalic.BackColor = Color.FromKnownColor(System.Drawing.KnownColor.Control)
            ButtonItalic.UseVisualStyleBackColor = True

            If ButtonBold.BackColor = Color.Coral Then
                For Each item In Me.Controls
                    If item.GetType() Is GetType(TextBox) Then
                        item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Bold)
                    End If
                Next
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            Else
                For Each item In Me.Controls
                    If item.GetType() Is GetType(TextBox) Then
                        item.Font = New Font(Form1.ComboBox1.Text, 11.25F, FontStyle.Regular)
                    End If
                Next
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Regular)
            End If

        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' "12" gives 12 pt and "10.5" gives 10.5 pt. Text that is no positive number leaves the
        ' preview as it was.
        If Not ReadFontSize() Then Return

        ' Only the enlarged preview follows the size, and the sample boxes stay at 11.25. Bold is
        ' applied first and then replaced by Bold Or Italic when both toggles are on.
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If
        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
        Else
            ' With no style argument the Font is Regular, which matches the explicit Regular used
            ' by the toggle handlers.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Toggles a dark preview. Only TextSized changes, and the sample boxes keep their colors.
    ''' </summary>
    Private Sub NegaButton_Click(sender As Object, e As EventArgs) Handles NegaButton.Click
        If Not NegaButton.BackColor = Color.Coral Then
            NegaButton.BackColor = Color.Coral
            ' A dark grey background with white text keeps the sample readable in the inverted
            ' view.
            TextSized.BackColor = Color.FromArgb(64, 64, 64)
            TextSized.ForeColor = Color.White
        Else
            NegaButton.BackColor = Color.FromKnownColor(System.Drawing.KnownColor.Control)
            NegaButton.UseVisualStyleBackColor = True
            ' Off restores the system window colors rather than fixed white and black, so the
            ' preview follows the current system theme.
            TextSized.BackColor = SystemColors.Window
            TextSized.ForeColor = SystemColors.WindowText
        End If
    End Sub

#Region "textboxes"
    ''' <summary>
    ''' Rebuilds the preview font and then copies the clicked box's text, so the text appears at
    ''' once in the current size and style. An early return when the size cannot be read also skips
    ''' the text copy, and the preview keeps its old text.
    ''' </summary>
    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click


        ' The size is re-read on every click, so the preview uses the current combo value even if
        ' SelectedIndexChanged has not run. The same ReadFontSize rules apply.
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

        ' The text is copied, not linked. Later edits in TextBox1 reach the preview only when the
        ' box is clicked again.
        TextSized.Text = TextBox1.Text

    End Sub

    ''' <summary>
    ''' Same steps as TextBox1_Click with TextBox2 as the source. Any change to the style choice has
    ''' to be repeated in all eight click handlers and in ComboBox1_SelectedIndexChanged to stay
    ''' consistent.
    ''' </summary>
    Private Sub TextBox2_Click(sender As Object, e As EventArgs) Handles TextBox2.Click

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

        TextSized.Text = TextBox2.Text
    End Sub

    ''' <summary>
    ''' Same pattern with TextBox3 as the source.
    ''' </summary>
    Private Sub TextBox3_Click(sender As Object, e As EventArgs) Handles TextBox3.Click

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

        TextSized.Text = TextBox3.Text
    End Sub

    ''' <summary>
    ''' Same pattern with TextBox4 as the source.
    ''' </summary>
    Private Sub TextBox4_Click(sender As Object, e As EventArgs) Handles TextBox4.Click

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

        TextSized.Text = TextBox4.Text
    End Sub

    ''' <summary>
    ''' Same pattern with TextBox5 as the source.
    ''' </summary>
    Private Sub TextBox5_Click(sender As Object, e As EventArgs) Handles TextBox5.Click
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

        TextSized.Text = TextBox5.Text
    End Sub

    ''' <summary>
    ''' Same pattern with TextBox6 as the source.
    ''' </summary>
    Private Sub TextBox6_Click(sender As Object, e As EventArgs) Handles TextBox6.Click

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

        TextSized.Text = TextBox6.Text
    End Sub

    ''' <summary>
    ''' Same pattern with TextBox7 as the source.
    ''' </summary>
    Private Sub TextBox7_Click(sender As Object, e As EventArgs) Handles TextBox7.Click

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

        TextSized.Text = TextBox7.Text
    End Sub

    ''' <summary>
    ''' Last of the eight preview handlers. Only the source box, TextBox8, differs from the others.
    ''' </summary>
    Private Sub TextBox8_Click(sender As Object, e As EventArgs) Handles TextBox8.Click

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

        ' Runs only after the font is set, so the new text is never drawn in the previous size or
        ' style.
        TextSized.Text = TextBox8.Text
    End Sub

#End Region

End Class
