Partial Public Class Form3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' All four sample handlers repeat the same font logic, so a change here must be made in the
    ''' other three as well.
    ''' </summary>
    Private Sub TextBox184_Click(sender As System.Object, e As System.EventArgs) Handles TextBox184.Click
        ' CInt throws InvalidCastException when the size text is empty or not a number. It rounds
        ' half to even, so "10.5" becomes 10. A size of zero or less makes the Font constructor
        ' throw.
        fontSize = CInt(ComboBox1.Text)

        ' A toggle counts as on only while its BackColor is exactly Color.Coral. Any other
        ' highlight colour reads as off.
        If ButtonBold.BackColor = Color.Coral Then
            ' When italic is also on, the nested branch replaces this font with the combined
            ' style.
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold)
            If ButtonItalic.BackColor = Color.Coral Then
                TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Bold Or FontStyle.Italic)
            End If

        ElseIf ButtonItalic.BackColor = Color.Coral Then
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize, FontStyle.Italic)

        Else
            TextSized.Font = New Font(Form1.ComboBox1.Text, fontSize)

        End If

        TextSized.Text = TextBox184.Text
    End Sub

    Private Sub TextBox185_Click(sender As System.Object, e As System.EventArgs) Handles TextBox185.Click
        fontSize = CInt(ComboBox1.Text)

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
        fontSize = CInt(ComboBox1.Text)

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
        fontSize = CInt(ComboBox1.Text)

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

        TextSized.Text = TextBox187.Text
    End Sub
End Class
