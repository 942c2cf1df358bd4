''' <summary>
''' Keeps the race list's selected row on the next race due after the current time plus the
''' profile's loop time in minutes. checkquick1 reads the selected row's Date and, once that time is
''' no longer ahead, calls mostrecentwin. mostrecentwin then scans every row and moves the current
''' cell to the earliest upcoming race.
''' </summary>
Module racelistmanagement
    Sub mostrecentwin() ' gets the most recent race closest to item dateaddminutes

        If mainscreen.racelist.Rows.Count = 0 Then Exit Sub
        Dim rcevent As Boolean = False
        Dim minone As Integer = 0
        Dim minnext As New Date
        minnext = Date.Now
        If profilesettings1.looptime <> 0 Then minnext = minnext.AddMinutes(profilesettings1.looptime)
        Dim mindiff As TimeSpan
        Dim lowerdate As Integer = 100000
        ' This loop picks the row with the smallest positive gap under 100000 seconds. With a
        ' target of 12:05 and rows at 12:03, 12:10 and 12:30, the gaps are -120, 300 and 1500, so
        ' the 12:10 row wins. Rows with equal gaps keep the earlier row.
        For Each row As DataGridViewRow In mainscreen.racelist.Rows
            Dim nextdate As Date = row.Cells("Date").Value
            mindiff = nextdate - minnext
            If mindiff.TotalSeconds < lowerdate And mindiff.TotalSeconds > 0 Then
                minone = row.Index
                lowerdate = mindiff.TotalSeconds
                rcevent = True
            Else
            End If
        Next

        If rcevent = False Then Exit Sub
        Dim currentrow As Integer = 0
        Try
            ' When no row is current, this access throws and the code falls back to row 0.
            currentrow = mainscreen.racelist.CurrentRow.Index
        Catch
            currentrow = 0

        End Try
        If Not currentrow = minone Then
            mainscreen.racelist.CurrentCell = mainscreen.racelist.Rows(minone).Cells(0)
        End If
    End Sub
    Sub checkquick1() ' while change the race to most recent raceist 1 mois
        If mainscreen.racelist.Rows.Count = 0 Then Exit Sub
        Dim rows1 = mainscreen.racelist.Rows.Count
        Dim rcevent As Boolean = False
        Dim minone As Integer = 0
        Dim minnext As New Date
        minnext = Date.Now

        If profilesettings1.looptime <> 0 Then minnext = minnext.AddMinutes(profilesettings1.looptime)


        Dim mindiff As TimeSpan
        Dim lowerdate As Integer = 100000

        Dim currentrow As Integer = 0
        Try
            currentrow = mainscreen.racelist.CurrentRow.Index
        Catch
            currentrow = 0

        End Try
        Dim nextdate As Date = mainscreen.racelist.Rows(currentrow).Cells("Date").Value
        mindiff = nextdate - minnext
        ' A gap of exactly zero counts as passed, so it triggers a rescan.
        If mindiff.TotalSeconds > 0 Then
        Else
            If currentrow < rows1 Then
                mostrecentwin()
            End If
        End If

    End Sub
End Module
