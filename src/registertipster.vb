''' <summary>
''' Builds a tipster access request from the user's stored email, user ID, serial ID and the hidden
''' register field, emails it, reports success or failure, then closes the form.
''' </summary>
Public Class registertipster


    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click

        Dim message As String = "Tipster Access Request from - " & vbCrLf
        message = message & "Email - " & appvariables.email & vbCrLf
        message = message & "UserID - " & appvariables.liveuserid & vbCrLf
        message = message & "SerialID - " & appvariables.serialid & vbCrLf
        message = message & "Tipster - " & registerhidden.Text & vbCrLf

        message = message & "Thanks !"


        Dim up As String = emailstuff.sendemail("Tipster Access Request", message)

        ' Success is judged only by the returned text containing "Email sent!"; anything else
        ' counts as failure.
        If up.Contains("Email sent!") Then
            MessageBox.Show("Email sent successfully. Please allow 24 hours for the request to be reviewed and processed")
        Else
            MessageBox.Show("There was an error sending the email. Email support@tipsdesk.example direct for assistance.")
        End If


        ' The form closes whether or not sending succeeded.
        Me.Close()


    End Sub
End Class
