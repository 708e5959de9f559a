''' <summary>
''' Checks Main's window behaviour through its controls' protected event methods and its menu items.
''' About is expected to open from Label16 and show the product name. A drag on Label1 that grabs at
''' (30,10) and then moves should place Main so the grab point stays under the current pointer, and
''' Background_Form should reach the same location once messages are pumped. Rollup shrinks Main to
''' its 25-pixel title bar and relabels the item Rolldown, which then restores the height. Minimise
''' and Close work from the icon menu, and Close also closes Background_Form.
''' </summary>
Public Class WindowTests
    Inherits FormTest

    <Fact>
    Public Sub HelpOpensAbout()
        Raise(Start().Label16, "OnClick")
        Assert.True(IsOpen(Of MeltaRa.About)())
        Assert.Contains("MeltaRa", Forms.About.lblname.Text)
    End Sub

    <Fact>
    Public Sub TitleDragKeepsTheGrabPointUnderThePointerAndTheBackdropFollows()
        Dim main = Start()
        Raise(main.Label1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 30, 10, 0))
        Raise(main.Label1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 20, 0))
        Dim pointer = Control.MousePosition
        Assert.Equal(New Point(pointer.X - main.Label1.Left - 30, pointer.Y - main.Label1.Top - 10), main.Location)
        PumpUntil(Function() Forms.Background_Form.Location = main.Location)
        Assert.Equal(main.Location, Forms.Background_Form.Location)
    End Sub

    <Fact>
    Public Sub RollupLeavesTheTitleBarAndRolldownRestoresTheHeight()
        Dim main = Start()
        Dim height = main.Height
        main.RollUpToolStripMenuItem.PerformClick()
        Assert.Equal(25, main.Height)
        Assert.Equal("Rolldown", main.RollUpToolStripMenuItem.Text)
        main.RollUpToolStripMenuItem.PerformClick()
        Assert.Equal(height, main.Height)
        Assert.Equal("Rollup", main.RollUpToolStripMenuItem.Text)
    End Sub

    <Fact>
    Public Sub MinimiseAndCloseFromTheIconMenu()
        Dim main = Start()
        main.MinimiseToolStripMenuItem.PerformClick()
        PumpUntil(Function() main.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, main.WindowState)
        main.CloseToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
        Assert.False(IsOpen(Of MeltaRa.Background_Form)())
    End Sub
End Class
