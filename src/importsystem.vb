' Lets the user pick a stored staking profile from a SQLite database, shows the systems saved
' under that profile, and imports one of them into whichever system slot is currently being
' viewed. On load, the grid columns are built, then the distinct profile names are read into the
' list box. Selecting the first profile raises the list box's change handler, which fills the
' shared table with that profile's systems. The import button reads the chosen system's settings
' through getsettings. saveimport then installs them in the active slot, persists them under the
' current profile and refreshes the other screens before the form closes.
Imports System.Data.SQLite
Public Class importsystem

    ''' <summary>
    ''' Backing table for the grid, shared by every method here. Its columns are defined once in
    ''' loadgridcolumns and its rows are replaced on each profile change. The column names must
    ''' match the cell lookups in ButtonX4_Click.
    ''' </summary>
    Dim systemtable As New DataTable

    ''' <summary>
    ''' Order matters: the columns must exist before initialload selects a profile, because that
    ''' selection triggers the handler that adds rows and formats the "Profile" and "System" grid
    ''' columns.
    ''' </summary>
    Private Sub importsystem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadgridcolumns()
        initialload()
    End Sub
    Sub loadgridcolumns()
        ' Resets both schema and data so the column definitions below start from an empty table.
        systemtable.Columns.Clear()
        systemtable.Rows.Clear()

        systemtable.Columns.Add("Profile", GetType(String))
        systemtable.Columns.Add("System", GetType(String))
        systemtable.Columns.Add("Alias", GetType(String))

        ' The grid is bound through a DataView, so it builds one column per table column;
        ' finalrecorddisplay relies on those generated column names.
        Dim DV As New DataView(systemtable)

        grid.DataSource = DV

        finalrecorddisplay()
    End Sub
    ''' <summary>
    ''' Applies layout to whatever columns the current binding produced: fill sizing, a hidden
    ''' Profile column and a fixed System width. If a named column is missing, the outer Catch
    ''' swallows the error and the rest of the formatting in the Try is skipped.
    ''' </summary>
    Sub finalrecorddisplay()

        Try

            grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Hidden but still bound, so ButtonX4_Click can still read the profile from the row's
            ' cell.
            grid.Columns("Profile").Visible = False

            grid.Columns("System").Width = 100

            Try


            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
        ' Placed outside the Try, so sorting is turned off for every column even when a column
        ' lookup above failed.
        For Each column As DataGridViewColumn In grid.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

    End Sub
    ''' <summary>
    ''' Fills the list box with each profile name once, then selects the first one. The database
    ''' path is built from databasestrings.dblink plus a fixed settings-folder file name.
    ''' </summary>
    Sub initialload()
        ListBox1.Items.Clear()

        Dim connection As SQLiteConnection
        Dim command As SQLiteCommand
        Dim reader As SQLiteDataReader

        Dim sSQL As String

        connection = New SQLiteConnection("Data Source=" & databasestrings.dblink & "\settings\ustaking.db3;Version=3;")

        ' Ustaking holds one row per profile and system, so DISTINCT collapses a profile's many
        ' rows into one entry. UPPER makes the ordering case-insensitive: "alpha" sorts before
        ' "Beta".
        sSQL = "SELECT DISTINCT profile FROM Ustaking ORDER BY UPPER(profile) ASC"

        sSQL = sSQL & ";"

        command = New SQLiteCommand(sSQL, connection)

        Try
            connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()

                ' The raw column value is added as the item; the change handler turns it back into
                ' text with ToString.
                ListBox1.Items.Add(reader("profile"))

            End While
            ' The reader is closed only when reading succeeds. The connection is closed in Finally
            ' on every path. Only SQLiteException is caught; any other error propagates to the
            ' caller.
            reader.Close()

        Catch ex As SQLiteException

            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            connection.Close()

        End Try

        ' Setting SelectedIndex to 0 raises ListBox1_SelectedIndexChanged, which loads the grid.
        ' With no profiles, nothing is selected and the grid stays empty.
        If ListBox1.Items.Count > 0 Then

            ListBox1.SelectedIndex = 0
        Else

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds systemtable with every system stored under the selected profile, then rebinds and
    ''' reformats the grid. It expects an item to be selected, since SelectedItem is used without a
    ''' check.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim currentprofile As String = ListBox1.SelectedItem.ToString
        Dim newrow As DataRow
        ' The rows are cleared before the query runs, so a failed query leaves an empty grid
        ' rather than the previous profile's systems.
        systemtable.Rows.Clear()

        Dim connection As SQLiteConnection
        Dim command As SQLiteCommand
        Dim reader As SQLiteDataReader

        Dim sSQL As String

        connection = New SQLiteConnection("Data Source=" & databasestrings.dblink & "\settings\ustaking.db3;Version=3;")

        sSQL = "SELECT profile, system, systemalias FROM Ustaking WHERE profile=@profile"

        sSQL = sSQL & ";"

        command = New SQLiteCommand(sSQL, connection)
        ' The profile text is bound as a parameter, so a name containing quotes is matched exactly
        ' as it appears in the list.
        command.Parameters.AddWithValue("@profile", currentprofile)

        Try
            connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()


                ' The row is attached to the table first and then filled in place. Values come
                ' straight from the reader, so a NULL column arrives as DBNull in the String
                ' column.
                newrow = systemtable.NewRow

                systemtable.Rows.Add(newrow)

                newrow("Profile") = reader("profile")
                newrow("System") = reader("system")
                newrow("Alias") = reader("systemalias")

            End While
            reader.Close()

        Catch ex As SQLiteException

            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            connection.Close()

        End Try
        ' Rebinds with a fresh view and reapplies the layout, because rebinding can regenerate the
        ' grid's columns and lose the hidden and width settings.
        Dim DV As New DataView(systemtable)
        grid.DataSource = DV
        finalrecorddisplay()
    End Sub

    ''' <summary>
    ''' Imports the system in the grid's current row. With no current row it does nothing. Otherwise
    ''' it loads that system's settings, saves them into the active slot, rebinds the universal
    ''' screen's bets grid to the recalculated bets and closes this form.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        If grid.CurrentRow Is Nothing Then Exit Sub
        Dim selectedindex As Integer = grid.CurrentRow.Index
        ' Both values come from the bound cells, the hidden Profile cell included. A DBNull value
        ' becomes an empty string through ToString.
        Dim temprofile As String = grid.Rows(selectedindex).Cells("Profile").Value.ToString
        Dim systemname As String = grid.Rows(selectedindex).Cells("System").Value.ToString
        ' The new instance is immediately replaced by the object returned from getsettings.
        Dim temp As New stakingvar
        temp = getsettings(temprofile, systemname)


        saveimport(temp)

        ' saveimport has already recalculated the bets, so this view shows the imported system's
        ' results on the universal screen.
        Dim systemdv As New DataView(systemcalcs.systembets)

        universal.systembetsgrid.DataSource = systemdv
        universal.systembetsgrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        universal.setcolumnwidths()
        MessageBox.Show("Import Completed !")

        Me.Close()
    End Sub

    ''' <summary>
    ''' Dispatches on othervariables.selectedsystemview, 1 to 8; any other value imports nothing.
    ''' Each branch runs the same sequence for its slot: stamp the slot name, assign the slot's
    ''' global, run the databasesaves routines, refresh the main screen, recompute the bets, reload
    ''' the universal screen, and refresh XML selections when registered. Saves use
    ''' othervariables.profile, the active profile, not the profile the settings were read from, so
    ''' the import copies settings from one profile into another.
    ''' </summary>
    Sub saveimport(temp As stakingvar)
        If othervariables.selectedsystemview = 1 Then
            ' Stamped before saving so every stored record carries the target slot's name rather
            ' than the source system's name.
            temp.mastersystem = "System1"
            system1variables = temp
            ' Each save routine receives the slot name, the imported settings and the active
            ' profile; together they rewrite that slot's stored settings one area at a time.
            databasesaves.saveback("System1", temp, othervariables.profile)
            databasesaves.saveback2("System1", temp, othervariables.profile)
            databasesaves.savealias("System1", temp, othervariables.profile)

            databasesaves.saveautoinput("System1", temp, othervariables.profile)
            databasesaves.saveexcel("System1", temp, othervariables.profile)
            databasesaves.savedetect("System1", temp, othervariables.profile)
            databasesaves.savemastersystems("System1", temp, othervariables.profile)
            databasesaves.saveplacement("System1", temp, othervariables.profile)
            databasesaves.savetargets("System1", temp, othervariables.profile)
            databasesaves.saveuserinput("System1", temp, othervariables.profile)
            databasesaves.savexml("System1", temp, othervariables.profile)
            databasesaves.savebettimer("System1", temp, othervariables.profile)
            databasesaves.savegeneral("System1", temp, othervariables.profile)
            databasesaves.savedetect("System1", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System1", temp, othervariables.profile)

            ' Runs after the saves, so the refreshed titles and alias names reflect the imported
            ' settings.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            ' Recalculates from system1variables, which now holds the imported settings and their
            ' selectedplan, and replaces the shared systembets with the result.
            systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
            universal.loadup()

            If isregistered = True Then
                ' The first argument is 4; of the eight flags, only the one for this branch's slot
                ' is True, here the first.
                getxmlselections(4, True, False, False, False, False, False, False, False)
            End If
        ElseIf othervariables.selectedsystemview = 2 Then
            ' Same sequence as slot 1, aimed at System2 and system2variables.
            temp.mastersystem = "System2"
            system2variables = temp

            databasesaves.saveback("System2", temp, othervariables.profile)
            databasesaves.saveback2("System2", temp, othervariables.profile)
            databasesaves.savealias("System2", temp, othervariables.profile)

            databasesaves.saveautoinput("System2", temp, othervariables.profile)
            databasesaves.saveexcel("System2", temp, othervariables.profile)
            databasesaves.savedetect("System2", temp, othervariables.profile)
            databasesaves.savemastersystems("System2", temp, othervariables.profile)
            databasesaves.saveplacement("System2", temp, othervariables.profile)
            databasesaves.savetargets("System2", temp, othervariables.profile)
            databasesaves.saveuserinput("System2", temp, othervariables.profile)
            databasesaves.savexml("System2", temp, othervariables.profile)
            databasesaves.savebettimer("System2", temp, othervariables.profile)
            databasesaves.savegeneral("System2", temp, othervariables.profile)
            databasesaves.savedetect("System2", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System2", temp, othervariables.profile)
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the second flag position, matching slot 2.
                getxmlselections(4, False, True, False, False, False, False, False, False)
            End If
        ElseIf othervariables.selectedsystemview = 3 Then
            ' Same sequence, aimed at System3 and system3variables.
            temp.mastersystem = "System3"
            system3variables = temp

            databasesaves.saveback("System3", temp, othervariables.profile)
            databasesaves.saveback2("System3", temp, othervariables.profile)
            databasesaves.savealias("System3", temp, othervariables.profile)


            databasesaves.saveautoinput("System3", temp, othervariables.profile)
            databasesaves.saveexcel("System3", temp, othervariables.profile)
            databasesaves.savedetect("System3", temp, othervariables.profile)
            databasesaves.savemastersystems("System3", temp, othervariables.profile)
            databasesaves.saveplacement("System3", temp, othervariables.profile)
            databasesaves.savetargets("System3", temp, othervariables.profile)
            databasesaves.saveuserinput("System3", temp, othervariables.profile)
            databasesaves.savexml("System3", temp, othervariables.profile)
            databasesaves.savebettimer("System3", temp, othervariables.profile)
            databasesaves.savegeneral("System3", temp, othervariables.profile)
            databasesaves.savedetect("System3", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System3", temp, othervariables.profile)
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            ' Stakes are recomputed with system3flag, the flag belonging to this slot.
            systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the third flag position, matching slot 3.
                getxmlselections(4, False, False, True, False, False, False, False, False)
            End If
        ElseIf othervariables.selectedsystemview = 4 Then
            ' Same sequence, aimed at System4 and system4variables.
            temp.mastersystem = "System4"
            system4variables = temp
            databasesaves.saveback("System4", temp, othervariables.profile)
            databasesaves.saveback2("System4", temp, othervariables.profile)
            databasesaves.savealias("System4", temp, othervariables.profile)


            databasesaves.saveautoinput("System4", temp, othervariables.profile)
            databasesaves.saveexcel("System4", temp, othervariables.profile)
            databasesaves.savedetect("System4", temp, othervariables.profile)
            databasesaves.savemastersystems("System4", temp, othervariables.profile)
            databasesaves.saveplacement("System4", temp, othervariables.profile)
            databasesaves.savetargets("System4", temp, othervariables.profile)
            databasesaves.saveuserinput("System4", temp, othervariables.profile)
            databasesaves.savexml("System4", temp, othervariables.profile)
            databasesaves.savebettimer("System4", temp, othervariables.profile)
            databasesaves.savegeneral("System4", temp, othervariables.profile)
            databasesaves.savedetect("System4", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System4", temp, othervariables.profile)
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the fourth flag position, matching slot 4.
                getxmlselections(4, False, False, False, True, False, False, False, False)
            End If
        ElseIf othervariables.selectedsystemview = 5 Then
            ' Same sequence, aimed at System5 and system5variables.
            temp.mastersystem = "System5"
            system5variables = temp


            databasesaves.saveback("System5", temp, othervariables.profile)
            databasesaves.saveback2("System5", temp, othervariables.profile)
            databasesaves.savealias("System5", temp, othervariables.profile)

            databasesaves.saveautoinput("System5", temp, othervariables.profile)
            databasesaves.saveexcel("System5", temp, othervariables.profile)
            databasesaves.savedetect("System5", temp, othervariables.profile)
            databasesaves.savemastersystems("System5", temp, othervariables.profile)
            databasesaves.saveplacement("System5", temp, othervariables.profile)
            databasesaves.savetargets("System5", temp, othervariables.profile)
            databasesaves.saveuserinput("System5", temp, othervariables.profile)
            databasesaves.savexml("System5", temp, othervariables.profile)
            databasesaves.savebettimer("System5", temp, othervariables.profile)
            databasesaves.savegeneral("System5", temp, othervariables.profile)
            databasesaves.savedetect("System5", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System5", temp, othervariables.profile)

            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the fifth flag position, matching slot 5.
                getxmlselections(4, False, False, False, False, True, False, False, False)
            End If
        ElseIf othervariables.selectedsystemview = 6 Then
            ' Same sequence, aimed at System6 and system6variables.
            temp.mastersystem = "System6"
            system6variables = temp

            databasesaves.saveback("System6", temp, othervariables.profile)
            databasesaves.saveback2("System6", temp, othervariables.profile)
            databasesaves.savealias("System6", temp, othervariables.profile)


            databasesaves.saveautoinput("System6", temp, othervariables.profile)
            databasesaves.saveexcel("System6", temp, othervariables.profile)
            databasesaves.savedetect("System6", temp, othervariables.profile)
            databasesaves.savemastersystems("System6", temp, othervariables.profile)
            databasesaves.saveplacement("System6", temp, othervariables.profile)
            databasesaves.savetargets("System6", temp, othervariables.profile)
            databasesaves.saveuserinput("System6", temp, othervariables.profile)
            databasesaves.savexml("System6", temp, othervariables.profile)
            databasesaves.savebettimer("System6", temp, othervariables.profile)
            databasesaves.savegeneral("System6", temp, othervariables.profile)
            databasesaves.savedetect("System6", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System6", temp, othervariables.profile)
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the sixth flag position, matching slot 6.
                getxmlselections(4, False, False, False, False, False, True, False, False)
            End If
        ElseIf othervariables.selectedsystemview = 7 Then
            ' Same sequence, aimed at System7 and system7variables.
            temp.mastersystem = "System7"
            system7variables = temp

            databasesaves.saveback("System7", temp, othervariables.profile)
            databasesaves.saveback2("System7", temp, othervariables.profile)
            databasesaves.savealias("System7", temp, othervariables.profile)


            databasesaves.saveautoinput("System7", temp, othervariables.profile)
            databasesaves.saveexcel("System7", temp, othervariables.profile)
            databasesaves.savedetect("System7", temp, othervariables.profile)
            databasesaves.savemastersystems("System7", temp, othervariables.profile)
            databasesaves.saveplacement("System7", temp, othervariables.profile)
            databasesaves.savetargets("System7", temp, othervariables.profile)
            databasesaves.saveuserinput("System7", temp, othervariables.profile)
            databasesaves.savexml("System7", temp, othervariables.profile)
            databasesaves.savebettimer("System7", temp, othervariables.profile)
            databasesaves.savegeneral("System7", temp, othervariables.profile)
            databasesaves.savedetect("System7", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System7", temp, othervariables.profile)
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the seventh flag position, matching slot 7.
                getxmlselections(4, False, False, False, False, False, False, True, False)
            End If
        ElseIf othervariables.selectedsystemview = 8 Then
            ' Last slot handled; same sequence, aimed at System8 and system8variables. A view
            ' number above 8 falls through to End If and saves nothing.
            temp.mastersystem = "System8"
            system8variables = temp


            databasesaves.saveback("System8", temp, othervariables.profile)
            databasesaves.saveback2("System8", temp, othervariables.profile)
            databasesaves.savealias("System8", temp, othervariables.profile)


            databasesaves.saveautoinput("System8", temp, othervariables.profile)
            databasesaves.saveexcel("System8", temp, othervariables.profile)
            databasesaves.savedetect("System8", temp, othervariables.profile)
            databasesaves.savemastersystems("System8", temp, othervariables.profile)
            databasesaves.saveplacement("System8", temp, othervariables.profile)
            databasesaves.savetargets("System8", temp, othervariables.profile)
            databasesaves.saveuserinput("System8", temp, othervariables.profile)
            databasesaves.savexml("System8", temp, othervariables.profile)
            databasesaves.savebettimer("System8", temp, othervariables.profile)
            databasesaves.savegeneral("System8", temp, othervariables.profile)
            databasesaves.savedetect("System8", temp, othervariables.profile)
            databasesaves.savedaysrefresh("System8", temp, othervariables.profile)

            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            ' Stakes are recomputed with system8flag, and the result replaces the shared
            ' systembets as in the other branches.
            systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
            universal.loadup()
            If isregistered = True Then
                ' The True is in the eighth and final flag position, matching slot 8.
                getxmlselections(4, False, False, False, False, False, False, False, True)
            End If

        End If
    End Sub

End Class
