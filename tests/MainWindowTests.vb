''' <summary>
''' Drives the main MDI window through its menu and toolbar items and checks the children and strips
''' that result. Each test starts with the menu Form1 already shown as an MDI child, so child lists
''' and layouts include it alongside any new windows.
''' </summary>
Public Class MainWindowTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsTheMenuInsideTheMainWindow()
        Assert.True(Main.Visible)
        Assert.Same(Main, Menu.MdiParent)
        Assert.True(Menu.Visible)
    End Sub

    <Fact>
    Public Sub NewWindowsAreNumberedAndNumbersAreNeverReused()
        Main.NewToolStripMenuItem.PerformClick()
        Main.NewToolStripButton.PerformClick()
        Main.NewWindowToolStripMenuItem.PerformClick()
        Dim titles = Main.MdiChildren.Select(Function(f) f.Text).ToList()
        ' Form1 is also a child, so only titles starting with Fenêtre are compared, sorted so that
        ' creation order does not matter.
        Assert.Equal({"Fenêtre 1", "Fenêtre 2", "Fenêtre 3"}, titles.Where(Function(t) t.StartsWith("Fenêtre")).OrderBy(Function(t) t))

        Main.MdiChildren.First(Function(f) f.Text = "Fenêtre 3").Close()
        Main.MdiChildren.First(Function(f) f.Text = "Fenêtre 2").Close()
        ' After closing 3 and 2, the next window is 4, so the counter only grows and a freed
        ' number is not given out again.
        Main.NewToolStripMenuItem.PerformClick()
        Assert.Contains(Main.MdiChildren, Function(f) f.Text = "Fenêtre 4")
        Assert.DoesNotContain(Main.MdiChildren, Function(f) f.Text = "Fenêtre 2")
    End Sub

    <Fact>
    Public Sub ViewItemsHideAndShowTheirStrips()
        Main.ToolBarToolStripMenuItem.PerformClick()
        Assert.False(Main.ToolStrip.Visible)
        Assert.True(Main.StatusStrip.Visible)
        ' Each item toggles: a second click restores the strip, and hiding one strip leaves the
        ' other untouched.
        Main.ToolBarToolStripMenuItem.PerformClick()
        Assert.True(Main.ToolStrip.Visible)

        Main.StatusBarToolStripMenuItem.PerformClick()
        Assert.False(Main.StatusStrip.Visible)
        Main.StatusBarToolStripMenuItem.PerformClick()
        Assert.True(Main.StatusStrip.Visible)
    End Sub

    <Fact>
    Public Sub CloseAllClosesEveryChild()
        Main.NewToolStripMenuItem.PerformClick()
        Main.NewToolStripMenuItem.PerformClick()
        Main.CloseAllToolStripMenuItem.PerformClick()
        Assert.Empty(Main.MdiChildren)
        ' Close all also closes the menu Form1, which is disposed like any other closed child.
        Assert.True(Menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub LayoutItemsArrangeTheChildren()
        Main.NewToolStripMenuItem.PerformClick()
        Main.NewToolStripMenuItem.PerformClick()
        ' The menu plus the two new windows make three children. The array is taken once so that
        ' each layout check reads the same forms.
        Dim children = Main.MdiChildren

        Main.CascadeToolStripMenuItem.PerformClick()
        Assert.Equal(children.Length, children.Select(Function(f) f.Left).Distinct().Count())
        Assert.Equal(children.Length, children.Select(Function(f) f.Top).Distinct().Count())

        Main.TileVerticalToolStripMenuItem.PerformClick()
        Assert.Single(children.Select(Function(f) f.Top).Distinct())
        Assert.Equal(children.Length, children.Select(Function(f) f.Left).Distinct().Count())

        Main.TileHorizontalToolStripMenuItem.PerformClick()
        Assert.Single(children.Select(Function(f) f.Left).Distinct())
        Assert.Equal(children.Length, children.Select(Function(f) f.Top).Distinct().Count())
    End Sub

    <Fact>
    Public Sub QuitClosesTheMainWindow()
        Main.ExitToolStripMenuItem.PerformClick()
        Assert.True(Main.IsDisposed)
    End Sub
End Class
