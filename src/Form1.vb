''' <summary>
''' Main window whose buttons open Form2, Form3 and Form4 through their default instances; quitting
''' closes this window first and then each of those three forms.
''' </summary>
Public Class Form1
    Public Property Antialias As Boolean

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ShowListButton_Click(sender As System.Object, e As System.EventArgs) Handles ShowListButton.Click
        ' Form2 fills its font list in its Load handler, so the list is built when this first
        ' shows it.
        Form2.Show()
    End Sub

    Private Sub ButtonChars_Click(sender As System.Object, e As System.EventArgs) Handles ButtonChars.Click
        Form3.Show()
    End Sub

    Private Sub ButtonPrefered_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPrefered.Click
        Form4.Show()
    End Sub

    Private Sub ButtonQuit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
        Form2.Close()
        Form3.Close()
        Form4.Close()
    End Sub
End Class
