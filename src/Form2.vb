' Lists every installed font family by name and, on request, copies the selected name into Form1's
' combo box through its default instance, adding it to that box's items only once.
Imports System.Drawing.Text
Public Class Form2
    Public Property Antialias As Boolean

    Private Sub Form2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim col = New InstalledFontCollection()

        ListBox1.Items.Clear()
        For Each myFont As FontFamily In col.Families
            ListBox1.Items.Add(myFont.Name)
        Next
        ' Only the name strings are kept in the list, so the collection can be disposed here.
        col.Dispose()
    End Sub

    Private Sub SelectFontButton_Click(sender As System.Object, e As System.EventArgs) Handles SelectFontButton.Click
        If ListBox1.SelectedItem Is Nothing Then
            Return
        End If
        Form1.ComboBox1.Text = ListBox1.SelectedItem
        ' A font chosen before is already in the list and is not added again.
        If Not Form1.ComboBox1.Items.Contains(ListBox1.SelectedItem) Then
            Form1.ComboBox1.Items.Add(ListBox1.SelectedItem)
        End If
    End Sub
End Class
