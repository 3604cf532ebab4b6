<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'The start and the way between MainWindow and the tools, through the program's default instances.
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' My.Forms hands out the program's default instances, so the window that the buttons show is
    ''' the one the test checks.
    ''' </summary>
    Private ReadOnly Forms As Global.svrmgr.My.MyProject.MyForms = Global.svrmgr.My.MyProject.Forms

    <Fact>
    Public Sub StartShowsMainWindowWhoseButtonsOpenBothTools()
        Dim app = Global.svrmgr.My.MyProject.Application
        Dim base = GetType(ApplicationServices.WindowsFormsApplicationBase)
        ' OnCreateMainForm is protected. Invoking it through reflection sets MainForm the way the
        ' application start would, without running a message loop.
        base.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Assert.Same(Forms.MainWindow, base.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))

        Forms.MainWindow.Show()
        ' The ArrayMaker button hides MainWindow, while the CCG button leaves it visible.
        Forms.MainWindow.arraymaker_btn.PerformClick()
        Assert.True(Forms.ArrayMaker.Visible)
        Assert.False(Forms.MainWindow.Visible)

        Forms.MainWindow.Show()
        Forms.MainWindow.ccg_btn.PerformClick()
        Assert.True(Forms.CCG.Visible)
        Assert.True(Forms.MainWindow.Visible)
    End Sub

    <Fact>
    Public Sub ClosingArrayMakerShowsMainWindowAgain()
        Forms.MainWindow.Show()
        Forms.MainWindow.arraymaker_btn.PerformClick()
        Forms.ArrayMaker.Close()
        Assert.True(Forms.MainWindow.Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the default instances makes My.Forms create new forms for the next test.
        Forms.CCG.Dispose()
        Forms.ArrayMaker.Dispose()
        Forms.MainWindow.Dispose()
    End Sub
End Class
