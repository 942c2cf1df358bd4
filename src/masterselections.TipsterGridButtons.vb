Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the tipster grid's two button columns (once; finalrecorddisplay rebinds the grid), first
    ''' in the row: column1 uses the tipster for the system shown, column2 asks for access.
    ''' </summary>
    Sub addtipstercolumns()
        If displaytipsters.Columns.Contains(column1) = False Then
            displaytipsters.Columns.Add(column1)
        End If
        column1.UseColumnTextForButtonValue = True
        column1.Text = "Use"
        column1.DisplayIndex = 0
        If displaytipsters.Columns.Contains(column2) = False Then
            displaytipsters.Columns.Add(column2)
        End If
        column2.UseColumnTextForButtonValue = True
        column2.Text = "Register"
        column2.DisplayIndex = 1
    End Sub

    ''' <summary>
    ''' Use: a subscribed tipster becomes the system's feed (saved and fetched as Set to None does
    ''' for None). Register: the access request form for the tipster's feed, then the list is read
    ''' again.
    ''' </summary>
    Private Sub displaytipsters_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles displaytipsters.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = displaytipsters.Rows(e.RowIndex)
        If e.ColumnIndex = column1.Index Then
            If row.Cells("Subscribed").Value.ToString <> "Yes" Then
                MessageBox.Show("You are not subscribed to this Service/Tipster. Click Register to request access.")
                Exit Sub
            End If
            jsontipstertext.Text = row.Cells("Name").Value.ToString
            jsonurltext.Text = row.Cells("Url").Value.ToString
            saveandrefreshtipster()
        ElseIf e.ColumnIndex = column2.Index Then
            registertipster.registerhidden.Text = row.Cells("Url").Value.ToString
            registertipster.ShowDialog(Me)
            refreshtipstertable()
        End If
    End Sub
End Class
