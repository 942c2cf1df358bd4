' Form that holds selection lists, a string-to-string condition map, two public data tables and
' two button grid columns, building its designer layout on construction and releasing designer
' components on dispose.
Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    Dim firstload As Boolean = True
    Dim filterfirstload As Boolean = True
    Dim userselectionsarray As New ArrayList
    Dim userconditionsarray As New Dictionary(Of String, String)
    Dim autoselectionsarray As New ArrayList
    Dim excelselectionsarray As New ArrayList
    Dim xmlselectionsarray As New ArrayList
    Dim rowselected As Integer = 0
    ''' <summary>
    ''' Set when the form instance is created, not when it is first shown.
    ''' </summary>
    Dim lasttipsterrefresh As Date = Date.Now
    Public mastertemp As New DataTable
    Public number As Integer = 0
    Dim column1 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    Dim column2 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
    Public secondrytemp As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only on an explicit dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still disposes even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
