' Holds the hunter form's constructor, its disposal and its shared fields: two data tables, a
' records address, a limit kept as text and a first-load flag.
Imports ZedGraph

Partial Public Class hunter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim temptable As New DataTable
    Dim temptableback As New DataTable
    Dim mainurl As String = "https://www.racedata.example/RaceCards/api.php/records/H082020"
    Dim limitamount As String = "2000"
    Dim firstload As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base form is disposed even if disposing the components container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
