''' <summary>
''' Chooses which market groups the race list loads: the ticked entries become the profile's
''' dailyqplchecked (comma-separated, in the exact wording the loaders test) and are saved. The
''' list is used from the next refresh on. Tag is 1 once saved (the caller sets it to 0).
''' </summary>
Public Class racelistbuilder

    Private Sub racelistbuilder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim chosen() As String = Split(profilesettings1.dailyqplchecked, ",")
        For i As Integer = 0 To marketlist.Items.Count - 1
            marketlist.SetItemChecked(i, chosen.Contains(marketlist.Items(i).ToString))
        Next
    End Sub

    Private Sub okbutton_Click(sender As Object, e As EventArgs) Handles okbutton.Click
        Dim chosen As New List(Of String)
        For Each item As Object In marketlist.CheckedItems
            chosen.Add(item.ToString)
        Next
        profilesettings1.dailyqplchecked = String.Join(",", chosen)
        databasesaves.savesettings(profilesettings1, profile)
        Me.Tag = 1
        Me.Close()
    End Sub

    Private Sub cancelbutton_Click(sender As Object, e As EventArgs) Handles cancelbutton.Click
        Me.Close()
    End Sub
End Class
