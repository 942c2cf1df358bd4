Imports System.Data.SQLite

Partial Public Class appsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports an exported profile file: a DataSet XML holding the profile's eight system rows as
    ''' tables "Ustaking" and "Ustaking2" and its global settings row as table "Usettings" (their rows
    ''' in settings\ustaking.db3, as the profile export writes them). With newprofile True the rows go
    ''' to a new profile named in TextBox3, created first with the default rows; otherwise they
    ''' overwrite the profile highlighted in ListBox1. Only the file's columns that the tables have
    ''' are written; the profile, system and unique key columns stay those of the target. When the
    ''' target is the profile in use, it is reloaded.
    ''' </summary>
    Sub importprofiledata(ByVal newprofile As Boolean)
        Dim target As String
        If newprofile Then
            target = TextBox3.Text.Trim
            If target = "" Or ListBox1.Items.Contains(target) Then
                MessageBox.Show("Please enter a unique New Profile Name.")
                Exit Sub
            End If
        Else
            If ListBox1.SelectedItem Is Nothing Then Exit Sub
            target = ListBox1.SelectedItem.ToString
        End If

        Dim dialog As New OpenFileDialog
        dialog.Filter = "Profile files (*.PROF)|*.PROF"
        If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim ds As New DataSet
        Try
            ds.ReadXml(dialog.FileName)
        Catch ex As Exception
            MessageBox.Show("This file is not a profile export. " & ex.Message)
            Exit Sub
        End Try
        If ds.Tables("Ustaking") Is Nothing Or ds.Tables("Usettings") Is Nothing Then
            MessageBox.Show("This file is not a profile export.")
            Exit Sub
        End If

        If newprofile Then
            addflagdefaultrow(target)
            addstakingdefaultrows(target)
            addstakingdefaultrows2(target)
            addsettingsdefaultrow(target)
        End If

        Dim conn As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        Try
            conn.Open()
            For Each row As DataRow In ds.Tables("Ustaking").Rows
                writeprofilerow(conn, "Ustaking", row, "profile = @profile AND system = @system", target)
            Next
            If ds.Tables("Usettings").Rows.Count > 0 Then
                writeprofilerow(conn, "Usettings", ds.Tables("Usettings").Rows(0), "profile = @profile", target)
            End If
            If ds.Tables("Ustaking2") IsNot Nothing Then
                For Each row As DataRow In ds.Tables("Ustaking2").Rows
                    writeprofilerow(conn, "Ustaking2", row, "profile2 = @profile AND system2 = @system", target)
                Next
            End If
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            conn.Close()
        End Try

        savelog("Profile imported into " & target & " from " & dialog.FileName)
        If target = profile Then changeprof(profile)
        MessageBox.Show("Profile imported into " & target & ".")
    End Sub

    ''' <summary>
    ''' Writes one imported row over the target profile's row of the table. Column names come from
    ''' the table itself, values are parameters.
    ''' </summary>
    Private Sub writeprofilerow(conn As SQLiteConnection, table As String, row As DataRow, where As String, target As String)
        Dim columns As New List(Of String)
        Using pragma As New SQLiteCommand("SELECT name FROM pragma_table_info('" & table & "')", conn)
            Using reader As SQLiteDataReader = pragma.ExecuteReader()
                While reader.Read()
                    Dim name As String = reader.GetString(0)
                    If row.Table.Columns.Contains(name) And Not {"profile", "system", "profile2", "system2", "uniquev"}.Contains(name) Then columns.Add(name)
                End While
            End Using
        End Using
        If columns.Count = 0 Then Exit Sub

        Dim sets As New List(Of String)
        Using command As New SQLiteCommand(conn)
            For i As Integer = 0 To columns.Count - 1
                sets.Add("`" & columns(i) & "` = @v" & i)
                command.Parameters.AddWithValue("@v" & i, row(columns(i)))
            Next
            command.Parameters.AddWithValue("@profile", target)
            If row.Table.Columns.Contains("system") Then command.Parameters.AddWithValue("@system", row("system").ToString)
            If row.Table.Columns.Contains("system2") Then command.Parameters.AddWithValue("@system", row("system2").ToString)
            command.CommandText = "UPDATE " & table & " SET " & String.Join(", ", sets) & " WHERE " & where
            command.ExecuteNonQuery()
        End Using
    End Sub

End Class
