''' <summary>
''' Vendor-side rights. elevated unlocks the admin-only controls (hunter export, hunter upload,
''' discarded presets) for an account the licensing server marks as elevated, in the form of the
''' licence checks of globalfunctions. Unlike those, it fails closed: no answer means no rights.
''' </summary>
Module mastermodule

    Public Function elevated(ByVal email As String, ByVal userid As String) As Boolean
        Try
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            Dim request As Net.WebRequest = Net.WebRequest.Create("https://www.licensing.example/unlock/elevated.php?userid=" & Uri.EscapeDataString(userid) & "&email=" & Uri.EscapeDataString(email))
            request.Timeout = 5000
            Dim output As String
            Using response As Net.WebResponse = request.GetResponse()
                Using reader As New IO.StreamReader(response.GetResponseStream())
                    output = reader.ReadToEnd()
                End Using
            End Using
            For Each nd As System.Xml.Linq.XElement In System.Xml.Linq.XElement.Parse(output).Descendants()
                If nd.Value = "OK" Then Return True
            Next
            Return False
        Catch
            Return False
        End Try
    End Function

End Module
