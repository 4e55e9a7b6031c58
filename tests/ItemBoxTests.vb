Imports System.Windows.Forms
Imports Xunit

Public Class ItemBoxTests
    Inherits MainWindowTest

    <Fact>
    Public Sub ParentBoxesTickAndClearTheBoxesTheyName()
        Dim w = MainWindow
        ' Some children are named by more than one parent, such as chk_SAS and chk_WEAPONS. Each
        ' pass ends with every child unticked, so the next parent starts from clear boxes.
        Dim links = New(Parent As CheckBox, Children As CheckBox())() {
            (w.chk_swords, {w.chk_SAM, w.chk_SAS, w.chk_ASP, w.chk_MELEE, w.chk_WEAPONS, w.chk_SA}),
            (w.chk_SCEPTERS, {w.chk_ASH, w.chk_SAS, w.chk_WEAPONS, w.chk_MELEE}),
            (w.chk_STAVE, {w.chk_SM}),
            (w.chk_MISSILE, {w.chk_WEAPONS})}
        For Each link In links
            Click(link.Parent)
            Assert.All(link.Children, Sub(box) Assert.True(box.Checked, box.Name))
            ' A second click on the parent must clear every child it names, even a box that
            ' another parent also names.
            Click(link.Parent)
            Assert.All(link.Children, Sub(box) Assert.False(box.Checked, box.Name))
        Next
    End Sub

    <Fact>
    Public Sub AllRunewordsYesTicksEveryItemBoxAndListsEveryRuneword()
        Dim w = MainWindow
        Click(w.chk_TIR, w.chk_EL)
        ' The answer timer must be started before the click, because the message box's loop runs
        ' inside the click and blocks until a button is pressed.
        AnswerNextQuestion("Yes")
        Click(w.chk_RUNEWORDALL)

        Assert.Equal("Warning", Asked)
        Assert.True(w.chk_RUNEWORDALL.Checked)
        Assert.All(ItemBoxes(w), Sub(box) Assert.True(box.Checked, box.Name))
        ' One dashed line closes each block: the 77 runewords, Fortitude, Spirit and Phoenix twice.
        Dim lines = Split(w.txtDISPLAY.Text, Environment.NewLine)
        Assert.Equal(80, lines.Count(Function(line) line = "--------------------------"))
        Assert.Single(lines.Where(Function(line) line = "Steel"))
        Assert.Contains("Exile", w.txtDISPLAY.Text)
    End Sub

    <Fact>
    Public Sub AllRunewordsNoLeavesTheBoxUnticked()
        Dim w = MainWindow
        AnswerNextQuestion("No")
        Click(w.chk_RUNEWORDALL)

        Assert.Equal("Warning", Asked)
        Assert.False(w.chk_RUNEWORDALL.Checked)
        Assert.All(ItemBoxes(w), Sub(box) Assert.False(box.Checked, box.Name))
        ' Answering No must leave every box unticked and the listing empty.
        Assert.Equal("", w.txtDISPLAY.Text)
    End Sub

    ''' <summary>
    ''' Treats every check box in GroupBox2 except chk_RUNEWORDALL as an item box.
    ''' </summary>
    Private Shared Function ItemBoxes(ByVal w As frmMAIN) As CheckBox()
        Return w.GroupBox2.Controls.OfType(Of CheckBox)().Where(Function(box) box IsNot w.chk_RUNEWORDALL).ToArray()
    End Function
End Class
