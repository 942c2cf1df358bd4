' Stand-in for AutoUpdater.NET (namespace AutoUpdaterDotNET), which the program starts at
' start-up (mainscreen.FormLoad.vb). Start reads the update file at the url, <item><version/><url/>
' <changelog/></item>, in the background and, only when its version is newer than the running
' program's, offers the update in a form of UpdateFormSize: Update opens the download url; Skip
' and Remind Later, when shown, close the form. No answer or an unreadable file offers nothing.
Imports System.Reflection
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Xml.Linq

Namespace AutoUpdaterDotNET
    Public Class AutoUpdater
        Public Shared ShowSkipButton As Boolean = True
        Public Shared ShowRemindLaterButton As Boolean = True
        Public Shared UpdateFormSize As Size = Size.Empty

        Public Shared Sub Start(appCast As String)
            Dim ui As SynchronizationContext = SynchronizationContext.Current
            Dim installed As Version = If(Assembly.GetEntryAssembly(), Assembly.GetCallingAssembly()).GetName().Version
            Task.Run(Sub()
                         Dim item As XElement
                         Try
                             Using client As New Net.WebClient
                                 item = XElement.Parse(client.DownloadString(appCast)).DescendantsAndSelf("item").First()
                             End Using
                         Catch
                             Return
                         End Try
                         Dim available As Version = Nothing
                         If Not Version.TryParse(CStr(item.Element("version")), available) OrElse available <= installed Then Return
                         Dim offer As SendOrPostCallback = Sub(state) ShowOffer(installed, available, CStr(item.Element("url")))
                         If ui Is Nothing Then offer(Nothing) Else ui.Post(offer, Nothing)
                     End Sub)
        End Sub

        Private Shared Sub ShowOffer(installed As Version, available As Version, downloadUrl As String)
            Using form As New Form With {.Text = "Update Available", .StartPosition = FormStartPosition.CenterScreen}
                If Not UpdateFormSize.IsEmpty Then form.Size = UpdateFormSize
                Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 40}
                Dim update As New Button With {.Text = "Update", .AutoSize = True}
                AddHandler update.Click, Sub()
                                             ' This stub only hands the download url to
                                             ' Process.Start, whereas AutoUpdater.NET downloads
                                             ' the update itself and then starts it.
                                             Process.Start(downloadUrl)
                                             form.Close()
                                         End Sub
                buttons.Controls.Add(update)
                If ShowRemindLaterButton Then buttons.Controls.Add(CloseButton(form, "Remind Later"))
                If ShowSkipButton Then buttons.Controls.Add(CloseButton(form, "Skip"))
                form.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Padding = New Padding(12),
                    .Text = "A new version of " & Application.ProductName & " is available." & vbCrLf & vbCrLf &
                            "Version " & available.ToString() & " is available. You are using version " & installed.ToString() & "." & vbCrLf & vbCrLf &
                            "Download: " & downloadUrl})
                form.Controls.Add(buttons)
                form.ShowDialog()
            End Using
        End Sub

        ''' <summary>
        ''' Remind Later and Skip only close the form in this stub, whereas AutoUpdater.NET stores a
        ''' skipped version so it is not offered again, and asks when to remind.
        ''' </summary>
        Private Shared Function CloseButton(form As Form, text As String) As Button
            Dim b As New Button With {.Text = text, .AutoSize = True}
            AddHandler b.Click, Sub() form.Close()
            Return b
        End Function
    End Class
End Namespace
