' The hunter's online presets and the series window's settings templates, from the stand-in
' servers, through their forms' buttons, as a registered user on a fresh program folder.
Imports System.Reflection

Public Class PresetsAndTemplatesTests

    Private ReadOnly screen As mainscreen

    Public Sub New()
        StartStandIns()
        ' Made after ProgramSetup has kept the runner's synchronization context.
        screen = Global.LANTAVAN.My.MyProject.Forms.mainscreen
        FreshProgramFolder()
        screen.Show()
        changeprof("Default")
    End Sub

    ''' <summary>Clicks the button cell of the grid's row whose Number is given.</summary>
    Private Shared Sub ClickCell(grid As DataGridView, column As DataGridViewColumn, number As Integer)
        Dim row As Integer = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("Number").Value) = number).Index
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(column.Index, row)})
    End Sub

    Private Shared Function Numbers(grid As DataGridView) As Integer()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("Number").Value)).ToArray()
    End Function

    ''' <summary>The grid's button columns, in the order the form adds them.</summary>
    Private Shared Function Buttons(grid As DataGridView) As DataGridViewColumn()
        Return grid.Columns.OfType(Of DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn).OrderBy(Function(c) c.Index).ToArray()
    End Function

    <Fact>
    Public Sub OnlinePresetLoadsIntoTheHunterAndImportsIntoASystem()
        appvariables.isregistered = True
        Dim finder As hunter = Global.LANTAVAN.My.MyProject.Forms.hunter
        finder.Show()
        Dim listed As New List(Of Integer())
        ' Online Presets: the list (not on trial, then all but the discarded one), and Load Preset
        ' of the second.
        Answer(Of presets)(
            Sub(list)
                listed.Add(Numbers(list.displaypresets))
                list.trialdrop.SelectedIndex = 2
                listed.Add(Numbers(list.displaypresets))
                ClickCell(list.displaypresets, Buttons(list.displaypresets)(0), 2)
            End Sub)
        ClickItem(finder.ButtonItem16)
        Assert.Equal({1}, listed(0))
        Assert.Equal({1, 2}, listed(1))
        Assert.True(finder.f1.Checked)
        Assert.Equal({"Racing Post Rating", "<=", "90", "Place Lays"}, {finder.c1.SelectedItem, finder.o1.SelectedItem, finder.v1.Text, finder.notes.Text})

        ' Import Example System Settings of the first into System 3.
        Answer(Of presets)(
            Sub(list)
                Answer(Of presetschoose)(
                    Sub(choose)
                        choose.s3.Checked = True
                        choose.ButtonX4.PerformClick()
                    End Sub)
                ClickCell(list.displaypresets, Buttons(list.displaypresets)(1), 1)
                list.Close()
            End Sub)
        ClickItem(finder.ButtonItem16)
        finder.Close()
        Dim saved As stakingvar = getsettings("Default", "System3")
        Assert.Equal({"Fixed", "Top Rated Favourites"}, {saved.selectedplan, saved.systemalias})
        Assert.Equal("Fixed", system3variables.selectedplan)
    End Sub

    <Fact>
    Public Sub SettingsTemplateImportsIntoTheSystemInView()
        appvariables.isregistered = True
        Dim listed As Integer() = Nothing
        Dim shown As String() = Nothing
        ' System 6's Series & Settings, Admin ▸ Import From Online Database, and Load Template of the
        ' second.
        Answer(Of universal)(
            Sub(series)
                Answer(Of templates)(
                    Sub(list)
                        listed = Numbers(list.displaytemplates)
                        ClickCell(list.displaytemplates, Buttons(list.displaytemplates)(0), 2)
                    End Sub)
                series.SuperTabControl1.SelectedTab = series.SuperTabItem3
                series.ButtonX14.PerformClick()
                shown = {series.Text, series.currentplanbutton.Text}
                series.Close()
            End Sub)
        screen.ButtonX18.PerformClick()
        Assert.Equal({1, 2}, listed)
        Assert.Equal({"Percentage Staking Series and Settings", "Level/Perc."}, shown)
        Dim saved As stakingvar = getsettings("Default", "System6")
        Assert.Equal({"Level/Perc.", "Percentage Staking", "2", "500"}, {saved.selectedplan, saved.systemalias, CStr(saved.percentagestakepercent), CStr(saved.percentagestart)})
    End Sub
End Class
