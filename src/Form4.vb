''' <summary>
''' Previews a font family, taken from the combo box on Form1, in TextBox1 at a chosen size and
''' style. The button background colour holds the state. Coral marks the active size (9, 10.5 or 24
''' points, one at a time) and whether bold and italic are on, and each handler reads those colours
''' to decide which FontStyle to build. TextBox2 carries the current size as text: the size and
''' display buttons write it, and the bold and italic toggles read it back. A size or display click
''' must therefore come before a toggle has any effect. The display button turns both styles off and
''' selects the 24-point print size.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Holds the last size parsed from TextBox2 by a bold or italic toggle; no other handler here
    ''' reads it.
    ''' </summary>
    Public fontSize As Single
    Public Property Antialias As Boolean

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Copies the combo text into TextBox1 as sample text, but the font family comes from Form1's
    ''' combo box, not this one. The entry is added to this form's list on each click.
    ''' </summary>
    Private Sub ButtonPreferedDisp_Click(sender As Object, e As EventArgs) Handles ButtonPreferedDisp.Click 'フォント表示ボタン 

        TextBox1.Text = ComboBox1.Text
        TextBox1.Font = New Font(Form1.ComboBox1.Text, 24)
        ComboBox1.Items.Add(ComboBox1.Text)

        ButtonPrDisp9pt.BackColor = SystemColors.Control 'spt、print初期化
        ButtonPrDisp9pt.UseVisualStyleBackColor = True
        ButtonPrDisp10pt.BackColor = SystemColors.Control
        ButtonPrDisp10pt.UseVisualStyleBackColor = True
        ' Print (24 pt) is marked active to match the font set above, and bold and italic are
        ' cleared because that font is regular.
        ButtonPrDispPrint.BackColor = Color.Coral
        ButtonBoldPrefered.BackColor = SystemColors.Control 'italic初期化
        ButtonBoldPrefered.UseVisualStyleBackColor = True
        ButtonItalicPrefered.BackColor = SystemColors.Control
        ButtonItalicPrefered.UseVisualStyleBackColor = True

        ' Assigning a number converts it to text; the bold and italic toggles parse it back with
        ' CSng.
        TextBox2.Text = 24

    End Sub

    Private Sub ButtonPrDisp9pt_Click(sender As Object, e As EventArgs) Handles ButtonPrDisp9pt.Click '9pt

        ButtonPrDispPrint.BackColor = SystemColors.Control 'print・10pt初期化
        ButtonPrDispPrint.UseVisualStyleBackColor = True
        ButtonPrDisp10pt.BackColor = SystemColors.Control
        ButtonPrDisp10pt.UseVisualStyleBackColor = True

        ButtonPrDisp9pt.BackColor = Color.Coral

        ' With bold on, the bold-only font is built first and then replaced if italic is also on,
        ' so all four combinations are covered; with both on, the result is 9 pt Bold Or Italic.
        If ButtonBoldPrefered.BackColor = Color.Coral Then
            TextBox1.Font = New Font(Form1.ComboBox1.Text, 9, FontStyle.Bold)
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 9, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 9, FontStyle.Italic)
            Else
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 9) 'フォントがbold、italic両方off
            End If
        End If
        TextBox2.Text = 9

    End Sub

    Private Sub ButtonPrDisp10pt_Click(sender As Object, e As EventArgs) Handles ButtonPrDisp10pt.Click '10.5pt

        ButtonPrDispPrint.BackColor = SystemColors.Control 'print初期化
        ButtonPrDispPrint.UseVisualStyleBackColor = True
        ButtonPrDisp9pt.BackColor = SystemColors.Control
        ButtonPrDisp9pt.UseVisualStyleBackColor = True

        ButtonPrDisp10pt.BackColor = Color.Coral

        ButtonPrDisp9pt.BackColor = SystemColors.Control
        ButtonPrDisp9pt.UseVisualStyleBackColor = True

        If ButtonBoldPrefered.BackColor = Color.Coral Then
            TextBox1.Font = New Font(Form1.ComboBox1.Text, 10.5, FontStyle.Bold)
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 10.5, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 10.5, FontStyle.Italic)
            Else
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 10.5) 'フォントがbold、italic両方off
            End If
        End If
        ' 10.5 becomes text using the current culture's decimal separator, and CSng in the toggles
        ' parses it with the same culture, so the half point survives the round trip.
        TextBox2.Text = 10.5

    End Sub

    ''' <summary>
    ''' Uses the same style selection as the 9 pt handler, at the 24-point size the display button
    ''' also uses.
    ''' </summary>
    Private Sub ButtonPrDispPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrDispPrint.Click '印刷用

        ButtonPrDisp9pt.BackColor = SystemColors.Control 'spt・10pt初期化
        ButtonPrDisp9pt.UseVisualStyleBackColor = True
        ButtonPrDisp10pt.BackColor = SystemColors.Control
        ButtonPrDisp10pt.UseVisualStyleBackColor = True

        ButtonPrDispPrint.BackColor = Color.Coral

        If ButtonBoldPrefered.BackColor = Color.Coral Then
            TextBox1.Font = New Font(Form1.ComboBox1.Text, 24, FontStyle.Bold)
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 24, FontStyle.Bold Or FontStyle.Italic)
            End If
        Else
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 24, FontStyle.Italic)
            Else
                TextBox1.Font = New Font(Form1.ComboBox1.Text, 24) 'フォントがbold、italic両方off
            End If
        End If
        TextBox2.Text = 24

    End Sub

    Private Sub ButtonBoldPrefered_Click(sender As Object, e As EventArgs) Handles ButtonBoldPrefered.Click

        ' TextBox2 holds a number only after the display or a size button has been clicked; until
        ' then the toggle does nothing. fontSize keeps half points such as 10.5.
        If TextBox2.Text = "" Then Return
        fontSize = CSng(TextBox2.Text)

        ' Turning bold off keeps italic as its button shows, while turning it on combines with
        ' italic; at 10.5 pt with italic on, a click gives 10.5 pt Bold Or Italic.
        If ButtonBoldPrefered.BackColor = Color.Coral Then
            ButtonBoldPrefered.BackColor = SystemColors.Control
            ButtonBoldPrefered.UseVisualStyleBackColor = True
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
            Else
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Regular)
            End If
        Else
            If ButtonItalicPrefered.BackColor = Color.Coral Then
                ButtonBoldPrefered.BackColor = Color.Coral
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            Else
                ButtonBoldPrefered.BackColor = Color.Coral
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the bold toggle with the two buttons' roles swapped, and likewise does nothing while
    ''' TextBox2 is empty.
    ''' </summary>
    Private Sub ButtonItalicPrefered_Click(sender As Object, e As EventArgs) Handles ButtonItalicPrefered.Click

        If TextBox2.Text = "" Then Return
        fontSize = CSng(TextBox2.Text)

        If ButtonItalicPrefered.BackColor = Color.Coral Then
            ButtonItalicPrefered.BackColor = SystemColors.Control
            ButtonItalicPrefered.UseVisualStyleBackColor = True
            If ButtonBoldPrefered.BackColor = Color.Coral Then
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            Else
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Regular)
            End If
        Else
            If ButtonBoldPrefered.BackColor = Color.Coral Then
                ButtonItalicPrefered.BackColor = Color.Coral
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            Else
                ButtonItalicPrefered.BackColor = Color.Coral
                TextBox1.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Swaps TextBox1 between dark grey with white text and the system window colours. Coral on
    ''' this button records which scheme is showing, and restoring Control with
    ''' UseVisualStyleBackColor makes the button look untouched again.
    ''' </summary>
    Private Sub NegaButtonPrefered_Click(sender As Object, e As EventArgs) Handles NegaButtonPrefered.Click

        If NegaButtonPrefered.BackColor <> Color.Coral Then
            NegaButtonPrefered.BackColor = Color.Coral
            TextBox1.BackColor = Color.FromArgb(64, 64, 64)
            TextBox1.ForeColor = Color.White
        Else
            NegaButtonPrefered.BackColor = Color.FromKnownColor(KnownColor.Control)
            NegaButtonPrefered.UseVisualStyleBackColor = True
            TextBox1.BackColor = SystemColors.Window
            TextBox1.ForeColor = SystemColors.WindowText
        End If

    End Sub

    ''' <summary>
    ''' Closes only this form; this handler does not save the size, style or colour state held in
    ''' its controls.
    ''' </summary>
    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click

        Me.Close()

    End Sub

End Class
