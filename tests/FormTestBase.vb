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

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form4 = Nothing
        Forms.Form3 = Nothing
        Forms.Form2 = Nothing
        Forms.Form1 = Nothing
    End Sub
End Class
