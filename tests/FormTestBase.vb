Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's default form instances as the program joins them, and disposes them
''' after each test so that the next one starts afresh.
''' </summary>
Public MustInherit Class FormTestBase
    Implements IDisposable

    Protected Const Family As String = "IPAGothic"
    Protected Const OtherFamily As String = "IPAPGothic"

    Friend ReadOnly Property Forms As Global.FontViewer.My.MyProject.MyForms
        Get
            Return Global.FontViewer.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Raises a control's Click event, as a mouse click on it does.
    ''' </summary>
    Protected Shared Sub Click(control As Control)
        Try
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    Protected Shared Sub AssertFont(expected As String, size As Single, style As FontStyle, actual As Font)
        Assert.Equal(expected, actual.Name)
        Assert.Equal(size, actual.SizeInPoints)
        Assert.Equal(style, actual.Style)
    End Sub

    ''' <summary>
    ''' Clicks 太字 and 斜体字 through every pairing of the two states and checks the style after each
    ''' click, so that either toggle is seen to keep the other's state.
    ''' </summary>
    Protected Shared Sub AssertStyleToggles(bold As Button, italic As Button, assertStyle As Action(Of FontStyle))
        Dim steps = {
            (bold, FontStyle.Bold),
            (italic, FontStyle.Bold Or FontStyle.Italic),
            (bold, FontStyle.Italic),
            (bold, FontStyle.Bold Or FontStyle.Italic),
            (italic, FontStyle.Bold),
            (bold, FontStyle.Regular),
            (italic, FontStyle.Italic),
            (italic, FontStyle.Regular)}
        For Each [step] In steps
            [step].Item1.PerformClick()
            assertStyle([step].Item2)
        Next
    End Sub

    ''' <summary>
    ''' 白抜表示 turns the box white on dark grey, and a second click gives back the window colours.
    ''' </summary>
    Protected Shared Sub AssertWhiteOnDarkToggles(button As Button, box As TextBox)
        button.PerformClick()
        Assert.Equal(Color.FromArgb(64, 64, 64).ToArgb(), box.BackColor.ToArgb())
        Assert.Equal(Color.White, box.ForeColor)
        button.PerformClick()
        Assert.Equal(SystemColors.Window, box.BackColor)
        Assert.Equal(SystemColors.WindowText, box.ForeColor)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form4 = Nothing
        Forms.Form3 = Nothing
        Forms.Form2 = Nothing
        Forms.Form1 = Nothing
    End Sub
End Class
