' Hooks two application events: CheckUserSettings runs at startup, and any unhandled exception
' becomes a text report that is shown in brief, passed to savelog, and does not close the
' application.
Imports Microsoft.VisualBasic.ApplicationServices

Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
            CheckUserSettings()
        End Sub

        Private Sub MyApplication_UnhandledException(sender As Object, e As UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Try
                'GRAB ERROR
                Dim str As String = ""
                ' TargetSite can be Nothing, so its name is only added when it is present.
                If e.Exception.TargetSite IsNot Nothing Then str += e.Exception.TargetSite.Name + Environment.NewLine
                ' Each part ends with a newline, so the report lists method name, message, source
                ' and stack trace on separate lines.
                str += e.Exception.Message + Environment.NewLine
                str += e.Exception.[Source] + Environment.NewLine
                str += e.Exception.StackTrace + Environment.NewLine

                MessageBox.Show("Something wrong happened. You can report this to support at support@softwarevendor.example. A copy of the error message has been written to the daily bet log. Error Message reads -" + e.Exception.Message, "Unhandled Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                savelog(str)

                ' False stops the framework from shutting the program down after the error.
                e.ExitApplication = False
            Catch ex As Exception
                ' Reached if building, showing or saving the report throws; a fixed line is logged
                ' instead.
                savelog("Unhandled Exception. Unable to fetch the error message")
                e.ExitApplication = False
            End Try
        End Sub
    End Class
End Namespace
