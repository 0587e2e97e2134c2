' Each of the four click handlers previews the clicked text box's text in TextSized. It first
' calls ReadFontSize, which sets the shared fontSize field. It then builds a font from the face
' name in Form1.ComboBox1 and the styles whose toggle buttons are Coral, and only then copies the
' text. The guard must stay first, because fontSize is read only after ReadFontSize succeeds.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form


    Private Sub TextBox184_Click(sender As System.Object, e As System.EventArgs) Handles TextBox184.Click
        ' A size text that is empty, not a number, or zero or less ends the click here. "10.5"
        ' stays 10.5.
        If Not ReadFontSize() Then Return

        ' A Coral back color marks a style button as on. With both buttons on, the bold-only font
        ' made here is at once replaced by the combined one inside.
        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                ' Or merges the flags, so Bold (1) and Italic (2) give style 3.
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

        Else
            ' With no style argument the font is Regular.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

        End If

        ' The handlers differ only in which box supplies this text, and the font set above applies
        ' to it.
        TextSized.Text = TextBox184.Text
    End Sub

    Private Sub TextBox185_Click(sender As System.Object, e As System.EventArgs) Handles TextBox185.Click
        ' On a bad size the handler leaves both the font and the text of TextSized as they were.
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

        TextSized.Text = TextBox185.Text
    End Sub

    Private Sub TextBox186_Click(sender As System.Object, e As System.EventArgs) Handles TextBox186.Click
        ' The size is read again on every click, so a size edited between clicks takes effect.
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

        TextSized.Text = TextBox186.Text
    End Sub

    Private Sub TextBox187_Click(sender As System.Object, e As System.EventArgs) Handles TextBox187.Click
        If Not ReadFontSize() Then Return

        If ButtonBold.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

        Else
            ' Neither style button is Coral here, so any earlier bold or italic is dropped.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

        End If

        ' TextSized keeps only the last clicked box's text.
        TextSized.Text = TextBox187.Text
    End Sub
End Class
