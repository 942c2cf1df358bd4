' Copies a stored settings record onto the form's controls in eight groups, each in its own Try
' block: user selection, auto selection, auto type with eight grey rows, eight fav rows, drift and
' steam, json source with days and times, json filters, and the excel cell. If any assignment in a
' group throws, that group's Catch writes defaults into every settings field the group reads, then
' copies those defaults onto every control in the group. A bad value therefore resets only its own
' group, and the groups after it still load. The groups share nothing but the settings argument
' and the controls, and they run top to bottom. The five master values and two detect check boxes
' at the end sit outside any Try, so an exception there leaves the method.
Partial Class masterselections
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills controls from settings and never reads anything back from them. Its only effects are
    ''' the control values and, when a group fails, the defaults it writes into settings. The Catch
    ''' blocks are not themselves guarded. So if a control also rejects a default, or settings is
    ''' Nothing (the first default assignment then throws), the exception leaves this method and the
    ''' remaining groups are not loaded.
    ''' </summary>
    Public Sub displayautomatedselection(settings As stakingvar)

        ' User group. A Catch with no exception variable takes every exception type, so a failure
        ' on any line down to usteamticksv goes to the reset. Controls set before the failing line
        ' are overwritten there, so once the Catch completes this group shows only defaults.
        Try

            'user

            userfavop.SelectedIndex = settings.ufavop
            userfavrank.Value = settings.ufavrank
            ' Suppose a list control refuses its index, for example ufavop2 = 4 when the list
            ' holds three items. The throw sends control to the Catch, which replaces all user
            ' settings with defaults, not just this one.
            userfavop2.SelectedIndex = settings.ufavop2
            userfavrank2.Value = settings.ufavrank2
            ' The clear check box and its value are separate fields, and the value is copied
            ' whether or not the box is checked.
            userfavclear.Checked = settings.ufavclear
            userfavclearvalue.Value = settings.ufavclearvalue

            ' Minimum and maximum are copied independently and their order is not compared. A
            ' stored min of 20 with a max of 10 is shown as stored rather than reset.
            userminrunners.Value = settings.uminrunners
            usermaxrunners.Value = settings.umaxrunners

            useramountmatchedcheck.Checked = settings.uamountmatchedcheck
            ' The amount value is loaded even while its check box is off, as with the other
            ' flag-and-value pairs in this method.
            useramountmatchedvalue.Value = settings.uamountmatchedvalue

            ' utick defaults to 50 in the Catch, the same as autotick, while jsontick in the json
            ' filter group defaults to 100.
            usertickv.Value = settings.utick


            ' The three min/max pairs all default to 1 and 1000 in the Catch. A stored value that
            ' a control will not accept is one way into that Catch.
            userminwin.Value = settings.uminwin
            usermaxwin.Value = settings.umaxwin
            userminplace.Value = settings.uminplace
            usermaxplace.Value = settings.umaxplace
            userminextra.Value = settings.uminextra
            usermaxextra.Value = settings.umaxextra

            ' clearsel and clearselu are the only check boxes in this group whose defaults are
            ' True.
            clearsel.Checked = settings.userclear
            clearselu.Checked = settings.userclearu

            ' The steam set is an on flag, two list indexes and a value. The Catch makes them off,
            ' index 0, 5 and index 0, so both lists need at least one item or the Catch itself
            ' throws.
            usteamonc.Checked = settings.usteamon
            usteamopv.SelectedIndex = settings.usteamop
            usteamv.Value = settings.usteam
            usteamticksv.SelectedIndex = settings.usteamticks

        Catch
            ' Defaults are written into settings before any control is touched. By the time
            ' copying starts, settings holds exactly what will be displayed, and an exception from
            ' here on is not caught by this method.
            settings.ufavop = 1
            settings.ufavrank = 50

            settings.ufavop2 = 1
            settings.ufavrank2 = 50
            settings.ufavclear = False
            settings.ufavclearvalue = 10

            ' Each default here must lie inside the range its control accepts, because a rejected
            ' default throws out of the Catch and skips every later group.
            settings.uminwin = 1
            settings.umaxwin = 1000
            settings.uminplace = 1
            settings.umaxplace = 1000
            settings.uminextra = 1
            settings.umaxextra = 1000

            settings.uminrunners = 1
            settings.umaxrunners = 100

            ' The amount check defaults to off, with 100 kept as its value.
            settings.uamountmatchedcheck = False
            settings.uamountmatchedvalue = 100

            settings.utick = 50

            settings.userclear = True
            settings.userclearu = True

            settings.usteamon = False
            settings.usteamop = 0
            settings.usteam = 5
            settings.usteamticks = 0


            ' The copy order differs from the Try, with the min/max pairs before the runners. This
            ' has no effect, because every value is already fixed in settings before the first
            ' control is set.
            userfavop.SelectedIndex = settings.ufavop
            userfavrank.Value = settings.ufavrank
            userfavop2.SelectedIndex = settings.ufavop2
            userfavrank2.Value = settings.ufavrank2
            userfavclear.Checked = settings.ufavclear
            userfavclearvalue.Value = settings.ufavclearvalue
            userminwin.Value = settings.uminwin
            usermaxwin.Value = settings.umaxwin
            userminplace.Value = settings.uminplace
            usermaxplace.Value = settings.umaxplace
            userminextra.Value = settings.uminextra
            usermaxextra.Value = settings.umaxextra
            userminrunners.Value = settings.uminrunners
            usermaxrunners.Value = settings.umaxrunners
            useramountmatchedcheck.Checked = settings.uamountmatchedcheck
            useramountmatchedvalue.Value = settings.uamountmatchedvalue
            usertickv.Value = settings.utick

            clearsel.Checked = settings.userclear
            clearselu.Checked = settings.userclearu

            usteamonc.Checked = settings.usteamon
            usteamopv.SelectedIndex = settings.usteamop
            usteamv.Value = settings.usteam
            usteamticksv.SelectedIndex = settings.usteamticks


        End Try



        ' Auto group, handled like the user group but with four string rows, a search text, three
        ' extra check boxes and two time windows. Because it has its own Catch, a failure here
        ' leaves the already loaded user group untouched.
        Try
            'auto


            autominwin.Value = settings.autominwin
            automaxwin.Value = settings.automaxwin
            autominplace.Value = settings.autominplace
            automaxplace.Value = settings.automaxplace
            autominextra.Value = settings.autominextra
            automaxextra.Value = settings.automaxextra
            autominrunners.Value = settings.autominrunners
            automaxrunners.Value = settings.automaxrunners

            autoamountmatchedcheck.Checked = settings.autoamountmatchedcheck
            autoamountmatchedvalue.Value = settings.autoamountmatchedvalue

            ' autofavop and autofavop2 are list indexes whose Catch default is 1. Each of those
            ' lists therefore needs at least two items for the default index to be accepted.
            autofavopv.SelectedIndex = settings.autofavop
            autofavrankv.Value = settings.autofavrank
            autofavopv2.SelectedIndex = settings.autofavop2
            ' This reads autofavrankx2, not autofavrank2, and the Catch uses the same name. The
            ' field autofavrank2 belongs to the eight fav rows further down, where it feeds
            ' afavrank2.
            autofavrankv2.Value = settings.autofavrankx2
            autotickv.Value = settings.autotick
            ' The Catch stores the text "TRUE" here. Visual Basic's implicit conversion turns it
            ' into True when it meets a Boolean, either when stored or when assigned to Checked.
            autodyn1.Checked = settings.autodynamic
            ' Each usestring flag pairs with the string text of the same number. Flag and text
            ' load separately, so a text appears even when its flag is off.
            usestring1.Checked = settings.usestring1v
            usestring2.Checked = settings.usestring2v
            usestring3.Checked = settings.usestring3v
            usestring4.Checked = settings.usestring4v
            ' Texts are copied as stored, and the Catch defaults are the texts "1" to "4" in row
            ' order.
            string1.Text = settings.string1v
            string2.Text = settings.string2v
            string3.Text = settings.string3v
            string4.Text = settings.string4v

            ' Global steam has the same shape as the user steam set: on flag, op index, value and
            ' ticks index, defaulting to off, 0, 5 and 0.
            autoglobalsteamonc.Checked = settings.autoglobalsteamon
            autoglobalsteamopv.SelectedIndex = settings.autoglobalsteamop
            autoglobalsteamv.Value = settings.autoglobalsteam
            autoglobalsteamticksv.SelectedIndex = settings.autoglobalsteamticks


            ' After a reset the search text is the literal word None rather than an empty string,
            ' and the search flag is off.
            autousesearchc.Checked = settings.autousesearch
            autosearchv.Text = settings.autosearch

            ' autocheck1, autocheck2 and autocheck3 are bound to autocheckuser1, autocheckuser2
            ' and autochecktipster, in that order.
            autocheck1.Checked = settings.autocheckuser1
            autocheck2.Checked = settings.autocheckuser2
            autocheck3.Checked = settings.autochecktipster

            ' There are two time windows, each a flag plus two values. The Catch turns both flags
            ' off and sets each pair to 0 and 23.
            autousetimec.Checked = settings.autousetime
            autotime1v.Value = settings.autotime1
            autotime2v.Value = settings.autotime2

            autousetime2c.Checked = settings.autousetime2
            autotime3v.Value = settings.autotime3
            autotime4v.Value = settings.autotime4

        Catch

            ' Every auto field read in the Try receives a default here, so the copy-back below
            ' never reads a value left over from the failed load.
            settings.autominwin = 1
            settings.automaxwin = 1000
            settings.autominplace = 1
            settings.automaxplace = 1000
            settings.autominextra = 1
            settings.automaxextra = 1000

            settings.autominrunners = 1
            settings.automaxrunners = 100

            settings.autoamountmatchedcheck = False
            settings.autoamountmatchedvalue = 100

            settings.autofavop = 1
            settings.autofavrank = 50
            settings.autofavop2 = 1
            settings.autofavrankx2 = 50
            settings.autotick = 50
            settings.autodynamic = "TRUE"
            settings.usestring1v = False
            settings.usestring2v = False
            settings.usestring3v = False
            settings.usestring4v = False
            settings.string1v = "1"
            settings.string2v = "2"
            settings.string3v = "3"
            settings.string4v = "4"

            settings.autoglobalsteamon = False
            settings.autoglobalsteamop = 0
            settings.autoglobalsteam = 5
            settings.autoglobalsteamticks = 0


            settings.autousesearch = False
            settings.autosearch = "None"


            settings.autocheckuser1 = False
            settings.autocheckuser2 = False
            settings.autochecktipster = False


            settings.autousetime = False
            settings.autotime1 = 0
            settings.autotime2 = 23

            settings.autousetime2 = False
            settings.autotime3 = 0
            settings.autotime4 = 23

            ' Times and the three check boxes are restored first here, unlike their place in the
            ' Try. The order is free because settings already holds the final values.
            autousetimec.Checked = settings.autousetime
            autotime1v.Value = settings.autotime1
            autotime2v.Value = settings.autotime2

            autousetime2c.Checked = settings.autousetime2
            autotime3v.Value = settings.autotime3
            autotime4v.Value = settings.autotime4

            autocheck1.Checked = settings.autocheckuser1
            autocheck2.Checked = settings.autocheckuser2
            autocheck3.Checked = settings.autochecktipster


            autominwin.Value = settings.autominwin
            automaxwin.Value = settings.automaxwin
            autominplace.Value = settings.autominplace
            automaxplace.Value = settings.automaxplace
            autominextra.Value = settings.autominextra
            automaxextra.Value = settings.automaxextra

            autominrunners.Value = settings.autominrunners
            automaxrunners.Value = settings.automaxrunners

            autoamountmatchedcheck.Checked = settings.autoamountmatchedcheck
            autoamountmatchedvalue.Value = settings.autoamountmatchedvalue

            autofavopv.SelectedIndex = settings.autofavop
            autofavrankv.Value = settings.autofavrank
            autofavopv2.SelectedIndex = settings.autofavop2
            autofavrankv2.Value = settings.autofavrankx2
            autotickv.Value = settings.autotick
            autodyn1.Checked = settings.autodynamic

            usestring1.Checked = settings.usestring1v
            usestring2.Checked = settings.usestring2v
            usestring3.Checked = settings.usestring3v
            usestring4.Checked = settings.usestring4v
            string1.Text = settings.string1v
            string2.Text = settings.string2v
            string3.Text = settings.string3v
            string4.Text = settings.string4v

            autoglobalsteamonc.Checked = settings.autoglobalsteamon
            autoglobalsteamopv.SelectedIndex = settings.autoglobalsteamop
            autoglobalsteamv.Value = settings.autoglobalsteam
            autoglobalsteamticksv.SelectedIndex = settings.autoglobalsteamticks

            autousesearchc.Checked = settings.autousesearch
            autosearchv.Text = settings.autosearch
        End Try

        ' Auto type group: a selector that turns on one of four controls, then eight grey rows of
        ' six settings each (check, op index, fav, min, max, add).
        Try
            ' autotypemaster picks 0 fav, 1 grey, 2 string, 5 steamer, or none of them for 3 or 4.
            ' Any other number, such as 6 or -1, matches no branch, throws nothing, and leaves the
            ' four controls as they were before this call.
            If settings.autotypemaster = 0 Then
                ' All four controls are written in every branch, so only the chosen one ends up
                ' True whatever they showed before.
                afavmaster.Value = True
                agreymaster.Value = False
                astringmaster.Value = False
                asteamermaster.Value = False
            ElseIf settings.autotypemaster = 1 Then
                afavmaster.Value = False
                agreymaster.Value = True
                astringmaster.Value = False
                asteamermaster.Value = False
            ElseIf settings.autotypemaster = 2 Then
                afavmaster.Value = False
                agreymaster.Value = False
                astringmaster.Value = True
                asteamermaster.Value = False
            ElseIf settings.autotypemaster = 5 Then
                afavmaster.Value = False
                agreymaster.Value = False
                astringmaster.Value = False
                asteamermaster.Value = True
            ElseIf settings.autotypemaster = 3 Or settings.autotypemaster = 4 Then
                afavmaster.Value = False
                agreymaster.Value = False
                astringmaster.Value = False
                asteamermaster.Value = False
            End If

            ' Each of the eight grey rows keeps its six settings in separately numbered fields.
            ' Adding a row means new fields, new controls and new lines in both this Try and its
            ' Catch.
            agreycheck1.Checked = settings.autogreycheck1
            agreycheck2.Checked = settings.autogreycheck2
            agreycheck3.Checked = settings.autogreycheck3
            agreycheck4.Checked = settings.autogreycheck4
            agreycheck5.Checked = settings.autogreycheck5
            agreycheck6.Checked = settings.autogreycheck6
            agreycheck7.Checked = settings.autogreycheck7
            agreycheck8.Checked = settings.autogreycheck8

            ' A bad grey op index also resets the type selector. With autotypemaster = 1, the grey
            ' control is set True above. If autogreyop3 = 9 then throws on a shorter list, the
            ' Catch sets autotypemaster to 4 and clears all four type controls.
            agreyop1.SelectedIndex = settings.autogreyop1
            agreyop2.SelectedIndex = settings.autogreyop2
            agreyop3.SelectedIndex = settings.autogreyop3
            agreyop4.SelectedIndex = settings.autogreyop4
            agreyop5.SelectedIndex = settings.autogreyop5
            agreyop6.SelectedIndex = settings.autogreyop6
            agreyop7.SelectedIndex = settings.autogreyop7
            agreyop8.SelectedIndex = settings.autogreyop8

            ' fav, min and max are numeric values whose Catch defaults are 1, 1 and 1000.
            agreyfav1.Value = settings.autogreyfav1
            agreyfav2.Value = settings.autogreyfav2
            agreyfav3.Value = settings.autogreyfav3
            agreyfav4.Value = settings.autogreyfav4
            agreyfav5.Value = settings.autogreyfav5
            agreyfav6.Value = settings.autogreyfav6
            agreyfav7.Value = settings.autogreyfav7
            agreyfav8.Value = settings.autogreyfav8

            agreymin1.Value = settings.autogreymin1
            agreymin2.Value = settings.autogreymin2
            agreymin3.Value = settings.autogreymin3
            agreymin4.Value = settings.autogreymin4
            agreymin5.Value = settings.autogreymin5
            agreymin6.Value = settings.autogreymin6
            agreymin7.Value = settings.autogreymin7
            agreymin8.Value = settings.autogreymin8

            agreymax1.Value = settings.autogreymax1
            agreymax2.Value = settings.autogreymax2
            agreymax3.Value = settings.autogreymax3
            agreymax4.Value = settings.autogreymax4
            agreymax5.Value = settings.autogreymax5
            agreymax6.Value = settings.autogreymax6
            agreymax7.Value = settings.autogreymax7
            agreymax8.Value = settings.autogreymax8

            agreyadd1.Checked = settings.autogreyadd1
            agreyadd2.Checked = settings.autogreyadd2
            agreyadd3.Checked = settings.autogreyadd3
            agreyadd4.Checked = settings.autogreyadd4
            agreyadd5.Checked = settings.autogreyadd5
            agreyadd6.Checked = settings.autogreyadd6
            agreyadd7.Checked = settings.autogreyadd7
            agreyadd8.Checked = settings.autogreyadd8

        Catch

            ' 4 is the reset value, and the If chain below maps it to all four type controls off.
            settings.autotypemaster = 4

            settings.autogreycheck1 = False
            settings.autogreycheck2 = False
            settings.autogreycheck3 = False
            settings.autogreycheck4 = False
            settings.autogreycheck5 = False
            settings.autogreycheck6 = False
            settings.autogreycheck7 = False
            settings.autogreycheck8 = False

            ' Op index 0 is the default for all eight rows, so each grey op list needs at least
            ' one item for the Catch to finish.
            settings.autogreyop1 = 0
            settings.autogreyop2 = 0
            settings.autogreyop3 = 0
            settings.autogreyop4 = 0
            settings.autogreyop5 = 0
            settings.autogreyop6 = 0
            settings.autogreyop7 = 0
            settings.autogreyop8 = 0


            settings.autogreyfav1 = 1
            settings.autogreyfav2 = 1
            settings.autogreyfav3 = 1
            settings.autogreyfav4 = 1
            settings.autogreyfav5 = 1
            settings.autogreyfav6 = 1
            settings.autogreyfav7 = 1
            settings.autogreyfav8 = 1

            settings.autogreymin1 = 1
            settings.autogreymin2 = 1
            settings.autogreymin3 = 1
            settings.autogreymin4 = 1
            settings.autogreymin5 = 1
            settings.autogreymin6 = 1
            settings.autogreymin7 = 1
            settings.autogreymin8 = 1

            settings.autogreymax1 = 1000
            settings.autogreymax2 = 1000
            settings.autogreymax3 = 1000
            settings.autogreymax4 = 1000
            settings.autogreymax5 = 1000
            settings.autogreymax6 = 1000
            settings.autogreymax7 = 1000
            settings.autogreymax8 = 1000

            settings.autogreyadd1 = False
            settings.autogreyadd2 = False
            settings.autogreyadd3 = False
            settings.autogreyadd4 = False
            settings.autogreyadd5 = False
            settings.autogreyadd6 = False
            settings.autogreyadd7 = False
            settings.autogreyadd8 = False


            ' With autotypemaster just set to 4, this chain clears all four type controls.
            If settings.autotypemaster = 0 Then
                afavmaster.Value = True
                agreymaster.Value = False
                astringmaster.Value = False
                asteamermaster.Value = False
            ElseIf settings.autotypemaster = 1 Then
                afavmaster.Value = False
                agreymaster.Value = True
                astringmaster.Value = False
                asteamermaster.Value = False
            ElseIf settings.autotypemaster = 2 Then
                afavmaster.Value = False
                agreymaster.Value = False
                astringmaster.Value = True
                asteamermaster.Value = False
            ElseIf settings.autotypemaster = 5 Then
                afavmaster.Value = False
                agreymaster.Value = False
                astringmaster.Value = False
                asteamermaster.Value = True
            ElseIf settings.autotypemaster = 4 Then
                afavmaster.Value = False
                agreymaster.Value = False
                astringmaster.Value = False
                asteamermaster.Value = False
            End If


            ' Copies back all 48 grey row settings in the same order as the Try.
            agreycheck1.Checked = settings.autogreycheck1
            agreycheck2.Checked = settings.autogreycheck2
            agreycheck3.Checked = settings.autogreycheck3
            agreycheck4.Checked = settings.autogreycheck4
            agreycheck5.Checked = settings.autogreycheck5
            agreycheck6.Checked = settings.autogreycheck6
            agreycheck7.Checked = settings.autogreycheck7
            agreycheck8.Checked = settings.autogreycheck8


            agreyop1.SelectedIndex = settings.autogreyop1
            agreyop2.SelectedIndex = settings.autogreyop2
            agreyop3.SelectedIndex = settings.autogreyop3
            agreyop4.SelectedIndex = settings.autogreyop4
            agreyop5.SelectedIndex = settings.autogreyop5
            agreyop6.SelectedIndex = settings.autogreyop6
            agreyop7.SelectedIndex = settings.autogreyop7
            agreyop8.SelectedIndex = settings.autogreyop8

            agreyfav1.Value = settings.autogreyfav1
            agreyfav2.Value = settings.autogreyfav2
            agreyfav3.Value = settings.autogreyfav3
            agreyfav4.Value = settings.autogreyfav4
            agreyfav5.Value = settings.autogreyfav5
            agreyfav6.Value = settings.autogreyfav6
            agreyfav7.Value = settings.autogreyfav7
            agreyfav8.Value = settings.autogreyfav8

            agreymin1.Value = settings.autogreymin1
            agreymin2.Value = settings.autogreymin2
            agreymin3.Value = settings.autogreymin3
            agreymin4.Value = settings.autogreymin4
            agreymin5.Value = settings.autogreymin5
            agreymin6.Value = settings.autogreymin6
            agreymin7.Value = settings.autogreymin7
            agreymin8.Value = settings.autogreymin8

            agreymax1.Value = settings.autogreymax1
            agreymax2.Value = settings.autogreymax2
            agreymax3.Value = settings.autogreymax3
            agreymax4.Value = settings.autogreymax4
            agreymax5.Value = settings.autogreymax5
            agreymax6.Value = settings.autogreymax6
            agreymax7.Value = settings.autogreymax7
            agreymax8.Value = settings.autogreymax8

            agreyadd1.Checked = settings.autogreyadd1
            agreyadd2.Checked = settings.autogreyadd2
            agreyadd3.Checked = settings.autogreyadd3
            agreyadd4.Checked = settings.autogreyadd4
            agreyadd5.Checked = settings.autogreyadd5
            agreyadd6.Checked = settings.autogreyadd6
            agreyadd7.Checked = settings.autogreyadd7
            agreyadd8.Checked = settings.autogreyadd8

        End Try

        ' Fav rows group: eight rows of seven settings (check, rank, min, max, chance, chance
        ' check, add) plus one reverse flag. All are reset together if any one throws.
        Try


            afavcheck1.Checked = settings.autofavcheck1
            afavcheck2.Checked = settings.autofavcheck2
            afavcheck3.Checked = settings.autofavcheck3
            afavcheck4.Checked = settings.autofavcheck4
            afavcheck5.Checked = settings.autofavcheck5
            afavcheck6.Checked = settings.autofavcheck6
            afavcheck7.Checked = settings.autofavcheck7
            afavcheck8.Checked = settings.autofavcheck8

            afavrank1.Value = settings.autofavrank1
            afavrank2.Value = settings.autofavrank2
            afavrank3.Value = settings.autofavrank3
            afavrank4.Value = settings.autofavrank4
            afavrank5.Value = settings.autofavrank5
            afavrank6.Value = settings.autofavrank6
            afavrank7.Value = settings.autofavrank7
            afavrank8.Value = settings.autofavrank8

            afavmin1.Value = settings.autofavmin1
            afavmin2.Value = settings.autofavmin2
            afavmin3.Value = settings.autofavmin3
            afavmin4.Value = settings.autofavmin4
            afavmin5.Value = settings.autofavmin5
            afavmin6.Value = settings.autofavmin6
            afavmin7.Value = settings.autofavmin7
            afavmin8.Value = settings.autofavmin8

            afavmax1.Value = settings.autofavmax1
            afavmax2.Value = settings.autofavmax2
            afavmax3.Value = settings.autofavmax3
            afavmax4.Value = settings.autofavmax4
            afavmax5.Value = settings.autofavmax5
            afavmax6.Value = settings.autofavmax6
            afavmax7.Value = settings.autofavmax7
            afavmax8.Value = settings.autofavmax8

            ' Each chance value has its own check box in the next block, and both are copied
            ' whatever that box's state.
            afavchance1.Value = settings.autofavchance1
            afavchance2.Value = settings.autofavchance2
            afavchance3.Value = settings.autofavchance3
            afavchance4.Value = settings.autofavchance4
            afavchance5.Value = settings.autofavchance5
            afavchance6.Value = settings.autofavchance6
            afavchance7.Value = settings.autofavchance7
            afavchance8.Value = settings.autofavchance8

            afavchancecheck1.Checked = settings.autofavchancecheck1
            afavchancecheck2.Checked = settings.autofavchancecheck2
            afavchancecheck3.Checked = settings.autofavchancecheck3
            afavchancecheck4.Checked = settings.autofavchancecheck4
            afavchancecheck5.Checked = settings.autofavchancecheck5
            afavchancecheck6.Checked = settings.autofavchancecheck6
            afavchancecheck7.Checked = settings.autofavchancecheck7
            afavchancecheck8.Checked = settings.autofavchancecheck8

            afavadd1.Checked = settings.autofavadd1
            afavadd2.Checked = settings.autofavadd2
            afavadd3.Checked = settings.autofavadd3
            afavadd4.Checked = settings.autofavadd4
            afavadd5.Checked = settings.autofavadd5
            afavadd6.Checked = settings.autofavadd6
            afavadd7.Checked = settings.autofavadd7
            afavadd8.Checked = settings.autofavadd8

            ' The reverse flag sits in this Try, so a rejected row value above resets it to False.
            ' A failure on this line resets all eight rows too.
            autofavreversecheck.Checked = settings.autofavreverse

        Catch

            ' Defaults: every row unchecked, rank 1, chance 5 with its check off, min 1, max 1000,
            ' add off. All 57 fields are set before any control.
            settings.autofavcheck1 = False
            settings.autofavcheck2 = False
            settings.autofavcheck3 = False
            settings.autofavcheck4 = False
            settings.autofavcheck5 = False
            settings.autofavcheck6 = False
            settings.autofavcheck7 = False
            settings.autofavcheck8 = False

            settings.autofavrank1 = 1
            settings.autofavrank2 = 1
            settings.autofavrank3 = 1
            settings.autofavrank4 = 1
            settings.autofavrank5 = 1
            settings.autofavrank6 = 1
            settings.autofavrank7 = 1
            settings.autofavrank8 = 1

            settings.autofavchance1 = 5
            settings.autofavchance2 = 5
            settings.autofavchance3 = 5
            settings.autofavchance4 = 5
            settings.autofavchance5 = 5
            settings.autofavchance6 = 5
            settings.autofavchance7 = 5
            settings.autofavchance8 = 5

            settings.autofavchancecheck1 = False
            settings.autofavchancecheck2 = False
            settings.autofavchancecheck3 = False
            settings.autofavchancecheck4 = False
            settings.autofavchancecheck5 = False
            settings.autofavchancecheck6 = False
            settings.autofavchancecheck7 = False
            settings.autofavchancecheck8 = False


            settings.autofavmin1 = 1
            settings.autofavmin2 = 1
            settings.autofavmin3 = 1
            settings.autofavmin4 = 1
            settings.autofavmin5 = 1
            settings.autofavmin6 = 1
            settings.autofavmin7 = 1
            settings.autofavmin8 = 1

            settings.autofavmax1 = 1000
            settings.autofavmax2 = 1000
            settings.autofavmax3 = 1000
            settings.autofavmax4 = 1000
            settings.autofavmax5 = 1000
            settings.autofavmax6 = 1000
            settings.autofavmax7 = 1000
            settings.autofavmax8 = 1000

            settings.autofavadd1 = False
            settings.autofavadd2 = False
            settings.autofavadd3 = False
            settings.autofavadd4 = False
            settings.autofavadd5 = False
            settings.autofavadd6 = False
            settings.autofavadd7 = False
            settings.autofavadd8 = False

            settings.autofavreverse = False


            ' The copy-back follows the Try's order, so the row controls are restored before the
            ' reverse check box.
            afavcheck1.Checked = settings.autofavcheck1
            afavcheck2.Checked = settings.autofavcheck2
            afavcheck3.Checked = settings.autofavcheck3
            afavcheck4.Checked = settings.autofavcheck4
            afavcheck5.Checked = settings.autofavcheck5
            afavcheck6.Checked = settings.autofavcheck6
            afavcheck7.Checked = settings.autofavcheck7
            afavcheck8.Checked = settings.autofavcheck8

            afavrank1.Value = settings.autofavrank1
            afavrank2.Value = settings.autofavrank2
            afavrank3.Value = settings.autofavrank3
            afavrank4.Value = settings.autofavrank4
            afavrank5.Value = settings.autofavrank5
            afavrank6.Value = settings.autofavrank6
            afavrank7.Value = settings.autofavrank7
            afavrank8.Value = settings.autofavrank8

            afavmin1.Value = settings.autofavmin1
            afavmin2.Value = settings.autofavmin2
            afavmin3.Value = settings.autofavmin3
            afavmin4.Value = settings.autofavmin4
            afavmin5.Value = settings.autofavmin5
            afavmin6.Value = settings.autofavmin6
            afavmin7.Value = settings.autofavmin7
            afavmin8.Value = settings.autofavmin8

            afavmax1.Value = settings.autofavmax1
            afavmax2.Value = settings.autofavmax2
            afavmax3.Value = settings.autofavmax3
            afavmax4.Value = settings.autofavmax4
            afavmax5.Value = settings.autofavmax5
            afavmax6.Value = settings.autofavmax6
            afavmax7.Value = settings.autofavmax7
            afavmax8.Value = settings.autofavmax8

            afavchance1.Value = settings.autofavchance1
            afavchance2.Value = settings.autofavchance2
            afavchance3.Value = settings.autofavchance3
            afavchance4.Value = settings.autofavchance4
            afavchance5.Value = settings.autofavchance5
            afavchance6.Value = settings.autofavchance6
            afavchance7.Value = settings.autofavchance7
            afavchance8.Value = settings.autofavchance8

            afavchancecheck1.Checked = settings.autofavchancecheck1
            afavchancecheck2.Checked = settings.autofavchancecheck2
            afavchancecheck3.Checked = settings.autofavchancecheck3
            afavchancecheck4.Checked = settings.autofavchancecheck4
            afavchancecheck5.Checked = settings.autofavchancecheck5
            afavchancecheck6.Checked = settings.autofavchancecheck6
            afavchancecheck7.Checked = settings.autofavchancecheck7
            afavchancecheck8.Checked = settings.autofavchancecheck8


            afavadd1.Checked = settings.autofavadd1
            afavadd2.Checked = settings.autofavadd2
            afavadd3.Checked = settings.autofavadd3
            afavadd4.Checked = settings.autofavadd4
            afavadd5.Checked = settings.autofavadd5
            afavadd6.Checked = settings.autofavadd6
            afavadd7.Checked = settings.autofavadd7
            afavadd8.Checked = settings.autofavadd8


            autofavreversecheck.Checked = settings.autofavreverse

        End Try


        ' Drift and steam: each has a tick value and a percent value, and each of the four values
        ' has its own on flag.
        Try
            'drift steam

            autodrifttickonc.Checked = settings.autodrifttickon
            autodriftpercentonc.Checked = settings.autodriftpercenton
            ' Values load even when their flags are off. The Catch sets all four flags off and all
            ' four values to 5.
            autodrifttickv.Value = settings.autodrifttick
            autodriftpercentv.Value = settings.autodriftpercent

            autosteamtickonc.Checked = settings.autosteamtickon
            autosteampercentonc.Checked = settings.autosteampercenton
            autosteamtickv.Value = settings.autosteamtick
            autosteampercentv.Value = settings.autosteampercent

        Catch

            settings.autodrifttickon = False
            settings.autodriftpercenton = False
            settings.autodrifttick = 5
            settings.autodriftpercent = 5

            settings.autosteamtickon = False
            settings.autosteampercenton = False
            settings.autosteamtick = 5
            settings.autosteampercent = 5


            autodrifttickonc.Checked = settings.autodrifttickon
            autodriftpercentonc.Checked = settings.autodriftpercenton
            autodrifttickv.Value = settings.autodrifttick
            autodriftpercentv.Value = settings.autodriftpercent

            autosteamtickonc.Checked = settings.autosteamtickon
            autosteampercentonc.Checked = settings.autosteampercenton
            autosteamtickv.Value = settings.autosteamtick
            autosteampercentv.Value = settings.autosteampercent

        End Try


        ' Json source group: url and tipster texts, refresh and dynamic flags, seven day check
        ' boxes and two time windows.
        Try

            ' Both texts are copied as stored, and after a reset each holds the word None.
            jsonurltext.Text = settings.jsonurl
            jsontipstertext.Text = settings.jsontipster
            ' The Catch gives jsonrefresh and jsondynamic the text "TRUE", which converts to True
            ' on its way to a check box, as with autodynamic.
            jsonrefreshcheck.Checked = settings.jsonrefresh
            jsondyn1.Checked = settings.jsondynamic

            ' The seven day check boxes each default to True, so after a reset no day is left
            ' unchecked.
            day1c.Checked = settings.day1t
            day2c.Checked = settings.day2t
            day3c.Checked = settings.day3t
            day4c.Checked = settings.day4t
            day5c.Checked = settings.day5t
            day6c.Checked = settings.day6t
            day7c.Checked = settings.day7t

            ' These time windows work as in the auto group: flags default to off, with values 0
            ' and 23.
            jsonusetime1c.Checked = settings.jsonusetime
            jsontime1v.Value = settings.jsontime1
            jsontime2v.Value = settings.jsontime2

            jsonusetime2c.Checked = settings.jsonusetime2
            jsontime3v.Value = settings.jsontime3
            jsontime4v.Value = settings.jsontime4
        Catch


            settings.jsonurl = "None"
            settings.jsontipster = "None"
            settings.jsonrefresh = "TRUE"
            settings.jsondynamic = "TRUE"

            settings.day1t = True
            settings.day2t = True
            settings.day3t = True
            settings.day4t = True
            settings.day5t = True
            settings.day6t = True
            settings.day7t = True

            settings.jsonusetime = False
            settings.jsontime1 = 0
            settings.jsontime2 = 23

            settings.jsonusetime2 = False
            settings.jsontime3 = 0
            settings.jsontime4 = 23
            ' Day boxes are restored before the text and time controls here. Order does not
            ' matter, since settings already holds every default.
            day1c.Checked = settings.day1t
            day2c.Checked = settings.day2t
            day3c.Checked = settings.day3t
            day4c.Checked = settings.day4t
            day5c.Checked = settings.day5t
            day6c.Checked = settings.day6t
            day7c.Checked = settings.day7t


            jsonurltext.Text = settings.jsonurl
            jsontipstertext.Text = settings.jsontipster
            jsonrefreshcheck.Checked = settings.jsonrefresh
            jsondyn1.Checked = settings.jsondynamic

            jsonusetime1c.Checked = settings.jsonusetime
            jsontime1v.Value = settings.jsontime1
            jsontime2v.Value = settings.jsontime2

            jsonusetime2c.Checked = settings.jsonusetime2
            jsontime3v.Value = settings.jsontime3
            jsontime4v.Value = settings.jsontime4

        End Try

        ' Json filter group, in a separate Try from the json source above. A bad filter value
        ' resets only these fields and leaves url, days and times as loaded.
        Try


            ' jsonfavop and jsonfavop2 default to index 1, so each list needs two or more items
            ' for the reset to succeed.
            jsonfavop.SelectedIndex = settings.jsonfavop
            jsonfavrank.Value = settings.jsonfavrank
            jsonfavop2.SelectedIndex = settings.jsonfavop2
            jsonfavrank2.Value = settings.jsonfavrank2
            jsonfavclear.Checked = settings.jsonfavclear
            jsonfavclearvalue.Value = settings.jsonfavclearvalue

            jsonminwin.Value = settings.jsonminwin
            jsonmaxwin.Value = settings.jsonmaxwin
            jsonminplace.Value = settings.jsonminplace
            jsonmaxplace.Value = settings.jsonmaxplace
            jsonminextra.Value = settings.jsonminextra
            jsonmaxextra.Value = settings.jsonmaxextra
            ' jsonminrunnerv and jsonmaxrunnerv read the singular fields jsonminrunner and
            ' jsonmaxrunner, while the other groups use plural runners names.
            jsonminrunnerv.Value = settings.jsonminrunner
            jsonmaxrunnerv.Value = settings.jsonmaxrunner
            ' jsonamountc and jsonamountv take jsonamountcheck and jsonamount, which default to
            ' off and 100.
            jsonamountc.Checked = settings.jsonamountcheck
            jsonamountv.Value = settings.jsonamount
            jsontickv.Value = settings.jsontick

            jsonsteamonc.Checked = settings.jsonsteamon
            jsonsteamopv.SelectedIndex = settings.jsonsteamop
            jsonsteamv.Value = settings.jsonsteam
            jsonsteamticksv.SelectedIndex = settings.jsonsteamticks

        Catch

            settings.jsonfavop = 1
            settings.jsonfavrank = 50

            settings.jsonfavop2 = 1
            settings.jsonfavrank2 = 50

            settings.jsonfavclear = False
            settings.jsonfavclearvalue = 10

            settings.jsonminwin = 1
            settings.jsonmaxwin = 1000
            settings.jsonminplace = 1
            settings.jsonmaxplace = 1000
            settings.jsonminextra = 1
            settings.jsonmaxextra = 1000
            settings.jsonminrunner = 1
            settings.jsonmaxrunner = 100
            settings.jsonamountcheck = False
            settings.jsonamount = 100
            ' jsontick defaults to 100, whereas utick and autotick default to 50.
            settings.jsontick = 100

            settings.jsonsteamon = False
            settings.jsonsteamop = 0
            settings.jsonsteam = 5
            settings.jsonsteamticks = 0

            ' All json filter controls are set from the defaults just stored, in the Try's order.
            jsonfavop.SelectedIndex = settings.jsonfavop
            jsonfavrank.Value = settings.jsonfavrank
            jsonfavop2.SelectedIndex = settings.jsonfavop2
            jsonfavrank2.Value = settings.jsonfavrank2
            jsonfavclear.Checked = settings.jsonfavclear
            jsonfavclearvalue.Value = settings.jsonfavclearvalue
            jsonminwin.Value = settings.jsonminwin
            jsonmaxwin.Value = settings.jsonmaxwin
            jsonminplace.Value = settings.jsonminplace
            jsonmaxplace.Value = settings.jsonmaxplace
            jsonminextra.Value = settings.jsonminextra
            jsonmaxextra.Value = settings.jsonmaxextra
            jsonminrunnerv.Value = settings.jsonminrunner
            jsonmaxrunnerv.Value = settings.jsonmaxrunner
            jsonamountc.Checked = settings.jsonamountcheck
            jsonamountv.Value = settings.jsonamount
            jsontickv.Value = settings.jsontick

            jsonsteamonc.Checked = settings.jsonsteamon
            jsonsteamopv.SelectedIndex = settings.jsonsteamop
            jsonsteamv.Value = settings.jsonsteam
            jsonsteamticksv.SelectedIndex = settings.jsonsteamticks

        End Try

        'excel cell

        Try

            ' Excel cell: a cell reference text and a dynamic flag. The Catch stores the text A1
            ' and the flag text "TRUE", each followed by its copy to a control.
            owncell.Text = settings.cellno
            exceldyn1.Checked = settings.exceldynamic
        Catch

            ' A1 is written into settings before owncell, so the two agree after a reset.
            settings.cellno = "A1"
            owncell.Text = settings.cellno
            settings.exceldynamic = "TRUE"
            exceldyn1.Checked = settings.exceldynamic

        End Try

        'master selection

        master1.Value = settings.autosystem1

        ' The master values and the two detect check boxes have no Try. An exception on any of
        ' these lines leaves the method, skips the lines after it, and applies no default.
        master2.Value = settings.autosystem2

        master3.Value = settings.autosystem3

        master4.Value = settings.autosystem4

        master5.Value = settings.autosystem5

        ' The two detect check boxes are set last. If any master assignment above throws, they
        ' keep whatever they showed before this call.
        userdetectcheck.Checked = settings.userdetect

        userconddetectcheck.Checked = settings.userconddetect
    End Sub

End Class
