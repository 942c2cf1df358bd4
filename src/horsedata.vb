Public Class horsedata
    ''' <summary>
    ''' Fills the shared SelectionDialogAdv with this runner's name, then opens it.
    ''' </summary>
    Private Sub horsename_Click(sender As Object, e As EventArgs) Handles horsename.Click
        SelectionDialogAdv.info.Text = "This will add the Selection - " & horsename.Text & " to the Selection List for Each Ticked System."
        SelectionDialogAdv.Text = "Add " & horsename.Text & "?"
        Dim runnername As String
        runnername = horsename.Text.ToUpper
        ' Offsets 400 right and 350 down from racecards, so a form at (100, 50) puts the dialog at
        ' (500, 400).
        SelectionDialogAdv.Location = New Point(racecards.Location.X + 400, racecards.Location.Y + 350)
        ' The upper-cased name goes in Tag before ShowDialog, so it is already set when the dialog
        ' opens.
        SelectionDialogAdv.Tag = runnername
        SelectionDialogAdv.ShowDialog()
    End Sub

    Private Sub horsename_MouseEnter(sender As Object, e As EventArgs) Handles horsename.MouseEnter
        ' Tiled hover highlight, which MouseLeave removes.
        horsename.BackgroundImage = ImageList2.Images(0)
        horsename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
    End Sub

    Private Sub horsename_MouseLeave(sender As Object, e As EventArgs) Handles horsename.MouseLeave
        horsename.BackgroundImage = Nothing
    End Sub
End Class
