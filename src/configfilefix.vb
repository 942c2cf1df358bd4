Imports System.Configuration
Imports System.IO

Module configfilefix

    ''' <summary>
    ''' If the file opens without error, nothing happens.
    ''' </summary>
    Public Sub CheckUserSettings()
        'This can be repeatedly called to ensure the file is reset if it is corrupt
        Dim path As String

        Try
            ' A user configuration file that cannot be parsed throws ConfigurationException, and
            ' ex.Filename names that file.
            Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
            path = config.FilePath

        Catch ex As System.Configuration.ConfigurationException
            path = ex.Filename

            ' if the file exists, prompt the user for removal
            If File.Exists(path) Then
                MessageBox.Show("One of the files needed to run LANTAVAN has become corrupted. This is not a problem as no settings are stored in this file. TSM will now try and delete the files so that it can be recreated. TSM will then shut down and restart.", "Corrupt File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                File.Delete(path)
                ' The application restarts once the file is deleted.
                Application.Restart()
            Else
                Throw
            End If
        End Try

    End Sub

End Module
