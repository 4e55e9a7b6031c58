Imports System.Windows.Forms
Imports Xunit

Public Class ProgramTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Runs the program as its Main does and, once its message loop runs, hands the main window to
    ''' act. Then the run is ended, so a broken close fails instead of hanging.
    ''' </summary>
    Private Shared Function RunProgram(ByVal act As Action(Of frmMAIN)) As frmMAIN
        Dim shown As frmMAIN = Nothing
        Dim started As New Timer With {.Interval = 100}
        AddHandler started.Tick,
            Sub()
                started.Stop()
                shown = OpenWindow(Of frmMAIN)()
                If shown IsNot Nothing Then act(shown)
                Application.ExitThread()
            End Sub
        started.Start()
        Call New Global.BelneLin.My.MyApplication().Run(New String() {})
        started.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        Dim visible = False
        Dim window = RunProgram(Sub(w) visible = w.Visible)
        Assert.NotNull(window)
        Assert.True(visible)
    End Sub

    <Fact>
    Public Sub CloseButtonEndsTheProgram()
        Dim closed = False
        RunProgram(Sub(w)
                       AddHandler w.FormClosed, Sub() closed = True
                       w.but_CLOSE.PerformClick()
                   End Sub)
        Assert.True(closed)
    End Sub
End Class
