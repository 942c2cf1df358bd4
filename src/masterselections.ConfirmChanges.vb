Imports DevComponents.DotNetBar

''' <summary>
''' The rest of the Selections form's handlers: the user list's single add, unnamed favourite and
''' clear; the conditions' clear; the Confirm Changes buttons of the user-conditions, automated and
''' Excel tabs (the reverse of displayautomatedselection, saved with the databasesaves routines);
''' the Excel workbook picker; the blacklist of the live selections (selections.blacklist, which
''' checksuitable leaves out); and the timer that keeps the live lists current.
''' </summary>
Partial Public Class masterselections
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The automated, Excel and feed lists are replaced (not changed in place) by the main loop,
    ''' so every tick takes the system's current lists again and redraws them with the live grid.
    ''' Nothing is redrawn while the form is closed (hidden).
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The tick does nothing while the form is hidden, so a closed form costs no redraws.
        If Not Visible Then Exit Sub
        ' Only systems 1 to 8 have lists. Any other selectedsystemview leaves the boxes as they
        ' were.
        If selectedsystemview < 1 Or selectedsystemview > 8 Then Exit Sub
        ' The system number is 1-based and the arrays below are 0-based. For example, system 3
        ' gives n = 2, which picks autoselections3, excelselections3 and jsonselections3.
        Dim n As Integer = selectedsystemview - 1
        ' The array literal is built again on every tick, so it holds whatever object each
        ' numbered field refers to at that moment, not one captured earlier.
        autoselectionsarray = {autoselections1, autoselections2, autoselections3, autoselections4, autoselections5, autoselections6, autoselections7, autoselections8}(n)
        excelselectionsarray = {excelselections1, excelselections2, excelselections3, excelselections4, excelselections5, excelselections6, excelselections7, excelselections8}(n)
        ' The feed box is drawn from the jsonselections lists, even though its array and loader
        ' are named xml.
        xmlselectionsarray = {jsonselections1, jsonselections2, jsonselections3, jsonselections4, jsonselections5, jsonselections6, jsonselections7, jsonselections8}(n)
        loadautobox(autoselectionsarray)
        loadexcelbox(excelselectionsarray)
        loadxmlbox(xmlselectionsarray)
        ' Runs after the three boxes are loaded, so the master views are rebuilt from the lists
        ' just taken.
        refreshmasterselections()
    End Sub

    Private Sub ButtonX36_Click(sender As Object, e As EventArgs) Handles ButtonX36.Click
        ' Only empty text is rejected. Anything else goes on to be normalised and added.
        If String.IsNullOrEmpty(selectionsingle.Text) Then
            ' The message box is shown inside the Using block of Centered_MessageBox(Me), which is
            ' disposed as soon as the box closes.
            Using New Centered_MessageBox(Me)
                MessageBox.Show("Text Box is empty. Enter any string and try again.")
            End Using
            Exit Sub
        End If
        ' Normalised as the conditions tab's single add (ButtonX4) does.
        Dim searchstring As String = selectionsingle.Text.ToUpper.Replace("'", "").Replace("’", "").Replace("‘", "").Trim
        ' The check runs on the normalised text. For example, "O’Neil " becomes "ONEIL", so typing
        ' "o'neil" later finds it and adds nothing.
        If Not userselectionsarray.Contains(searchstring) Then
            userselectionsarray.Add(searchstring)
            ' The list and the selectuser box are added to together, so item n of the box stays
            ' entry n of the list.
            selectuser.Items.Add(searchstring)
        End If
        ' The text box is cleared whether or not the entry was new.
        selectionsingle.Text = ""
        ' The count label is taken from the list rather than the box, so it shows the number of
        ' entries that are kept.
        usernoconditionstotal.Text = userselectionsarray.Count
        refreshmasterselections()
    End Sub

    ''' <summary>
    ''' Adds "rank#HH:mm#COURSE" for the race and favourite rank picked, the entry
    ''' userinput.checkunnamed turns into the first rank runners of that race.
    ''' </summary>
    Private Sub ButtonX15_Click(sender As Object, e As EventArgs) Handles ButtonX15.Click
        ' quadraces.Text is expected to read "COURSE#time". For example, "Ascot#14:30" splits into
        ' {"Ascot", "14:30"}.
        Dim race As String() = quadraces.Text.Split("#"c)
        ' OrElse means race(1) is read only when there are exactly two parts. Otherwise a text
        ' with no "#" would fail on the index before the message is shown.
        If race.Length <> 2 OrElse Not IsDate(race(1)) Then
            customdia.desc.Text = "There are no races available to add an unnamed favourite to."
            customdia.ShowDialog()
            Exit Sub
        End If
        ' For example, quadfav "2" with "Ascot#14:30" gives "2#14:30#ASCOT". The time is
        ' reformatted to HH:mm, so "2:30 PM" also becomes "14:30".
        Dim entry As String = quadfav.Text & "#" & CDate(race(1)).ToString("HH:mm") & "#" & race(0).ToUpper
        ' The same rank, time and course cannot be added twice. The same race with a different
        ' rank is a separate entry.
        If Not userselectionsarray.Contains(entry) Then
            userselectionsarray.Add(entry)
            selectuser.Items.Add(entry)
        End If
        usernoconditionstotal.Text = userselectionsarray.Count
        refreshmasterselections()
    End Sub

    Private Sub ButtonX27_Click(sender As Object, e As EventArgs) Handles ButtonX27.Click
        ' The list and the box are cleared together, and the count label then reads 0.
        userselectionsarray.Clear()
        selectuser.Items.Clear()
        usernoconditionstotal.Text = userselectionsarray.Count
        refreshmasterselections()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        userconditionsarray.Clear()
        ' The conditions box is redrawn from the now empty array, so it matches the array.
        loadconditionsbox(userconditionsarray)
        userconditionstotal.Text = userconditionsarray.Count
        refreshmasterselections()
    End Sub

    ''' <summary>
    ''' Confirm Changes of the user-conditions filters (saveuserinput; the steam filter through
    ''' saveback2).
    ''' </summary>
    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        ' Settings are looked up by the system number now shown. With no settings object for it,
        ' nothing is copied, saved or announced.
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        ' Combo boxes store SelectedIndex, so the saved value depends on item order, and it is -1
        ' when nothing is chosen.
        settings.ufavop = userfavop.SelectedIndex
        settings.ufavrank = userfavrank.Value
        settings.ufavop2 = userfavop2.SelectedIndex
        settings.ufavrank2 = userfavrank2.Value
        settings.ufavclear = userfavclear.Checked
        settings.ufavclearvalue = userfavclearvalue.Value
        settings.uminrunners = userminrunners.Value
        settings.umaxrunners = usermaxrunners.Value
        settings.uamountmatchedcheck = useramountmatchedcheck.Checked
        settings.uamountmatchedvalue = useramountmatchedvalue.Value
        settings.utick = usertickv.Value
        settings.uminwin = userminwin.Value
        settings.umaxwin = usermaxwin.Value
        settings.uminplace = userminplace.Value
        settings.umaxplace = usermaxplace.Value
        settings.uminextra = userminextra.Value
        settings.umaxextra = usermaxextra.Value
        settings.userclear = clearsel.Checked
        settings.usteamon = usteamonc.Checked
        settings.usteamop = usteamopv.SelectedIndex
        settings.usteam = usteamv.Value
        settings.usteamticks = usteamticksv.SelectedIndex
        ' Both saves run only after every field above is set. saveuserinput comes first and the
        ' steam fields are saved through saveback2.
        saveuserinput("System" & selectedsystemview, settings, profile)
        saveback2("System" & selectedsystemview, settings, profile)
        ToastNotification.Show(Me, "User Input Conditions Updated.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' Confirm Changes of the automated tab: its filters, the grey and favourite rows and the
    ''' drift/steam settings (saveautoinput and saveback2).
    ''' </summary>
    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        ' Same lookup and early exit as the user-conditions confirm.
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        settings.autominwin = autominwin.Value
        settings.automaxwin = automaxwin.Value
        settings.autominplace = autominplace.Value
        settings.automaxplace = automaxplace.Value
        settings.autominextra = autominextra.Value
        settings.automaxextra = automaxextra.Value
        settings.autominrunners = autominrunners.Value
        settings.automaxrunners = automaxrunners.Value
        settings.autoamountmatchedcheck = autoamountmatchedcheck.Checked
        settings.autoamountmatchedvalue = autoamountmatchedvalue.Value
        settings.autofavop = autofavopv.SelectedIndex
        settings.autofavrank = autofavrankv.Value
        settings.autofavop2 = autofavopv2.SelectedIndex
        settings.autofavrankx2 = autofavrankv2.Value
        settings.autotick = autotickv.Value
        ' autodynamic is also saved on its own by autodyn1_CheckedChanged.
        settings.autodynamic = autodyn1.Checked
        settings.usestring1v = usestring1.Checked
        settings.usestring2v = usestring2.Checked
        settings.usestring3v = usestring3.Checked
        settings.usestring4v = usestring4.Checked
        settings.string1v = string1.Text
        settings.string2v = string2.Text
        settings.string3v = string3.Text
        settings.string4v = string4.Text
        settings.autoglobalsteamon = autoglobalsteamonc.Checked
        settings.autoglobalsteamop = autoglobalsteamopv.SelectedIndex
        settings.autoglobalsteam = autoglobalsteamv.Value
        settings.autoglobalsteamticks = autoglobalsteamticksv.SelectedIndex
        settings.autousesearch = autousesearchc.Checked
        settings.autosearch = autosearchv.Text
        settings.autocheckuser1 = autocheck1.Checked
        settings.autocheckuser2 = autocheck2.Checked
        settings.autochecktipster = autocheck3.Checked
        settings.autousetime = autousetimec.Checked
        settings.autotime1 = autotime1v.Value
        settings.autotime2 = autotime2v.Value
        settings.autousetime2 = autousetime2c.Checked
        settings.autotime3 = autotime3v.Value
        settings.autotime4 = autotime4v.Value

        ' Row n of the grey and favourite blocks goes to the settings fields numbered n.
        Dim greycheck = {agreycheck1, agreycheck2, agreycheck3, agreycheck4, agreycheck5, agreycheck6, agreycheck7, agreycheck8}
        Dim greyop = {agreyop1, agreyop2, agreyop3, agreyop4, agreyop5, agreyop6, agreyop7, agreyop8}
        Dim greyfav = {agreyfav1, agreyfav2, agreyfav3, agreyfav4, agreyfav5, agreyfav6, agreyfav7, agreyfav8}
        Dim greymin = {agreymin1, agreymin2, agreymin3, agreymin4, agreymin5, agreymin6, agreymin7, agreymin8}
        Dim greymax = {agreymax1, agreymax2, agreymax3, agreymax4, agreymax5, agreymax6, agreymax7, agreymax8}
        Dim greyadd = {agreyadd1, agreyadd2, agreyadd3, agreyadd4, agreyadd5, agreyadd6, agreyadd7, agreyadd8}
        Dim favcheck = {afavcheck1, afavcheck2, afavcheck3, afavcheck4, afavcheck5, afavcheck6, afavcheck7, afavcheck8}
        Dim favrank = {afavrank1, afavrank2, afavrank3, afavrank4, afavrank5, afavrank6, afavrank7, afavrank8}
        Dim favmin = {afavmin1, afavmin2, afavmin3, afavmin4, afavmin5, afavmin6, afavmin7, afavmin8}
        Dim favmax = {afavmax1, afavmax2, afavmax3, afavmax4, afavmax5, afavmax6, afavmax7, afavmax8}
        Dim favadd = {afavadd1, afavadd2, afavadd3, afavadd4, afavadd5, afavadd6, afavadd7, afavadd8}
        Dim favchancecheck = {afavchancecheck1, afavchancecheck2, afavchancecheck3, afavchancecheck4, afavchancecheck5, afavchancecheck6, afavchancecheck7, afavchancecheck8}
        Dim favchance = {afavchance1, afavchance2, afavchance3, afavchance4, afavchance5, afavchance6, afavchance7, afavchance8}
        ' The fields are found by name through reflection. Each built name, such as "autogreyop3",
        ' must be a public instance field of stakingvar, or GetField returns Nothing and SetValue
        ' throws.
        Dim fields = GetType(stakingvar)
        ' The loop runs n from 1 to 8 and reads element n - 1. For example, n = 3 writes
        ' agreyop3.SelectedIndex into autogreyop3.
        For n As Integer = 1 To 8
            fields.GetField("autogreycheck" & n).SetValue(settings, greycheck(n - 1).Checked)
            fields.GetField("autogreyop" & n).SetValue(settings, greyop(n - 1).SelectedIndex)
            ' CTypeDynamic converts the control's Value to the field's own type, because
            ' FieldInfo.SetValue does not convert and throws on a type mismatch. The Checked and
            ' SelectedIndex values are passed as they are, so those fields must be Boolean and
            ' Integer.
            fields.GetField("autogreyfav" & n).SetValue(settings, CTypeDynamic(greyfav(n - 1).Value, fields.GetField("autogreyfav" & n).FieldType))
            fields.GetField("autogreymin" & n).SetValue(settings, CTypeDynamic(greymin(n - 1).Value, fields.GetField("autogreymin" & n).FieldType))
            fields.GetField("autogreymax" & n).SetValue(settings, CTypeDynamic(greymax(n - 1).Value, fields.GetField("autogreymax" & n).FieldType))
            fields.GetField("autogreyadd" & n).SetValue(settings, greyadd(n - 1).Checked)
            fields.GetField("autofavcheck" & n).SetValue(settings, favcheck(n - 1).Checked)
            fields.GetField("autofavrank" & n).SetValue(settings, CTypeDynamic(favrank(n - 1).Value, fields.GetField("autofavrank" & n).FieldType))
            fields.GetField("autofavmin" & n).SetValue(settings, CTypeDynamic(favmin(n - 1).Value, fields.GetField("autofavmin" & n).FieldType))
            fields.GetField("autofavmax" & n).SetValue(settings, CTypeDynamic(favmax(n - 1).Value, fields.GetField("autofavmax" & n).FieldType))
            fields.GetField("autofavadd" & n).SetValue(settings, favadd(n - 1).Checked)
            fields.GetField("autofavchancecheck" & n).SetValue(settings, favchancecheck(n - 1).Checked)
            fields.GetField("autofavchance" & n).SetValue(settings, CTypeDynamic(favchance(n - 1).Value, fields.GetField("autofavchance" & n).FieldType))
        Next
        settings.autofavreverse = autofavreversecheck.Checked

        settings.autodrifttickon = autodrifttickonc.Checked
        settings.autodriftpercenton = autodriftpercentonc.Checked
        settings.autodrifttick = autodrifttickv.Value
        settings.autodriftpercent = autodriftpercentv.Value
        settings.autosteamtickon = autosteamtickonc.Checked
        settings.autosteampercenton = autosteampercentonc.Checked
        settings.autosteamtick = autosteamtickv.Value
        settings.autosteampercent = autosteampercentv.Value

        ' As in the user-conditions confirm, both saves run after the loop and the drift/steam
        ' fields are set.
        saveautoinput("System" & selectedsystemview, settings, profile)
        saveback2("System" & selectedsystemview, settings, profile)
        ToastNotification.Show(Me, "Automated Selection Settings Updated.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

    Private Sub autodyn1_CheckedChanged(sender As Object, e As EventArgs) Handles autodyn1.CheckedChanged
        ' Setting Checked from code also raises CheckedChanged. While firstload is True the change
        ' is not saved.
        If firstload = True Then Exit Sub
        Dim settings As stakingvar = systemvariables(selectedsystemview)
        If settings Is Nothing Then Exit Sub
        settings.autodynamic = autodyn1.Checked
        ' Only autodynamic is copied, and only saveautoinput runs. Other edits on the tab stay
        ' unsaved until Confirm Changes.
        saveautoinput("System" & selectedsystemview, settings, profile)
        ToastNotification.Show(Me, "Dynamic List Updated.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub

    Private Sub exceldyn1_CheckedChanged(sender As Object, e As EventArgs) Handles exceldyn1.CheckedChanged
        If firstload = True Then Exit Sub
        ' saveexcelsettings stores the cell text together with the flag, so a changed cell box is
        ' saved here as well.
        saveexcelsettings()
        ToastNotification.Show(Me, "Dynamic List Updated.", Nothing, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)
    End Sub

    Private Sub ButtonX7_Click(sender As Object, e As EventArgs) Handles ButtonX7.Click
        saveexcelsettings()
        ToastNotification.Show(Me, "Excel Cell/Range Settings Updated.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

    ''' <summary>
    ''' Picks the workbook to link; Confirm Link (ButtonX21) opens workbox1's workbook and sheet.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        Using dialog As New OpenFileDialog
            dialog.Filter = "Excel Workbooks (*.xlsx;*.xlsm;*.xls)|*.xlsx;*.xlsm;*.xls"
            ' A cancelled dialog leaves the workbook list and selection unchanged.
            If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' A path already in the list is not added again.
            If Not workbox1.Items.Contains(dialog.FileName) Then workbox1.Items.Add(dialog.FileName)
            ' Setting SelectedItem raises SelectedIndexChanged only when the index changes.
            ' Picking the workbook that is already selected does not list its sheets again.
            workbox1.SelectedItem = dialog.FileName
        End Using
    End Sub

    ''' <summary>
    ''' Lists the sheets of the workbook picked, for the Main Working Sheet box.
    ''' </summary>
    Private Sub workbox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles workbox1.SelectedIndexChanged
        ' An empty text means no workbook is chosen, so Excel is not started.
        If workbox1.Text = "" Then Exit Sub
        Try
            ' Excel is reached late-bound through COM. The Open call runs before the sheet box is
            ' cleared, so a failed open keeps the previous sheet list.
            Dim book As Object = CreateObject("Excel.Application").Workbooks.Open(workbox1.Text)
            workbox2.Items.Clear()
            For Each sheet As Object In book.Worksheets
                workbox2.Items.Add(sheet.Name)
            Next
            ' The first sheet is preselected. A workbook with no sheets leaves the box empty.
            If workbox2.Items.Count > 0 Then workbox2.SelectedIndex = 0
        Catch ex As Exception
            ' Any failure, such as Excel not being installed or the file not opening, is reported
            ' in the dialog and not thrown.
            customdia.desc.Text = "An error has occured. The exception text is - " + ex.Message
            customdia.ShowDialog()
        End Try
    End Sub

    Private Sub livegrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles livegrid.CellClick
        ' A header click gives RowIndex -1. ButtonX17 checks the stored value against the grid
        ' before using it.
        rowselected = e.RowIndex
    End Sub

    Private Sub masterselections_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires only the first time the form is displayed. Later changes redraw the list
        ' through the blacklist buttons.
        loadblacklist()
    End Sub

    Sub loadblacklist()
        ' The box is always rebuilt in full from the blacklist, so it cannot drift from the list.
        userblack.Items.Clear()
        userblack.Items.AddRange(blacklist.ToArray)
    End Sub

    Private Sub ButtonX17_Click(sender As Object, e As EventArgs) Handles ButtonX17.Click
        ' The grid may have been redrawn since the click, so the stored row is checked against the
        ' current row count.
        If rowselected < 0 Or rowselected > livegrid.Rows.Count - 1 Then Exit Sub
        ' The name is taken from the "Selection" column, so that column name must exist in
        ' livegrid.
        Dim name As String = livegrid.Rows(rowselected).Cells("Selection").Value.ToString
        ' Names are kept once each, and adding one that is already listed only redraws the box.
        If Not blacklist.Contains(name) Then blacklist.Add(name)
        loadblacklist()
    End Sub

    Private Sub ButtonX23_Click(sender As Object, e As EventArgs) Handles ButtonX23.Click
        ' Every row now in the grid is added, with duplicates skipped as in the single add.
        For Each row As DataGridViewRow In livegrid.Rows
            Dim name As String = row.Cells("Selection").Value.ToString
            If Not blacklist.Contains(name) Then blacklist.Add(name)
        Next
        loadblacklist()
    End Sub

    Private Sub ButtonX16_Click(sender As Object, e As EventArgs) Handles ButtonX16.Click
        ' With no item selected, nothing is removed.
        If userblack.SelectedIndex = -1 Then Exit Sub
        ' The selected text is removed from the list itself, and the box is then rebuilt from it.
        blacklist.Remove(userblack.SelectedItem)
        loadblacklist()
    End Sub

    Private Sub ButtonX41_Click(sender As Object, e As EventArgs) Handles ButtonX41.Click
        ' Emptying the list means no live selection is left out on blacklist grounds.
        blacklist.Clear()
        loadblacklist()
    End Sub

End Class
