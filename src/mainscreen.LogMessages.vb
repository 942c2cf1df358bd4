' Two private helpers format each message with a single placeholder, then pass it to the matching
' log writer.
Partial Class mainscreen
    Inherits System.Windows.Forms.Form

    Private Sub WriteLog2Message(message As String)
        ' A lone "{0}" placeholder leaves the message text unchanged.
        writeToLog2(String.Format("{0}", message))
    End Sub

    Private Sub WriteLog3Message(message As String)
        writeToLog3(String.Format("{0}", message))
    End Sub
End Class
