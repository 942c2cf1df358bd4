''' <summary>
''' Confirms and removes the right-clicked race from the race list. Tag holds the race's Date,
''' Course and Event texts and its row; the race is kept out of later refreshes through
''' bannedmarkets (removebanned).
''' </summary>
Public Class racelistremoveraces

    Private Sub racelistremoveraces_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim race As ArrayList = CType(Me.Tag, ArrayList)
        info.Text = "Remove " & race(1).ToString & " " & race(2).ToString & " (" & race(0).ToString & ") from the race list ?"
    End Sub

    Private Sub okbutton_Click(sender As Object, e As EventArgs) Handles okbutton.Click
        Dim race As ArrayList = CType(Me.Tag, ArrayList)
        bannedmarkets.Add(race(0).ToString & "," & race(1).ToString & "," & race(2).ToString)
        displayraces()
        Me.Close()
    End Sub

    Private Sub cancelbutton_Click(sender As Object, e As EventArgs) Handles cancelbutton.Click
        Me.Close()
    End Sub
End Class
