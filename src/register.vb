Imports System.Net
Imports System.IO

Public Class register
    Public webpagetext As String

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' In Visual Basic an empty string compares equal to Nothing, so a blank box shows the
        ' prompt and no request is sent.
        If emailbox.Text = Nothing Then
            customdia.desc.Text = "Please enter an email address"
            customdia.ShowDialog()
        Else
            ' The global email is set before unlockscript runs because the request builds its
            ' query string from it.
            email = emailbox.Text
            unlockscript()

        End If

    End Sub

    Sub unlockscript()
        Try
            ' Sets TLS 1.2 for the whole process through ServicePointManager, before the request
            ' is created.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ' If(email, "") sends an empty parameter when email is Nothing, and EscapeDataString
            ' percent-encodes characters such as @ and +.
            Dim webpageatt As String = "https://licensing.example/LANTAVAN/unlock/unlock.php?email=" & Uri.EscapeDataString(If(email, "")) & "&userid=" & liveuserid
            Dim query As WebRequest = WebRequest.Create(webpageatt)
            ' After 5000 ms a WebException is thrown and handled by the Catch below.
            query.Timeout = 5000
            Dim resp As WebResponse = query.GetResponse
            Dim stream As StreamReader = New StreamReader(resp.GetResponseStream())
            webpagetext = stream.ReadToEnd
            stream.Close()
            'xmlconvert
            Dim jobs = XElement.Parse(webpagetext)

            ' Descendants visits every element in document order, so the first matching status
            ' text or serialid element decides the outcome. If nothing matches, the method ends
            ' with no message.
            For Each job In jobs.Descendants
                If job.Value = "NO FREE LICENSE" Then
                    customdia.desc.Text = "Unable To Unlock LANTAVAN Software. You have used up your 2 available licences. Contact Support to reset your unlocks."
                    customdia.ShowDialog()
                    GoTo fin
                End If
                If job.Value = "NO MATCHING EMAIL" Then
                    customdia.desc.Text = "Unable To Unlock LANTAVAN Software. There is no trace of your Email Address in our database. Contact Support if you have subscribed to the LANTAVAN."
                    customdia.ShowDialog()
                    GoTo fin
                End If
                If job.Value = "OK" Then

                End If

                ' On a serialid element, the serial is saved under "Default" and the user is
                ' marked registered. The main screen and the tipster table are then refreshed and
                ' the form closes.
                If job.Name = "serialid" Then
                    serialid = job.Value
                    email = email
                    saveuserstuff("Default")
                    customdia.desc.Text = "You have successfully unlocked the LANTAVAN Software !"
                    customdia.ShowDialog()
                    isregistered = True
                    mainscreen.regdisplay()
                    masterselections.refreshtipstertable()
                    Try
                    Catch
                        MessageBox.Show("Error retreiving the selections from registration. Try restarting the software. ")
                    End Try
                    Me.Close()
                    GoTo fin
                End If

            Next

        Catch ex As Exception
            ' Network errors, timeouts and parse failures all end with this one message.
            customdia.desc.Text = "Please check you are connected to the internet. If you believe you are and are still getting this message please contact support."
            customdia.ShowDialog()

        End Try

fin:
    End Sub

    Private Sub register_Load(sender As Object, e As EventArgs) Handles Me.Load
        emailtextbox.Text = email
        useridbox.Text = liveuserid
        ' The literal text "nothing" stands for no serial and is shown as a blank box.
        If serialid = "nothing" Then
            serialidbox.Text = ""
        Else
            serialidbox.Text = serialid
        End If


        regunreg.Text = isregistered.ToString
        Dim oVersion As New Version
        oVersion = My.Application.Info.Version
        reglabel.Text = oVersion.Major.ToString + "." + oVersion.MajorRevision.ToString + "." + oVersion.Minor.ToString + "." & oVersion.MinorRevision

        emailbox.Focus()
        emailbox.Select()


    End Sub
End Class
