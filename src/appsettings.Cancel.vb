' Wires the ButtonX1 click to close the settings form; this handler reads and stores no values
' from the form.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class appsettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cancel: closes without saving.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' When the form was opened with ShowDialog, closing it this way gives the caller
        ' DialogResult.Cancel unless a result was already set.
        Me.Close()
    End Sub

End Class
