''' <summary>
''' Posts an email request to a remote web endpoint as a URL-encoded form and returns the server's
''' reply text. The form is built from the stored address and serial id plus the given subject and
''' body. Writing the request body happens outside the Try, so failures there reach the caller. Any
''' failure while getting or reading the response returns the fixed error text instead.
''' </summary>
Module emailstuff
    Public Function sendemail(ByVal subjecttext As String, ByVal contenttext As String) As String
        Dim emailaddy As String = appvariables.email
        Dim stitle As String = subjecttext
        Dim scomments As String = contenttext
        Dim sdids As String = appvariables.serialid


        ' Every value is URL-encoded so that spaces, ampersands or equals signs in the subject or
        ' comments cannot split the form or add fields.
        Dim strPost As String = "&Email=" & System.Net.WebUtility.UrlEncode(emailaddy) & "&Token=" & System.Net.WebUtility.UrlEncode(sdids) & "&Subject=" & System.Net.WebUtility.UrlEncode(stitle) & "&Comments=" & System.Net.WebUtility.UrlEncode(scomments)

        Dim myWebRequest As System.Net.WebRequest = System.Net.WebRequest.Create("https://www.mailrelay.example/email/send.php")
        ' SECOND, create a NEW request to the above mailapp
        myWebRequest.Method = "POST"
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(strPost)
        myWebRequest.ContentType = "application/x-www-form-urlencoded"
        myWebRequest.ContentLength = byteArray.Length

        Dim dataStream As System.IO.Stream = myWebRequest.GetRequestStream()

        dataStream.Write(byteArray, 0, byteArray.Length)
        dataStream.Close()

        ' THIRD, get the response from the above request
        Try
            Using response As System.Net.WebResponse = myWebRequest.GetResponse()
            ' FOURTH, read the response
            dataStream = response.GetResponseStream()
            Dim sreader As New System.IO.StreamReader(dataStream)
            Dim responsereader = sreader.ReadToEnd()
            sreader.Close()
            dataStream.Close()
            response.Close()
            Return responsereader
            End Using
        Catch
            Return "Error sending Email"
        End Try

    End Function
End Module
