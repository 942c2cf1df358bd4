Imports DevComponents.DotNetBar
Imports System.Drawing
Public Class dogdata
    Private Sub horsename_Click(sender As Object, e As EventArgs) Handles horsename.Click
        SelectionDialogAdvDogs.info.Text = "This will add the Selection - " & horsename.Text & " to the Selection List for Each Ticked System."
        SelectionDialogAdvDogs.Text = "Add " & horsename.Text & "?"
        Dim aph = horsename.Text.ToUpper
        ' The dialog opens 400 pixels right of and 350 below the racecardsdog window's top-left
        ' corner, so (100, 50) gives (500, 400).
        SelectionDialogAdvDogs.Location = New Point(racecardsdog.Location.X + 400, racecardsdog.Location.Y + 350)
        ' The dialog gets the upper-cased name through its Tag, so "Rover" arrives as "ROVER".
        SelectionDialogAdvDogs.Tag = aph
        SelectionDialogAdvDogs.ShowDialog()
    End Sub

    Private Sub horsename_MouseEnter(sender As Object, e As EventArgs) Handles horsename.MouseEnter
        ' The hover highlight tiles the list's first image across the label.
        horsename.BackgroundImage = ImageList2.Images(0)
        horsename.BackgroundImageLayout = ImageLayout.Tile
    End Sub

    Private Sub horsename_MouseLeave(sender As Object, e As EventArgs) Handles horsename.MouseLeave
        ' Clearing the image on leave means the highlight shows only while the pointer is over the
        ' name.
        horsename.BackgroundImage = Nothing
    End Sub
End Class
