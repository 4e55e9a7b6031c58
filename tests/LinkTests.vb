Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class LinkTests
    Inherits MainWindowTest

    ''' <summary>Needs stubs/ on PATH, as the README's commands put it.</summary>
    <Fact>
    Public Sub LinkHandsItsAddressToTheShell()
        Const log = "/tmp/explorer.log"
        Dim before = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        Dim link = MainWindow.LinkLabel1
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})

        ' Shell does not wait for the program it starts.
        Dim lines As String() = {}
        For tries = 1 To 100
            If File.Exists(log) Then lines = File.ReadAllLines(log)
            If lines.Length > before Then Exit For
            Thread.Sleep(100)
        Next
        Assert.Equal("http://runecalc.example", lines.Skip(before).SingleOrDefault())
    End Sub
End Class
