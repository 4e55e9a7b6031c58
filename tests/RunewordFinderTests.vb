Imports Xunit

Public Class RunewordFinderTests
    Inherits MainWindowTest

    <Fact>
    Public Sub TickedRunesAndItemBoxListTheirRuneword()
        Dim w = MainWindow
        ' Both runes plus the chk_SAM item box are needed for Steel to be listed.
        Click(w.chk_TIR, w.chk_EL, w.chk_SAM)
        Assert.Contains("Steel", w.txtDISPLAY.Text)

        Click(w.chk_EL)
        Assert.DoesNotContain("Steel", w.txtDISPLAY.Text)

        ' chk_EL comes back but chk_SAM goes, so Steel must stay unlisted without its item box.
        Click(w.chk_EL, w.chk_SAM)
        Assert.DoesNotContain("Steel", w.txtDISPLAY.Text)
    End Sub

    <Fact>
    Public Sub RunesWithNoItemBoxListNothing()
        Dim w = MainWindow
        ' All 33 runes are ticked but no item box is, so nothing may be listed.
        Click(w.chk_COL1ALL, w.chk_All2, w.chk_all3)
        Assert.Equal("", w.txtDISPLAY.Text)
    End Sub

    <Fact>
    Public Sub EveryChangeRebuildsTheListingInsteadOfAddingToIt()
        Dim w = MainWindow
        ' Ticking and then unticking chk_ZOD forces two more rebuilds. A listing that appended
        ' instead of rebuilding would repeat Steel.
        Click(w.chk_TIR, w.chk_EL, w.chk_SAM, w.chk_ZOD, w.chk_ZOD)
        Assert.Single(Split(w.txtDISPLAY.Text, Environment.NewLine).Where(Function(line) line = "Steel"))
    End Sub

    <Fact>
    Public Sub EachBlockIsListedForTheRunesItNames()
        Dim w = MainWindow
        ' Crescent Moon: [SHAEL] [UM] [TIR]
        Click(w.chk_ASP, w.chk_SHAEL, w.chk_UM, w.chk_IO)
        ' chk_IO is not one of Crescent Moon's runes, so it cannot stand in for the missing TIR.
        Assert.DoesNotContain("Crescent Moon", w.txtDISPLAY.Text)
        Click(w.chk_IO, w.chk_TIR)
        Assert.Contains("Crescent Moon", w.txtDISPLAY.Text)

        ' Brand: [Jah] [LO] [MAL] [GUL]
        Click(w.chk_MISSILE, w.chk_JAH, w.chk_LO, w.chk_MAL)
        Assert.DoesNotContain("Brand", w.txtDISPLAY.Text)
        ' Brand is listed only once its fourth rune is ticked.
        Click(w.chk_GUL)
        Assert.Contains("Brand", w.txtDISPLAY.Text)
    End Sub

    <Fact>
    Public Sub ShieldAndWeaponBlocksAreBothListed()
        Dim w = MainWindow
        ' These ticks give a runeword with both a shield block and a weapon block. The lines
        ' checked below must come from both, so listing one block must not hide the other.
        Click(w.chk_Shields, w.chk_WEAPONS, w.chk_TAL, w.chk_THUL, w.chk_ORT, w.chk_AMN, w.chk_VEX, w.chk_LO, w.chk_JAH)
        Assert.Contains("Cold Resist +35%", w.txtDISPLAY.Text)
        Assert.Contains("7% Life Stolen Per Hit", w.txtDISPLAY.Text)
        Assert.Contains("+50 To Life", w.txtDISPLAY.Text)
        Assert.Contains("14% Mana Stolen Per Hit", w.txtDISPLAY.Text)
    End Sub
End Class
