''' <summary>
''' Builds the main form through the application's own startup hook and checks its title, icon,
''' ComboBox1 and the five direct children of Panel1.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Reaches the protected OnCreateMainForm, which the application calls when it starts.
    ''' </summary>
    Friend Class StartedApplication
        Inherits Global.FontViewer.My.MyApplication

        Friend Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub TheApplicationMakesTheMainWindowWithItsControlsAndIcon()
        Dim main = New StartedApplication().CreateMainForm()
        Assert.Same(Global.FontViewer.My.MyProject.Forms.Form1, main)
        Assert.Equal("Font Viewer", main.Text)
        Assert.NotNull(main.Icon)
        Assert.Contains(main.Controls.Find("ComboBox1", True), Function(c) TypeOf c Is ComboBox)
        Assert.Equal(5, main.Controls.Find("Panel1", False)(0).Controls.Count)
    End Sub
End Class
