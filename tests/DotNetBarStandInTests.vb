' Tests of the DotNetBar stand-in (stubs/DevComponents.DotNetBar2): the members the program reads back or waits on.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors

Public Class DotNetBarStandInTests
    <Fact>
    Public Sub SwitchButtonTurnsOverOnClickAndTellsItsHandler()
        Dim sw As New SwitchButton
        Dim seen As New List(Of Boolean)
        AddHandler sw.ValueChanged, Sub() seen.Add(sw.Value)
        sw.PerformClick()
        sw.PerformClick()
        Assert.Equal({True, False}, seen.ToArray)
        Assert.Equal("OFF", sw.Text)
    End Sub

    <Fact>
    Public Sub DoubleInputKeepsItsValueWithinItsLimits()
        Dim d As New DoubleInput With {.MinValue = 1.01, .MaxValue = 1000, .Increment = 0.01}
        Dim changes = 0
        AddHandler d.ValueChanged, Sub() changes += 1
        d.Value = 2.5
        Assert.Equal(2.5, d.Value)
        d.Value = 5000
        Assert.Equal(1000.0, d.Value)
        Assert.Equal(2, changes)
        Dim i As New IntegerInput With {.MinValue = 0, .MaxValue = 10, .Value = 12}
        Assert.Equal(10, i.Value)
    End Sub

    <Fact>
    Public Sub SuperTabControlShowsOnlyTheSelectedTabsPanel()
        Dim tabs As New SuperTabControl
        Dim f As New Form
        f.Controls.Add(tabs)
        f.Show()
        Dim p1 As New SuperTabControlPanel, p2 As New SuperTabControlPanel
        Dim t1 As New SuperTabItem With {.Text = "one", .AttachedControl = p1}
        Dim t2 As New SuperTabItem With {.Text = "two", .AttachedControl = p2}
        tabs.Controls.Add(p1)
        tabs.Controls.Add(p2)
        tabs.Tabs.AddRange(New BaseItem() {t1, t2})
        Dim changedTo As BaseItem = Nothing
        AddHandler tabs.SelectedTabChanged, Sub(s, e) changedTo = e.NewValue
        tabs.SelectedTabIndex = 1
        Assert.Same(t2, changedTo)
        Assert.True(t2.IsSelected)
        Assert.True(p2.Visible)
        Assert.False(p1.Visible)
        Assert.Equal(1, tabs.SelectedTabIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub CheckingASideNavItemShowsItsPanel()
        Dim nav As New SideNav
        Dim f As New Form
        f.Controls.Add(nav)
        f.Show()
        Dim p1 As New SideNavPanel, p2 As New SideNavPanel
        Dim n1 As New SideNavItem With {.Panel = p1}, n2 As New SideNavItem With {.Panel = p2}
        nav.Controls.Add(p1)
        nav.Controls.Add(p2)
        nav.Items.AddRange(New BaseItem() {n1, n2})
        n2.Checked = True
        Assert.True(n2.Checked)
        Assert.False(n1.Checked)
        Assert.True(p2.Visible)
        Assert.False(p1.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ComboBoxExShowsComboItemText()
        Dim c As New ComboBoxEx With {.DropDownStyle = ComboBoxStyle.DropDownList}
        c.Items.AddRange(New Object() {New ComboItem With {.Text = "Win"}, New ComboItem With {.Text = "Place"}})
        c.SelectedIndex = 1
        Assert.Equal("Place", c.Text)
    End Sub
End Class
