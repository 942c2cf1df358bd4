Imports System.Data.SQLite

''' <summary>
''' The Selection Hunter's Query Auto Schedule (its ButtonX3): the rows of uhunter.db3's schedule
''' table (scheduledogs for the greyhound hunter), each naming a saved query (group and query), the
''' UK time it runs at and the systems its hits go to. Saving writes the rows back and reloads the
''' table the main loop runs them from (loadinitialschedules).
''' </summary>
Public Class hunterschedule
    Inherits Form

    Friend WithEvents grid As New DataGridView
    Friend WithEvents save As New Button
    ReadOnly tablename As String
    ReadOnly schedule As New DataTable

    Public Sub New(table As String)
        tablename = table
        Text = "Query Auto Schedule"
        Size = New Size(980, 420)
        StartPosition = FormStartPosition.CenterParent
        schedule.Columns.Add("Active", GetType(Boolean)).DefaultValue = False
        schedule.Columns.Add("_Group", GetType(String))
        schedule.Columns.Add("Profile", GetType(String))
        schedule.Columns.Add("Hours", GetType(Integer)).DefaultValue = 0
        schedule.Columns.Add("Minutes", GetType(Integer)).DefaultValue = 0
        For s As Integer = 1 To 8
            schedule.Columns.Add("System" & s, GetType(Boolean)).DefaultValue = False
        Next
        grid.Dock = DockStyle.Fill
        grid.BackgroundColor = Color.White
        save.Text = "Save Schedule"
        save.Dock = DockStyle.Bottom
        save.Height = 32
        Controls.Add(grid)
        Controls.Add(save)
    End Sub

    Private Sub hunterschedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim saved As New DataTable
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
            Try
                Dim da As New SQLiteDataAdapter("SELECT * FROM " & tablename & " ORDER BY ID ASC", conn)
                da.Fill(saved)
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
        For Each row As DataRow In saved.Rows
            Dim shown As DataRow = schedule.NewRow
            For Each c As DataColumn In schedule.Columns
                If saved.Columns.Contains(c.ColumnName) AndAlso Not IsDBNull(row(c.ColumnName)) Then shown(c) = CTypeDynamic(row(c.ColumnName), c.DataType)
            Next
            schedule.Rows.Add(shown)
        Next
        grid.DataSource = schedule
        grid.Columns("_Group").HeaderText = "Group"
        grid.Columns("Profile").HeaderText = "Query"
        grid.Columns("Hours").HeaderText = "Hour (UK)"
        grid.Columns("Minutes").HeaderText = "Minute"
    End Sub

    Private Sub save_Click(sender As Object, e As EventArgs) Handles save.Click
        grid.EndEdit()
        BindingContext(schedule).EndCurrentEdit()
        ' Rows naming neither a group nor a query are left out.
        For Each row As DataRow In schedule.Select("ISNULL(_Group, '') = '' AND ISNULL(Profile, '') = ''")
            schedule.Rows.Remove(row)
        Next
        For Each row As DataRow In schedule.Rows
            If row("_Group").ToString = "" Or row("Profile").ToString = "" Or CInt(row("Hours")) < 0 Or CInt(row("Hours")) > 23 Or CInt(row("Minutes")) < 0 Or CInt(row("Minutes")) > 59 Then
                MessageBox.Show("Each schedule needs a group, a query, an hour from 0 to 23 and a minute from 0 to 59.")
                Exit Sub
            End If
        Next
        Using conn As New SQLiteConnection("Data Source=" & dblink & "\settings\uhunter.db3;Version=3;")
            Try
                conn.Open()
                Using tr As SQLiteTransaction = conn.BeginTransaction
                    Call New SQLiteCommand("DELETE FROM " & tablename, conn, tr).ExecuteNonQuery()
                    For Each row As DataRow In schedule.Rows
                        Dim cmd As New SQLiteCommand("INSERT INTO " & tablename & " (Active, _Group, Profile, Hours, Minutes, System1, System2, System3, System4, System5, System6, System7, System8) " &
                                                     "VALUES (@Active, @_Group, @Profile, @Hours, @Minutes, @System1, @System2, @System3, @System4, @System5, @System6, @System7, @System8)", conn, tr)
                        For Each c As DataColumn In schedule.Columns
                            cmd.Parameters.AddWithValue("@" & c.ColumnName, If(c.DataType Is GetType(Boolean), row(c).ToString, row(c)))
                        Next
                        cmd.ExecuteNonQuery()
                    Next
                    tr.Commit()
                End Using
            Catch ex As SQLiteException
                MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
        End Using
        If tablename = "scheduledogs" Then loadinitialschedulesdogs() Else loadinitialschedules()
        DevComponents.DotNetBar.ToastNotification.Show(Me, "Schedule Saved", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

End Class
