''' <summary>
''' Dialog that either closes or opens a topic from the help file in the dblink folder, then closes
''' either way.
''' </summary>
Public Class grusserror

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked


        Dim hnamespace As String = dblink & "\LANTAVANHelp.chm"
        ' Changes the main screen's shared help provider, so later help lookups there also use
        ' this path.
        mainscreen.HelpProvider1.HelpNamespace = hnamespace

        Try
            Help.ShowHelp(Me, mainscreen.HelpProvider1.HelpNamespace, "LANTAVAN-GrussConnectionProblems.htm")
        Catch
            customdia.desc.Text = "Unable to open the offline help file. Plesae make sure that the help file is in the same directory as where you installed LANTAVAN."
            customdia.ShowDialog()
        End Try

        Me.Close()

    End Sub

End Class
