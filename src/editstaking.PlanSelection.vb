' Handles the staking-plan editor form. Choosing a plan name in listplans switches
' SuperTabControl1 to that plan's settings tab and retitles the form. ButtonX4 runs checksettings
' and saveallsettings, then closes the form. CreateParams turns on composited painting for the
' whole window, and recalcvalue raises a number by a step that grows with its size.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Collections.Concurrent
Imports System.Net.Mail
Imports System.Data.SQLite
Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WS_EX_COMPOSITED (0x02000000) makes Windows paint the form and all its child controls
    ''' bottom-to-top with double buffering. This reduces flicker when the many tabs and controls
    ''' redraw together.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or 33554432  ' WS_EX_COMPOSITED
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Maps the selected plan name to a fixed tab index by exact, case-sensitive string comparison.
    ''' Every If is tested, but the names are distinct, so at most one matches. A name missing from
    ''' the table leaves the current tab unchanged, though the title is still rewritten below. The
    ''' indices mostly follow list order, except "Lay % Rec Liab" goes to tab 36 while "Lay XYZ"
    ''' through "Lay 1 Point" take tabs 32 to 35.
    ''' </summary>
    Private Sub listplans_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listplans.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is chosen. In that case SelectedItem is Nothing, and
        ' calling ToString on it would throw.
        If listplans.SelectedIndex = -1 Then
            Exit Sub
        End If
        If listplans.SelectedItem.ToString = "Level/Perc." Then
            SuperTabControl1.SelectedTabIndex = 0
        End If
        If listplans.SelectedItem.ToString = "D alembert" Then
            SuperTabControl1.SelectedTabIndex = 1
        End If
        If listplans.SelectedItem.ToString = "Parlay" Then
            SuperTabControl1.SelectedTabIndex = 2
        End If
        If listplans.SelectedItem.ToString = "Pro" Then
            SuperTabControl1.SelectedTabIndex = 3
        End If

        If listplans.SelectedItem.ToString = "Secure" Then
            SuperTabControl1.SelectedTabIndex = 4
        End If
        If listplans.SelectedItem.ToString = "Fixed" Then
            SuperTabControl1.SelectedTabIndex = 5

        End If
        If listplans.SelectedItem.ToString = "Kelly" Then
            SuperTabControl1.SelectedTabIndex = 6
        End If
        If listplans.SelectedItem.ToString = "Square Root" Then
            SuperTabControl1.SelectedTabIndex = 7
        End If
        If listplans.SelectedItem.ToString = "Labouchere" Then
            SuperTabControl1.SelectedTabIndex = 8
        End If
        If listplans.SelectedItem.ToString = "Retirement" Then
            SuperTabControl1.SelectedTabIndex = 9
        End If
        If listplans.SelectedItem.ToString = "Bookies Bank" Then
            SuperTabControl1.SelectedTabIndex = 10
        End If
        If listplans.SelectedItem.ToString = "Bookies Bank V2" Then
            SuperTabControl1.SelectedTabIndex = 11
        End If
        If listplans.SelectedItem.ToString = "XYZ" Then
            SuperTabControl1.SelectedTabIndex = 12
        End If
        If listplans.SelectedItem.ToString = "Up X Down Y" Then
            SuperTabControl1.SelectedTabIndex = 13
        End If
        If listplans.SelectedItem.ToString = "LP 28" Then
            SuperTabControl1.SelectedTabIndex = 14
        End If
        If listplans.SelectedItem.ToString = "Recovery" Then
            SuperTabControl1.SelectedTabIndex = 15
        End If
        If listplans.SelectedItem.ToString = "Recovery Type 2" Then
            SuperTabControl1.SelectedTabIndex = 16
        End If
        If listplans.SelectedItem.ToString = "Recovery Type 3" Then
            SuperTabControl1.SelectedTabIndex = 17
        End If
        If listplans.SelectedItem.ToString = "SAW" Then
            SuperTabControl1.SelectedTabIndex = 18
        End If
        If listplans.SelectedItem.ToString = "Rolling Doubles" Then
            SuperTabControl1.SelectedTabIndex = 19
        End If
        If listplans.SelectedItem.ToString = "Coup Master" Then
            SuperTabControl1.SelectedTabIndex = 20
        End If
        If listplans.SelectedItem.ToString = "1 Point" Then
            SuperTabControl1.SelectedTabIndex = 21
        End If
        If listplans.SelectedItem.ToString = "i-TSM Plan" Then
            SuperTabControl1.SelectedTabIndex = 22
        End If
        If listplans.SelectedItem.ToString = "Lay Level/Perc." Then
            SuperTabControl1.SelectedTabIndex = 23
        End If
        If listplans.SelectedItem.ToString = "Lay Liability" Then
            SuperTabControl1.SelectedTabIndex = 24
        End If
        If listplans.SelectedItem.ToString = "Lay Mixed" Then
            SuperTabControl1.SelectedTabIndex = 25
        End If
        If listplans.SelectedItem.ToString = "Lay Maria" Then
            SuperTabControl1.SelectedTabIndex = 26
        End If
        If listplans.SelectedItem.ToString = "Lay Ladder" Then
            SuperTabControl1.SelectedTabIndex = 27
        End If
        If listplans.SelectedItem.ToString = "Lay Kelly" Then
            SuperTabControl1.SelectedTabIndex = 28
        End If
        If listplans.SelectedItem.ToString = "Lay 1-4" Then
            SuperTabControl1.SelectedTabIndex = 29
        End If
        If listplans.SelectedItem.ToString = "Lay HiPro86 SP4" Then
            SuperTabControl1.SelectedTabIndex = 30
        End If
        If listplans.SelectedItem.ToString = "Lay % Recovery" Then
            SuperTabControl1.SelectedTabIndex = 31
        End If
        If listplans.SelectedItem.ToString = "Lay % Rec Liab" Then
            SuperTabControl1.SelectedTabIndex = 36
        End If
        If listplans.SelectedItem.ToString = "Lay XYZ" Then
            SuperTabControl1.SelectedTabIndex = 32
        End If
        If listplans.SelectedItem.ToString = "Lay % Up Down" Then
            SuperTabControl1.SelectedTabIndex = 33
        End If
        If listplans.SelectedItem.ToString = "Lay Goff" Then
            SuperTabControl1.SelectedTabIndex = 34
        End If
        If listplans.SelectedItem.ToString = "Lay 1 Point" Then
            SuperTabControl1.SelectedTabIndex = 35
        End If

        Title.Text = listplans.SelectedItem.ToString & " Staking Plan"

        ' The test runs on the full title, so "Mixed" and "Maria" match "Lay Mixed" and "Lay
        ' Maria". Or evaluates all three Contains calls, unlike OrElse.
        If Title.Text.Contains("Mixed") Or Title.Text.Contains("Maria") Or Title.Text.Contains("Lay Kelly") Then
            Title.Text = Title.Text & " - Single Bets Only. Not Suitable for Split or Dutch Betting."
        End If

    End Sub

    ''' <summary>
    ''' Calls checksettings before saveallsettings, then closes the form. If either call throws,
    ''' Close is never reached and the form stays open.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        checksettings()
        saveallsettings()

        Close()
    End Sub

    ''' <summary>
    ''' Returns value plus a step taken from the first band whose upper bound value does not exceed.
    ''' The steps are 0.01 up to 2, 0.02 up to 3, 0.05 up to 4, 0.1 up to 6, 0.2 up to 10, 0.5 up to
    ''' 20, 1 up to 30, 2 up to 50, 5 up to 100 and 10 up to 1000. Bounds are inclusive, so 2.0
    ''' becomes 2.01, 2.5 becomes 2.52 and 3.0 becomes 3.02. With no As clause, the result comes
    ''' back as an Object holding the Double.
    ''' </summary>
    Public Function recalcvalue(ByVal value As Double)
        If value <= 2.0 Then
            value = value + 0.01
        ElseIf value <= 3.0 Then
            value = value + 0.02
        ElseIf value <= 4.0 Then
            value = value + 0.05
        ElseIf value <= 6.0 Then
            value = value + 0.1
        ElseIf value <= 10.0 Then
            value = value + 0.2
        ElseIf value <= 20.0 Then
            value = value + 0.5
        ElseIf value <= 30.0 Then
            value = value + 1.0
        ElseIf value <= 50.0 Then
            value = value + 2.0
        ElseIf value <= 100.0 Then
            value = value + 5
        ElseIf value <= 1000.0 Then
            ' Values above 100 up to 1000 rise by 10. For example, 995 becomes 1005, and any later
            ' call returns 1005 unchanged because no band covers values above 1000.
            value = value + 10
        End If

        ' The sum is returned as computed, without rounding to the step size.
        Return value
    End Function
End Class
