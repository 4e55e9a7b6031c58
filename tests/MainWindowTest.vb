Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' The windows share one WinForms message queue a thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: the main window is My.Forms' default frmMAIN, the instance that
''' MyApplication.OnCreateMainForm makes the program's main form. After each test every window is
''' disposed, so the next test gets new ones.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Private question As Timer

    ''' <summary>The caption of the message box that AnswerNextQuestion answered.</summary>
    Protected Property Asked As String

    Friend ReadOnly Property MainWindow As frmMAIN
        Get
            Return Global.BelneLin.My.MyProject.Forms.frmMAIN
        End Get
    End Property

    ''' <summary>Clicks each control in turn, as the mouse does: a check box toggles its tick.</summary>
    Friend Shared Sub Click(ByVal ParamArray controls As Control())
        Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each c In controls
            onClick.Invoke(c, New Object() {EventArgs.Empty})
        Next
    End Sub

    Friend Shared Function OpenWindow(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Clicks the button captioned answer on the next message box, from a timer that the message
    ''' box's own loop runs.
    ''' </summary>
    Protected Sub AnswerNextQuestion(ByVal answer As String)
        question = New Timer With {.Interval = 50}
        AddHandler question.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                    Dim button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer)
                    If button IsNot Nothing Then
                        question.Stop()
                        Asked = box.Text
                        button.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        question.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If question IsNot Nothing Then question.Dispose()
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            window.Dispose()
        Next
        Global.BelneLin.My.MyProject.Forms.frmMAIN = Nothing
    End Sub
End Class
