Imports System.Windows.Forms
Imports Xunit

Public Class CubeWindowTests
    Inherits MainWindowTest

    <Fact>
    Public Sub CubePictureOpensTheRecipesAndTheRuneGrid()
        ' Clicking the main window's PictureBox1 must open exactly one cube window; OpenWindow
        ' returns Nothing when none or more than one is open.
        Click(MainWindow.PictureBox1)
        Dim cube = OpenWindow(Of frm_cube)()
        Assert.NotNull(cube)

        Dim categories = New(Box As CheckBox, Recipe As String)() {
            (cube.chk_helms, "Socket Helmet"), (cube.chk_armours, "Socket Armour"),
            (cube.chk_shields, "Socket Shield"), (cube.chk_weapons, "Socket Weapon")}
        For Each category In categories
            Click(category.Box)
            ' After each click, the clicked box must be the only one of the four that is ticked,
            ' so ticking a new category clears the previous one.
            Assert.Equal({category.Box}, categories.Select(Function(c) c.Box).Where(Function(b) b.Checked))
            Assert.All(categories, Sub(c) Assert.Equal(c.Box Is category.Box, cube.txtcube.Text.Contains(c.Recipe)))
        Next
        ' chk_weapons is still ticked from the last pass, so this click unticks it, and the cube
        ' text must then be empty.
        Click(cube.chk_weapons)
        Assert.Equal("", cube.txtcube.Text)

        Click(cube.PictureBox2)
        Dim grid = OpenWindow(Of runestransform)()
        Assert.NotNull(grid)
        grid.butrunesclose.PerformClick()
        ' The close button must dispose the rune grid window, not just hide it.
        Assert.True(grid.IsDisposed)

        Click(cube.PictureBox1)
        Assert.True(cube.IsDisposed)
    End Sub
End Class
