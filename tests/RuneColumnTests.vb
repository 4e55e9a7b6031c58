Imports System.Windows.Forms
Imports Xunit

Public Class RuneColumnTests
    Inherits MainWindowTest

    <Fact>
    Public Sub EachSelectAllTicksAndClearsItsElevenRunes()
        Dim w = MainWindow
        ' An item box must be ticked for runes to list anything, because
        ' RunesWithNoItemBoxListNothing expects an empty listing without one.
        Click(w.chk_Armour, w.chk_Shields)
        ' Each column has a select-all box over its eleven runes, and the name of one runeword
        ' that must be listed while that column alone is ticked.
        Dim columns = New(SelectAll As CheckBox, Runes As CheckBox(), Lists As String)() {
            (w.chk_COL1ALL, {w.chk_EL, w.chk_ELD, w.chk_TIR, w.chk_NEF, w.chk_ETH, w.chk_ITH, w.chk_TAL, w.chk_RAL, w.chk_ORT, w.chk_THUL, w.chk_AMN}, "Stealth"),
            (w.chk_All2, {w.chk_SOL, w.chk_SHAEL, w.chk_DOL, w.chk_HEL, w.chk_IO, w.chk_LUM, w.chk_KO, w.chk_FAL, w.chk_LEM, w.chk_PUL, w.chk_UM}, "Bone (Necro Only)"),
            (w.chk_all3, {w.chk_MAL, w.chk_IST, w.chk_GUL, w.chk_VEX, w.chk_OHM, w.chk_LO, w.chk_SUR, w.chk_BER, w.chk_JAH, w.chk_CHAM, w.chk_ZOD}, "Pheonix")}
        For Each column In columns
            Click(column.SelectAll)
            Assert.All(column.Runes, Sub(box) Assert.True(box.Checked, box.Name))
            Assert.Contains(column.Lists, w.txtDISPLAY.Text)
            Click(column.SelectAll)
            Assert.All(column.Runes, Sub(box) Assert.False(box.Checked, box.Name))
            ' Unticking select-all clears all eleven runes. With no rune left ticked, the listing
            ' must be empty again.
            Assert.Equal("", w.txtDISPLAY.Text)
        Next
    End Sub
End Class
