''' <summary>
''' The greyhound Selection Hunter. It uses exactly the hunter form's controls (f1..f10, c1..c10,
''' o1..o10, s1..s10, v1..v10, odds, favourite rank, notes), so it is that form under its own name
''' and default instance, as presetsdogs.vb opens and fills it.
''' </summary>
Public Class hunterdogs
    Inherits hunter

    ' Greyhound criteria, cards and back-test in place of the horse ones (greyhoundhunter.vb).
    Private Sub hunterdogs_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        adddogcriteria(Me)
        whichdata.Enabled = False
    End Sub

    Public Overrides Function runquery(usedisplay As Boolean) As DataTable
        Return runquerydogs(Me, usedisplay)
    End Function

    Public Overrides Function runqueryback(usedisplay As Boolean) As DataTable
        Return runquerybackdogs(Me, usedisplay)
    End Function

    Public Overrides Sub finaldisplay(temptable As DataTable)
        showdogs(Me, temptable)
    End Sub

    Public Overrides Sub finaldisplayback(temptable As DataTable)
        showbacktestdogs(Me, temptable)
    End Sub
End Class
