' Prepares the hunter search form on load: it empties the results grids and progress bar, fills
' the criteria and operator lists, and clears the ten checkbox and value pairs and the notes
' before the settings list and last-used values are loaded. The back-data panel limits both date
' pickers to a window ending yesterday, then restores dates, odds ranges and favourite filters
' from hunterholdingvariables. Export-all stays hidden unless mastermodule.elevated returns true.
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Partial Public Class hunter
    Inherits Form

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the Win32 WS_EX_COMPOSITED style, which double-buffers painting of the form and
            ' its child controls to reduce flicker.
            cp.ExStyle = cp.ExStyle Or &H2000000
            Return cp
        End Get
    End Property


    Private Sub hunter_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        resultsgrid.BackgroundColor = Color.White
        resultsgridback.BackgroundColor = Color.White
        resultsgrid.Columns.Clear()
        ProgressBar1.Value = 0

        addcriteria()
        addoperator()
        addstringoperator()
        addtruefalse()

        ' clearlast runs before loadlastused, so the fields start empty whatever loadlastused
        ' sets.
        clearlast()
        loadsettingslist()

        loadlastused()

        f1.Focus()

        SuperTabControl1.SelectedTabIndex = 0
        backswitch.Value = False

        loadbackdatasettings()
        zg2.Visible = False
        whichdata.SelectedIndex = 0

        exportall.Visible = False

        If mastermodule.elevated(appvariables.email, appvariables.userid) = True Then
            exportall.Visible = True
        End If

    End Sub

    Sub clearlast()
        f1.Checked = False
        f2.Checked = False
        f3.Checked = False
        f4.Checked = False
        f5.Checked = False
        f6.Checked = False
        f7.Checked = False
        f8.Checked = False
        f9.Checked = False
        f10.Checked = False

        v1.Text = ""
        v2.Text = ""
        v3.Text = ""
        v4.Text = ""
        v5.Text = ""
        v6.Text = ""
        v7.Text = ""
        v8.Text = ""
        v9.Text = ""
        v10.Text = ""

        notes.Text = ""

    End Sub

    Sub loadbackdatasettings()
        ' The window runs from six months and one day ago to yesterday, so today is never
        ' selectable. For example, on 15 March the range is 14 September to 14 March.
        DateTimePicker1.MinDate = (Date.Now.AddMonths(-6).AddDays(-1)).ToShortDateString
        DateTimePicker1.MaxDate = (Date.Now.AddDays(-1)).ToShortDateString
        DateTimePicker2.MinDate = (Date.Now.AddMonths(-6).AddDays(-1)).ToShortDateString
        DateTimePicker2.MaxDate = (Date.Now.AddDays(-1)).ToShortDateString
        ' A stored date outside the allowed range makes the assignment throw. The start picker
        ' then falls back to the earliest allowed date and the end picker to the latest.
        Try
            DateTimePicker1.Value = hunterholdingvariables.date1v.ToShortDateString
        Catch
            DateTimePicker1.Value = DateTimePicker1.MinDate
        End Try
        Try
            DateTimePicker2.Value = hunterholdingvariables.date2v.ToShortDateString
        Catch
            DateTimePicker2.Value = DateTimePicker2.MaxDate
        End Try

        minodds.Value = hunterholdingvariables.minv
        maxodds.Value = hunterholdingvariables.maxv
        useplacec.Checked = hunterholdingvariables.useminmax2v
        minodds2.Value = hunterholdingvariables.minv2
        maxodds2.Value = hunterholdingvariables.maxv2
        userfavop.SelectedIndex = hunterholdingvariables.favopv
        userfavrank.Value = hunterholdingvariables.favv
        comvalue.Value = hunterholdingvariables.comv
        dupc.Checked = hunterholdingvariables.dupv
        userfavop2.SelectedIndex = hunterholdingvariables.favopv2
        userfavrank2.Value = hunterholdingvariables.favv2
    End Sub

End Class
