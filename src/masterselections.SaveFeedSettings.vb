' Writes the settings shown on this form back into one of eight per-system variable sets, saves
' them, and refreshes that system's tipster selections. selectedsystemview, from 1 to 8, picks
' which systemNvariables object receives the control values and which "SystemN" key goes with the
' profile to savexml, saveexcel or saveback2. Any other value skips the per-system work.
' saveandrefreshtipster, run by ButtonX8, first calls savexmlsettings so that the URL and dynamic
' flag it reads back are the ones just entered. It then fetches a table, clears, keeps or rebuilds
' jsonselectionsN according to the table's Status, and redraws the master list and the XML box.
' The form controls are shared by all eight systems, so whichever system is selected at call time
' receives what they hold.
Imports LANTAVAN.othervariables
Imports DevComponents.DotNetBar
Partial Public Class masterselections
    Inherits Form

    ''' <summary>
    ''' Stores the tipster text, feed URL, refresh check and dynamic flag of the shown system, then
    ''' saves them through savexml under that system's key. saveandrefreshtipster relies on this
    ''' running first, because it reads jsonurl and jsondynamic back from the same variables.
    ''' </summary>
    Public Sub savexmlsettings()
        ' Every branch has the same shape, and only the systemNvariables object and the "SystemN"
        ' key change. An edit to one branch has to be repeated in all eight.
        If selectedsystemview = 1 Then

            ' The fields are copied before savexml so that the saved record holds the current
            ' control values rather than the previous ones.
            system1variables.jsontipster = jsontipstertext.Text
            system1variables.jsonurl = jsonurltext.Text
            system1variables.jsonrefresh = jsonrefreshcheck.Checked
            ' jsondynamic is passed to getmatches later by saveandrefreshtipster, so this flag
            ' decides how the next refresh merges selections.
            system1variables.jsondynamic = jsondyn1.Checked

            ' The key string and the variables object must belong to the same system. Pairing
            ' "System1" with another system's variables would file the settings under the wrong
            ' system.
            savexml("System1", system1variables, profile)

        ElseIf selectedsystemview = 2 Then

            system2variables.jsontipster = jsontipstertext.Text
            system2variables.jsonurl = jsonurltext.Text
            system2variables.jsonrefresh = jsonrefreshcheck.Checked
            system2variables.jsondynamic = jsondyn1.Checked
            ' Example: with the view set to 2, a URL typed into jsonurltext lands in
            ' system2variables.jsonurl and is saved under System2.
            savexml("System2", system2variables, profile)

        ElseIf selectedsystemview = 3 Then

            system3variables.jsontipster = jsontipstertext.Text
            system3variables.jsonurl = jsonurltext.Text
            system3variables.jsonrefresh = jsonrefreshcheck.Checked
            system3variables.jsondynamic = jsondyn1.Checked
            ' System 3 takes the same four values into system3variables and saves them under
            ' System3.
            savexml("System3", system3variables, profile)

        ElseIf selectedsystemview = 4 Then
            system4variables.jsontipster = jsontipstertext.Text
            system4variables.jsonurl = jsonurltext.Text
            system4variables.jsonrefresh = jsonrefreshcheck.Checked
            system4variables.jsondynamic = jsondyn1.Checked
            savexml("System4", system4variables, profile)

        ElseIf selectedsystemview = 5 Then
            system5variables.jsontipster = jsontipstertext.Text
            system5variables.jsonurl = jsonurltext.Text
            system5variables.jsonrefresh = jsonrefreshcheck.Checked
            system5variables.jsondynamic = jsondyn1.Checked
            ' System 5 follows the identical pattern with system5variables.
            savexml("System5", system5variables, profile)

        ElseIf selectedsystemview = 6 Then
            system6variables.jsontipster = jsontipstertext.Text
            system6variables.jsonurl = jsonurltext.Text
            system6variables.jsonrefresh = jsonrefreshcheck.Checked
            system6variables.jsondynamic = jsondyn1.Checked
            savexml("System6", system6variables, profile)

        ElseIf selectedsystemview = 7 Then
            system7variables.jsontipster = jsontipstertext.Text
            system7variables.jsonurl = jsonurltext.Text
            system7variables.jsonrefresh = jsonrefreshcheck.Checked
            system7variables.jsondynamic = jsondyn1.Checked
            savexml("System7", system7variables, profile)


        ElseIf selectedsystemview = 8 Then
            system8variables.jsontipster = jsontipstertext.Text
            system8variables.jsonurl = jsonurltext.Text
            system8variables.jsonrefresh = jsonrefreshcheck.Checked
            system8variables.jsondynamic = jsondyn1.Checked
            ' System 8 is the last case. A view of 0 or 9 falls past End If, so nothing is copied
            ' or saved.
            savexml("System8", system8variables, profile)


        End If
    End Sub
    ''' <summary>
    ''' Copies the Excel cell/range and dynamic flag into the variables of the system now shown and
    ''' saves them, as savexmlsettings does for the tipster feed.
    ''' </summary>
    Public Sub saveexcelsettings()
        ' Only the cell and the dynamic flag are written here. The tipster fields already in the
        ' variables stay as they were and are not re-read from the form.
        If selectedsystemview = 1 Then
            system1variables.cellno = owncell.Text
            system1variables.exceldynamic = exceldyn1.Checked
            ' saveexcel, not savexml, receives the same key, variables object and profile.
            saveexcel("System1", system1variables, profile)
        ElseIf selectedsystemview = 2 Then
            system2variables.cellno = owncell.Text
            system2variables.exceldynamic = exceldyn1.Checked
            saveexcel("System2", system2variables, profile)
        ElseIf selectedsystemview = 3 Then
            system3variables.cellno = owncell.Text
            system3variables.exceldynamic = exceldyn1.Checked
            saveexcel("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then
            system4variables.cellno = owncell.Text
            system4variables.exceldynamic = exceldyn1.Checked
            saveexcel("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then
            system5variables.cellno = owncell.Text
            system5variables.exceldynamic = exceldyn1.Checked
            saveexcel("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then
            system6variables.cellno = owncell.Text
            system6variables.exceldynamic = exceldyn1.Checked
            saveexcel("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then
            system7variables.cellno = owncell.Text
            system7variables.exceldynamic = exceldyn1.Checked
            saveexcel("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then
            system8variables.cellno = owncell.Text
            system8variables.exceldynamic = exceldyn1.Checked
            ' As in savexmlsettings, a view outside 1 to 8 stores nothing.
            saveexcel("System8", system8variables, profile)
        End If
    End Sub
    ''' <summary>
    ''' Saves the tipster settings and fetches the feed for the shown system. It then updates that
    ''' system's selections according to the fetch status, refreshes the master list and notifies
    ''' the user.
    ''' </summary>
    Public Sub saveandrefreshtipster()
        ' This must come first. The fetch below reads jsonurl from the system variables, so
        ' without this save a newly typed URL would only be used on the next click.
        savexmlsettings()

        ' Only the branch for the shown system runs, so the other seven systems keep their tables
        ' and selections untouched.
        If selectedsystemview = 1 Then
            ' The second argument matches the view number. For example, system 1 reads
            ' system1variables.jsonurl, passes 1, and the returned table replaces jsontable1.
            jsontable1 = getdata(system1variables.jsonurl, 1)


            ' The returned table must carry a Status entry in ExtendedProperties, because its
            ' ToString is read directly. "None" empties this system's selections, "Fail" only logs
            ' and keeps the earlier selections, and any other status rebuilds them.
            If jsontable1.ExtendedProperties("Status").ToString = "None" Then
                ' Clear empties the existing collection in place rather than assigning a new one.
                ' Nothing is logged in this case.
                jsonselections1.Clear()
            ElseIf jsontable1.ExtendedProperties("Status").ToString = "Fail" Then
                ' On failure the previous jsonselections1 stays in place, so the master list below
                ' is rebuilt from the older selections.
                savelog("Selections Refresh Attempted for System 1 - Fail")
            Else


                ' getmatches receives the existing selections, the dynamic flag just saved and the
                ' new table. Its return value replaces jsonselections1.
                jsonselections1 = getmatches(jsonselections1, system1variables.jsondynamic, jsontable1)

                ' A plain log entry marks a refresh that reached the rebuild step.
                savelog("Selections Refresh Attempted for System 1")
            End If

        ElseIf selectedsystemview = 2 Then


            ' System 2 follows the same flow with jsontable2, jsonselections2 and the number 2.
            jsontable2 = getdata(system2variables.jsonurl, 2)


            If jsontable2.ExtendedProperties("Status").ToString = "None" Then
                jsonselections2.Clear()
            ElseIf jsontable2.ExtendedProperties("Status").ToString = "Fail" Then
                savelog("Selections Refresh Attempted for System 2 - Fail")
            Else
                jsonselections2 = getmatches(jsonselections2, system2variables.jsondynamic, jsontable2)
                savelog("Selections Refresh Attempted for System 2")
            End If

        ElseIf selectedsystemview = 3 Then

            ' System 3 uses jsontable3, jsonselections3 and system3variables; the status handling
            ' is unchanged.
            jsontable3 = getdata(system3variables.jsonurl, 3)


            If jsontable3.ExtendedProperties("Status").ToString = "None" Then
                jsonselections3.Clear()
            ElseIf jsontable3.ExtendedProperties("Status").ToString = "Fail" Then
                savelog("Selections Refresh Attempted for System 3 - Fail")
            Else
                jsonselections3 = getmatches(jsonselections3, system3variables.jsondynamic, jsontable3)
                savelog("Selections Refresh Attempted for System 3")
            End If
        ElseIf selectedsystemview = 4 Then

            ' System 4 fetches into jsontable4 using the URL just saved for system 4.
            jsontable4 = getdata(system4variables.jsonurl, 4)


            If jsontable4.ExtendedProperties("Status").ToString = "None" Then
                jsonselections4.Clear()
            ElseIf jsontable4.ExtendedProperties("Status").ToString = "Fail" Then
                savelog("Selections Refresh Attempted for System 4 - Fail")
            Else
                jsonselections4 = getmatches(jsonselections4, system4variables.jsondynamic, jsontable4)
                savelog("Selections Refresh Attempted for System 4")
            End If
        ElseIf selectedsystemview = 5 Then

            ' System 5 fetches into jsontable5; a Fail status keeps jsonselections5 as it was.
            jsontable5 = getdata(system5variables.jsonurl, 5)


            If jsontable5.ExtendedProperties("Status").ToString = "None" Then
                jsonselections5.Clear()
            ElseIf jsontable5.ExtendedProperties("Status").ToString = "Fail" Then
                savelog("Selections Refresh Attempted for System 5 - Fail")
            Else
                jsonselections5 = getmatches(jsonselections5, system5variables.jsondynamic, jsontable5)
                savelog("Selections Refresh Attempted for System 5")
            End If
        ElseIf selectedsystemview = 6 Then

            ' System 6 fetches into jsontable6; a None status empties jsonselections6.
            jsontable6 = getdata(system6variables.jsonurl, 6)


            If jsontable6.ExtendedProperties("Status").ToString = "None" Then
                jsonselections6.Clear()
            ElseIf jsontable6.ExtendedProperties("Status").ToString = "Fail" Then
                savelog("Selections Refresh Attempted for System 6 - Fail")
            Else
                jsonselections6 = getmatches(jsonselections6, system6variables.jsondynamic, jsontable6)
                savelog("Selections Refresh Attempted for System 6")
            End If
        ElseIf selectedsystemview = 7 Then

            ' System 7 fetches into jsontable7 and rebuilds jsonselections7 on any other status.
            jsontable7 = getdata(system7variables.jsonurl, 7)


            If jsontable7.ExtendedProperties("Status").ToString = "None" Then
                jsonselections7.Clear()
            ElseIf jsontable7.ExtendedProperties("Status").ToString = "Fail" Then
                savelog("Selections Refresh Attempted for System 7 - Fail")
            Else
                jsonselections7 = getmatches(jsonselections7, system7variables.jsondynamic, jsontable7)
                savelog("Selections Refresh Attempted for System 7")
            End If
        ElseIf selectedsystemview = 8 Then

            ' System 8 is the last case. For any other view no fetch happens, but the steps after
            ' End If still run.
            jsontable8 = getdata(system8variables.jsonurl, 8)


            If jsontable8.ExtendedProperties("Status").ToString = "None" Then
                jsonselections8.Clear()
            ElseIf jsontable8.ExtendedProperties("Status").ToString = "Fail" Then
                ' Each log message carries the system number, so failures of different systems can
                ' be told apart in the log.
                savelog("Selections Refresh Attempted for System 8 - Fail")
            Else
                jsonselections8 = getmatches(jsonselections8, system8variables.jsondynamic, jsontable8)
                savelog("Selections Refresh Attempted for System 8")
            End If

        End If
        ' These three steps run after every branch, including after a Fail status or when the view
        ' is outside 1 to 8. The master list and the XML box are therefore redrawn, and the toast
        ' shown, on every call.
        refreshmasterselections()

        ' loadxmlbox is given xmlselectionsarray only after refreshmasterselections has run.
        loadxmlbox(xmlselectionsarray)
        ' The toast stays for 5000 ms at the bottom centre of this form.
        ToastNotification.Show(Me, "Refresh Completed", Nothing, 5000, eToastGlowColor.Blue, eToastPosition.BottomCenter)
    End Sub

    ''' <summary>
    ''' The button runs the whole save, fetch and redraw sequence.
    ''' </summary>
    Private Sub ButtonX8_Click(sender As Object, e As EventArgs) Handles ButtonX8.Click
        saveandrefreshtipster()


    End Sub

    ''' <summary>
    ''' Shows a fixed message box and does nothing else.
    ''' </summary>
    Private Sub ButtonX12_Click(sender As Object, e As EventArgs)
        MessageBox.Show("To Be Confirmed")
    End Sub


    ''' <summary>
    ''' Copies the shown system's filter conditions from the form into its variables. They cover the
    ''' favourite ranking, ranges, amount, tick, steam and time windows. The method then saves them
    ''' through savexml and saveback2.
    ''' </summary>
    Public Sub savejsonextra()
        ' As in the other methods, the view number picks the variables object and key, and a value
        ' outside 1 to 8 saves nothing.
        If selectedsystemview = 1 Then

            ' Combo boxes are stored by SelectedIndex, so each saved value is a position in the
            ' list. Reordering the list items would change what stored settings mean.
            system1variables.jsonfavop = jsonfavop.SelectedIndex
            system1variables.jsonfavrank = jsonfavrank.Value
            system1variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system1variables.jsonfavrank2 = jsonfavrank2.Value
            ' The clear check and its value are stored as separate fields, and the value is saved
            ' even when the box is unchecked.
            system1variables.jsonfavclear = jsonfavclear.Checked
            system1variables.jsonfavclearvalue = jsonfavclearvalue.Value

            ' Min and max pairs are copied as entered; nothing in this method compares a min with
            ' its max.
            system1variables.jsonminwin = jsonminwin.Value
            system1variables.jsonmaxwin = jsonmaxwin.Value
            system1variables.jsonminplace = jsonminplace.Value
            system1variables.jsonmaxplace = jsonmaxplace.Value
            system1variables.jsonminextra = jsonminextra.Value
            system1variables.jsonmaxextra = jsonmaxextra.Value
            ' The runner, amount, tick and steam fields are read from controls whose names end in
            ' v or c. These are not the controls named exactly like the fields.
            system1variables.jsonminrunner = jsonminrunnerv.Value
            system1variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system1variables.jsonamountcheck = jsonamountc.Checked
            system1variables.jsonamount = jsonamountv.Value
            system1variables.jsontick = jsontickv.Value
            system1variables.jsonsteamon = jsonsteamonc.Checked
            ' jsonsteamop and jsonsteamticks are stored as list positions, while jsonsteam is
            ' stored as a value.
            system1variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system1variables.jsonsteam = jsonsteamv.Value
            system1variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            ' Two use-time checks and four time values are saved independently; a time is kept
            ' even when its check is off.
            system1variables.jsonusetime = jsonusetime1c.Checked
            system1variables.jsonusetime2 = jsonusetime2c.Checked
            system1variables.jsontime1 = jsontime1v.Value
            system1variables.jsontime2 = jsontime2v.Value
            system1variables.jsontime3 = jsontime3v.Value
            system1variables.jsontime4 = jsontime4v.Value

            ' The same variables object goes first to savexml and then to saveback2, so both saves
            ' receive the values copied above.
            savexml("System1", system1variables, profile)
            ' saveback2 runs only here, not in savexmlsettings or saveexcelsettings.
            saveback2("System1", system1variables, profile)

        ElseIf selectedsystemview = 2 Then

            ' System 2 copies the same field list as system 1, from the same controls.
            system2variables.jsonfavop = jsonfavop.SelectedIndex
            system2variables.jsonfavrank = jsonfavrank.Value

            system2variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system2variables.jsonfavrank2 = jsonfavrank2.Value
            system2variables.jsonfavclear = jsonfavclear.Checked
            system2variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system2variables.jsonminwin = jsonminwin.Value
            system2variables.jsonmaxwin = jsonmaxwin.Value
            system2variables.jsonminplace = jsonminplace.Value
            system2variables.jsonmaxplace = jsonmaxplace.Value
            system2variables.jsonminextra = jsonminextra.Value
            system2variables.jsonmaxextra = jsonmaxextra.Value
            system2variables.jsonminrunner = jsonminrunnerv.Value
            system2variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system2variables.jsonamountcheck = jsonamountc.Checked
            system2variables.jsonamount = jsonamountv.Value
            system2variables.jsontick = jsontickv.Value
            system2variables.jsonsteamon = jsonsteamonc.Checked
            system2variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system2variables.jsonsteam = jsonsteamv.Value
            system2variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system2variables.jsonusetime = jsonusetime1c.Checked
            system2variables.jsonusetime2 = jsonusetime2c.Checked
            system2variables.jsontime1 = jsontime1v.Value
            system2variables.jsontime2 = jsontime2v.Value
            system2variables.jsontime3 = jsontime3v.Value
            system2variables.jsontime4 = jsontime4v.Value
            savexml("System2", system2variables, profile)
            saveback2("System2", system2variables, profile)

        ElseIf selectedsystemview = 3 Then


            ' System 3 repeats the field list. Any new condition has to be added to all eight
            ' branches, or some systems would never store it.
            system3variables.jsonfavop = jsonfavop.SelectedIndex
            system3variables.jsonfavrank = jsonfavrank.Value

            system3variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system3variables.jsonfavrank2 = jsonfavrank2.Value
            system3variables.jsonfavclear = jsonfavclear.Checked
            system3variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system3variables.jsonminwin = jsonminwin.Value
            system3variables.jsonmaxwin = jsonmaxwin.Value
            system3variables.jsonminplace = jsonminplace.Value
            system3variables.jsonmaxplace = jsonmaxplace.Value
            system3variables.jsonminextra = jsonminextra.Value
            system3variables.jsonmaxextra = jsonmaxextra.Value
            system3variables.jsonminrunner = jsonminrunnerv.Value
            system3variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system3variables.jsonamountcheck = jsonamountc.Checked
            system3variables.jsonamount = jsonamountv.Value
            system3variables.jsontick = jsontickv.Value
            system3variables.jsonsteamon = jsonsteamonc.Checked
            system3variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system3variables.jsonsteam = jsonsteamv.Value
            system3variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system3variables.jsonusetime = jsonusetime1c.Checked
            system3variables.jsonusetime2 = jsonusetime2c.Checked
            system3variables.jsontime1 = jsontime1v.Value
            system3variables.jsontime2 = jsontime2v.Value
            system3variables.jsontime3 = jsontime3v.Value
            system3variables.jsontime4 = jsontime4v.Value

            savexml("System3", system3variables, profile)
            saveback2("System3", system3variables, profile)
        ElseIf selectedsystemview = 4 Then

            ' System 4 copies into system4variables and saves under System4.
            system4variables.jsonfavop = jsonfavop.SelectedIndex
            system4variables.jsonfavrank = jsonfavrank.Value

            system4variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system4variables.jsonfavrank2 = jsonfavrank2.Value
            system4variables.jsonfavclear = jsonfavclear.Checked
            system4variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system4variables.jsonminwin = jsonminwin.Value
            system4variables.jsonmaxwin = jsonmaxwin.Value
            system4variables.jsonminplace = jsonminplace.Value
            system4variables.jsonmaxplace = jsonmaxplace.Value
            system4variables.jsonminextra = jsonminextra.Value
            system4variables.jsonmaxextra = jsonmaxextra.Value
            system4variables.jsonminrunner = jsonminrunnerv.Value
            system4variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system4variables.jsonamountcheck = jsonamountc.Checked
            system4variables.jsonamount = jsonamountv.Value
            system4variables.jsontick = jsontickv.Value
            system4variables.jsonsteamon = jsonsteamonc.Checked
            system4variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system4variables.jsonsteam = jsonsteamv.Value
            system4variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system4variables.jsonusetime = jsonusetime1c.Checked
            system4variables.jsonusetime2 = jsonusetime2c.Checked
            system4variables.jsontime1 = jsontime1v.Value
            system4variables.jsontime2 = jsontime2v.Value
            system4variables.jsontime3 = jsontime3v.Value
            system4variables.jsontime4 = jsontime4v.Value

            savexml("System4", system4variables, profile)
            saveback2("System4", system4variables, profile)
        ElseIf selectedsystemview = 5 Then

            ' System 5 copies into system5variables and saves under System5.
            system5variables.jsonfavop = jsonfavop.SelectedIndex
            system5variables.jsonfavrank = jsonfavrank.Value

            system5variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system5variables.jsonfavrank2 = jsonfavrank2.Value
            system5variables.jsonfavclear = jsonfavclear.Checked
            system5variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system5variables.jsonminwin = jsonminwin.Value
            system5variables.jsonmaxwin = jsonmaxwin.Value
            system5variables.jsonminplace = jsonminplace.Value
            system5variables.jsonmaxplace = jsonmaxplace.Value
            system5variables.jsonminextra = jsonminextra.Value
            system5variables.jsonmaxextra = jsonmaxextra.Value
            system5variables.jsonminrunner = jsonminrunnerv.Value
            system5variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system5variables.jsonamountcheck = jsonamountc.Checked
            system5variables.jsonamount = jsonamountv.Value
            system5variables.jsontick = jsontickv.Value
            system5variables.jsonsteamon = jsonsteamonc.Checked
            system5variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system5variables.jsonsteam = jsonsteamv.Value
            system5variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system5variables.jsonusetime = jsonusetime1c.Checked
            system5variables.jsonusetime2 = jsonusetime2c.Checked
            system5variables.jsontime1 = jsontime1v.Value
            system5variables.jsontime2 = jsontime2v.Value
            system5variables.jsontime3 = jsontime3v.Value
            system5variables.jsontime4 = jsontime4v.Value

            savexml("System5", system5variables, profile)
            saveback2("System5", system5variables, profile)
        ElseIf selectedsystemview = 6 Then

            ' System 6 copies into system6variables and saves under System6.
            system6variables.jsonfavop = jsonfavop.SelectedIndex
            system6variables.jsonfavrank = jsonfavrank.Value

            system6variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system6variables.jsonfavrank2 = jsonfavrank2.Value
            system6variables.jsonfavclear = jsonfavclear.Checked
            system6variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system6variables.jsonminwin = jsonminwin.Value
            system6variables.jsonmaxwin = jsonmaxwin.Value
            system6variables.jsonminplace = jsonminplace.Value
            system6variables.jsonmaxplace = jsonmaxplace.Value
            system6variables.jsonminextra = jsonminextra.Value
            system6variables.jsonmaxextra = jsonmaxextra.Value
            system6variables.jsonminrunner = jsonminrunnerv.Value
            system6variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system6variables.jsonamountcheck = jsonamountc.Checked
            system6variables.jsonamount = jsonamountv.Value
            system6variables.jsontick = jsontickv.Value
            system6variables.jsonsteamon = jsonsteamonc.Checked
            system6variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system6variables.jsonsteam = jsonsteamv.Value
            system6variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system6variables.jsonusetime = jsonusetime1c.Checked
            system6variables.jsonusetime2 = jsonusetime2c.Checked
            system6variables.jsontime1 = jsontime1v.Value
            system6variables.jsontime2 = jsontime2v.Value
            system6variables.jsontime3 = jsontime3v.Value
            system6variables.jsontime4 = jsontime4v.Value

            savexml("System6", system6variables, profile)
            saveback2("System6", system6variables, profile)
        ElseIf selectedsystemview = 7 Then

            ' System 7 copies into system7variables and saves under System7.
            system7variables.jsonfavop = jsonfavop.SelectedIndex
            system7variables.jsonfavrank = jsonfavrank.Value

            system7variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system7variables.jsonfavrank2 = jsonfavrank2.Value
            system7variables.jsonfavclear = jsonfavclear.Checked
            system7variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system7variables.jsonminwin = jsonminwin.Value
            system7variables.jsonmaxwin = jsonmaxwin.Value
            system7variables.jsonminplace = jsonminplace.Value
            system7variables.jsonmaxplace = jsonmaxplace.Value
            system7variables.jsonminextra = jsonminextra.Value
            system7variables.jsonmaxextra = jsonmaxextra.Value
            system7variables.jsonminrunner = jsonminrunnerv.Value
            system7variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system7variables.jsonamountcheck = jsonamountc.Checked
            system7variables.jsonamount = jsonamountv.Value
            system7variables.jsontick = jsontickv.Value
            system7variables.jsonsteamon = jsonsteamonc.Checked
            system7variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system7variables.jsonsteam = jsonsteamv.Value
            system7variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system7variables.jsonusetime = jsonusetime1c.Checked
            system7variables.jsonusetime2 = jsonusetime2c.Checked
            system7variables.jsontime1 = jsontime1v.Value
            system7variables.jsontime2 = jsontime2v.Value
            system7variables.jsontime3 = jsontime3v.Value
            system7variables.jsontime4 = jsontime4v.Value

            savexml("System7", system7variables, profile)
            saveback2("System7", system7variables, profile)
        ElseIf selectedsystemview = 8 Then

            ' System 8 is the final branch; any other view skips straight to the toast.
            system8variables.jsonfavop = jsonfavop.SelectedIndex
            system8variables.jsonfavrank = jsonfavrank.Value

            system8variables.jsonfavop2 = jsonfavop2.SelectedIndex
            system8variables.jsonfavrank2 = jsonfavrank2.Value
            system8variables.jsonfavclear = jsonfavclear.Checked
            system8variables.jsonfavclearvalue = jsonfavclearvalue.Value

            system8variables.jsonminwin = jsonminwin.Value
            system8variables.jsonmaxwin = jsonmaxwin.Value
            system8variables.jsonminplace = jsonminplace.Value
            system8variables.jsonmaxplace = jsonmaxplace.Value
            system8variables.jsonminextra = jsonminextra.Value
            system8variables.jsonmaxextra = jsonmaxextra.Value
            system8variables.jsonminrunner = jsonminrunnerv.Value
            system8variables.jsonmaxrunner = jsonmaxrunnerv.Value
            system8variables.jsonamountcheck = jsonamountc.Checked
            system8variables.jsonamount = jsonamountv.Value
            system8variables.jsontick = jsontickv.Value
            system8variables.jsonsteamon = jsonsteamonc.Checked
            system8variables.jsonsteamop = jsonsteamopv.SelectedIndex
            system8variables.jsonsteam = jsonsteamv.Value
            system8variables.jsonsteamticks = jsonsteamticksv.SelectedIndex

            system8variables.jsonusetime = jsonusetime1c.Checked
            system8variables.jsonusetime2 = jsonusetime2c.Checked
            system8variables.jsontime1 = jsontime1v.Value
            system8variables.jsontime2 = jsontime2v.Value
            system8variables.jsontime3 = jsontime3v.Value
            system8variables.jsontime4 = jsontime4v.Value

            ' As in the other branches, the key and the variables object must name the same
            ' system.
            savexml("System8", system8variables, profile)
            saveback2("System8", system8variables, profile)

        End If
        ' The toast appears for 3000 ms in the middle of the form, even when no branch matched and
        ' nothing was saved.
        ToastNotification.Show(Me, "JSON/XML Conditions Updated.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
    End Sub

End Class
