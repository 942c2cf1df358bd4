Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every staking plan held in settings into its controls, one plan per Try block. Each
    ''' block stands alone: if a control refuses a value, only that plan is reset, and the plans
    ''' before and after it load as normal. On success the method can still change settings, because
    ''' the d'Alembert and infinite blocks clamp out-of-range numbers and write the clamped value
    ''' back.
    ''' </summary>
    Sub displaysettings(settings As stakingvar)

        'percent
        Try
            ' Within this Try the first assignment that throws ends the block. Every percentage
            ' control after it keeps whatever it showed before this call until the Catch fills it,
            ' so a field added at the end loads only when all fields before it succeed.
            percentagetobet.Value = settings.percentagestakepercent
            ' The start bank is loaded second. After a reset it shows 100, the start figure most
            ' plans below also default to; recovery 3, lay up-down and layoff use 200 instead.
            lpercentagestart.Value = settings.percentagestart
            ' Both branches assign Checked, so a box ticked by an earlier call is cleared when the
            ' flag is False. The effect is the same as the direct assignment perman gets below.
            If settings.percentratchet = True Then
                ratchet.Checked = True
            Else
                ratchet.Checked = False
            End If
            perman.Checked = settings.percentman
            ' The bet count is loaded whether or not its use is switched on, so ticking
            ' percentusenobets later shows the stored count rather than a leftover one.
            percentnobets.Value = settings.percentnumberbets
            percentusenobets.Checked = settings.percentusenumberbets

            ' The profit check and its value are loaded separately. If the value is refused, the
            ' whole plan resets, check included, even though the check itself was accepted.
            perprofitc.Checked = settings.perprofitcheck
            perprofitv.Value = settings.perprofitvalue

            ' This is the last percentage field, so it is read here only when every earlier
            ' assignment in this Try succeeded.
            perminc.Checked = settings.permincheck
        Catch ex As Exception
            ' Reached when any assignment above throws. The whole percentage plan goes back to
            ' defaults, not just the field that failed. The defaults are stored into settings
            ' before they are shown, so settings and the screen agree afterwards. Controls set in
            ' the Try before the failing line keep those values until the lines below reassign
            ' them.
            settings.percentagestakepercent = 2
            ' With these defaults the plan resets to a 2 percent stake of a 100 start.
            settings.percentagestart = 100
            settings.percentratchet = False
            settings.percentman = False
            settings.percentusenumberbets = False
            ' The default bet count of 10000 is stored even though its use is switched off by
            ' default.
            settings.percentnumberbets = 10000

            ' The profit option is off by default, with a value of 1 ready for when it is ticked.
            settings.perprofitcheck = False
            settings.perprofitvalue = 1

            settings.permincheck = False

            ' These lines repeat the Try assignments using the defaults, and they are not guarded.
            ' If a default falls outside a control's range, the exception leaves displaysettings
            ' and every plan after this one stays unloaded. The same holds for every Catch below.
            percentagetobet.Value = settings.percentagestakepercent
            ' From here the Catch mirrors the Try line for line. A field added to one half needs
            ' the same line in the other, or a reset leaves that control showing its earlier
            ' value.
            lpercentagestart.Value = settings.percentagestart
            If settings.percentratchet = True Then
                ratchet.Checked = True
            Else
                ratchet.Checked = False
            End If
            perman.Checked = settings.percentman
            percentnobets.Value = settings.percentnumberbets
            percentusenobets.Checked = settings.percentusenumberbets

            perprofitc.Checked = settings.perprofitcheck
            perprofitv.Value = settings.perprofitvalue

            perminc.Checked = settings.permincheck
        End Try


        'dalembert
        Try
            ' The d'Alembert bank and percentage load first. If either throws, the switch and
            ' reset level are not read here, and the Catch sets all four.
            dalembertstart.Value = settings.dalembertbank
            dalembertpercent.Value = settings.dalembertper
            ' Both branches assign Checked, so a link box ticked earlier is cleared when the
            ' switch is False.
            If settings.dalembertswitch = True Then
                dalembertlink.Checked = True
            Else
                dalembertlink.Checked = False
            End If
            ' A reset level below 2 is raised to 2 before display and written back into settings,
            ' so a stored 0 or 1 never reaches the control. With the Catch default of 10, this
            ' check changes nothing.
            If settings.dalembertresetlevel < 2 Then
                ' For example, a stored 1 is shown as 2 and settings now reads 2, while a stored 7
                ' passes through unchanged. This is the only line in this plan that changes
                ' settings on a successful load.
                settings.dalembertresetlevel = 2
            End If
            ' The control reads settings after the clamp, so the control and settings hold the
            ' same level.
            dalembertreset.Value = settings.dalembertresetlevel
        Catch ex As Exception
            ' The default reset level is set first, but the clamp below still runs, so the
            ' displayed level is never below 2.
            settings.dalembertresetlevel = 10

            ' The defaults are a bank of 100 and 2 percent, with the link switch off.
            settings.dalembertbank = 100
            settings.dalembertper = 2
            settings.dalembertswitch = False

            dalembertstart.Value = settings.dalembertbank
            dalembertpercent.Value = settings.dalembertper
            If settings.dalembertswitch = True Then
                dalembertlink.Checked = True
            Else
                dalembertlink.Checked = False
            End If
            If settings.dalembertresetlevel < 2 Then
                settings.dalembertresetlevel = 2
            End If
            dalembertreset.Value = settings.dalembertresetlevel
        End Try

        'parlay
        Try

            ' The parlay bank and reset level are read before the percentage. A refused bank
            ' therefore leaves every other parlay control untouched until the Catch.
            tparlaystart.Value = settings.parlaybank
            tparlayreset.Value = settings.parlayresetlevel



            tparlaypercent.Value = settings.parlayper
            If settings.parlaylinkswitch = True Then
                tparlaylink.Checked = True
            Else
                tparlaylink.Checked = False
            End If

            ' The retain value loads separately from the retain-stake check further down; the two
            ' come from different fields.
            parlayretainv.Value = settings.parlayretain

            If settings.parlayratchet = True Then
                tparlayratchet.Checked = True
            Else
                tparlayratchet.Checked = False
            End If

            If settings.parlaydaily = True Then
                tparlaydaily.Checked = True
            Else
                tparlaydaily.Checked = False
            End If

            ' Target and stop each come as a check plus a value. Each value is loaded even when
            ' its check is off, so ticking the check later shows the stored figure.
            parlaytargetcheck.Checked = settings.parlaytargetc
            parlaytargetvalue.Value = settings.parlaytargetv
            parlaystopcheck.Checked = settings.parlaystopc
            parlaystopvalue.Value = settings.parlaystopv
            parlayignorecheck.Checked = settings.parlayignore
            parlaybespokecheck.Checked = settings.parlaybespokec
            If parlaybespokecheck.Checked = False Then
                winnings.Enabled = True
            Else
                winnings.Enabled = True
            End If

            ' Text takes the stored list as it is. Nothing here checks that it holds numbers, so a
            ' malformed list does not reach the Catch.
            parlaylistvalue.Text = settings.parlaylistv

            parlayretainstakecheck.Checked = settings.parlayretainstakec
        Catch ex As Exception
            ' The parlay defaults are bank 100, 2 percent, reset level 3, retain 0, target 5 and
            ' stop 10. The link, ratchet, target, stop, ignore and bespoke options are off.
            settings.parlaybank = 100
            settings.parlayper = 2

            settings.parlaylinkswitch = False
            settings.parlayresetlevel = 3

            settings.parlayretain = 0


            settings.parlayratchet = False

            settings.parlaytargetc = False
            settings.parlaytargetv = 5
            settings.parlaystopc = False
            settings.parlaystopv = 10
            settings.parlayignore = False
            settings.parlaybespokec = False
            ' The default is ten comma-separated values, 5 to 50 in steps of 5, shown as plain
            ' text.
            settings.parlaylistv = "5,10,15,20,25,30,35,40,45,50"

            ' The defaults go to the controls in the same order as the Try: bank and reset level
            ' first, then the percentage.
            tparlaystart.Value = settings.parlaybank
            tparlayreset.Value = settings.parlayresetlevel

            tparlaypercent.Value = settings.parlayper
            If settings.parlaylinkswitch = True Then
                tparlaylink.Checked = True
            Else
                tparlaylink.Checked = False
            End If

            parlayretainv.Value = settings.parlayretain

            If settings.parlayratchet = True Then
                tparlayratchet.Checked = True
            Else
                tparlayratchet.Checked = False
            End If

            parlaytargetcheck.Checked = settings.parlaytargetc
            parlaytargetvalue.Value = settings.parlaytargetv
            parlaystopcheck.Checked = settings.parlaystopc
            parlaystopvalue.Value = settings.parlaystopv
            parlayignorecheck.Checked = settings.parlayignore
            parlaybespokecheck.Checked = settings.parlaybespokec
            parlaylistvalue.Text = settings.parlaylistv

        End Try

        'proportional
        Try
            ' The ratchet check is set first, then the bank, percentage, stop loss and divisor. If
            ' any of those numbers is refused, the whole proportional plan goes to defaults.
            proratchet.Checked = settings.proratchetmode
            prostartbank.Value = settings.proadvancedbank
            propercenttobet.Value = settings.proadvancedper
            prostoplossvalue.Value = settings.prostoploss
            lprodivisor.Value = settings.prodivisor
            prointcheck.Checked = settings.proint

            ' The dynamic stop value is loaded even when the fixed stop is selected, so switching
            ' later shows the stored figure.
            prostoplossvalue2.Value = settings.prostopdynamic

            ' Both switches are set explicitly, so exactly one is checked whichever way the stored
            ' flag goes.
            If settings.prostopfixed = True Then
                prostopswitch1.Checked = True
                prostopswitch2.Checked = False
            Else
                prostopswitch1.Checked = False
                prostopswitch2.Checked = True
            End If

            ' The target check and its percentage are the last proportional fields.
            useprotargetv.Checked = settings.useprotarget
            protargetperv.Value = settings.protargetper

        Catch ex As Exception

            settings.proratchetmode = False
            settings.proadvancedbank = 100
            settings.proadvancedper = 2

            ' The fixed stop loss defaults to 1000 and is the one selected, because prostopfixed
            ' is True. The dynamic figure defaults to 10, and the divisor to 3.
            settings.prostoploss = 1000
            settings.prodivisor = 3
            settings.proint = False
            settings.prostopfixed = True
            settings.prostopdynamic = 10

            settings.useprotarget = False
            ' The target is off by default, with a percentage of 1.
            settings.protargetper = 1

            proratchet.Checked = settings.proratchetmode
            prostartbank.Value = settings.proadvancedbank
            propercenttobet.Value = settings.proadvancedper
            prostoplossvalue.Value = settings.prostoploss
            lprodivisor.Value = settings.prodivisor
            prointcheck.Checked = settings.proint

            prostoplossvalue2.Value = settings.prostopdynamic

            ' prostopfixed was just set True, so this If takes its first branch and prostopswitch1
            ' ends up checked.
            If settings.prostopfixed = True Then
                prostopswitch1.Checked = True
                prostopswitch2.Checked = False
            Else
                prostopswitch1.Checked = False
                prostopswitch2.Checked = True
            End If

            useprotargetv.Checked = settings.useprotarget
            protargetperv.Value = settings.protargetper

        End Try

        'superstakes
        Try
            ' Thirteen levels line up with the thirteen odds controls s1 to s13 and the thirteen
            ' target checks further down. The defaults fall from 100 to 30.
            lone.Value = settings.one
            ' Levels two to thirteen follow lone in order. If a level is refused, the block stops
            ' there, before the bank, odds and target controls are read.
            ltwo.Value = settings.two
            lthree.Value = settings.three
            lfour.Value = settings.four
            lfive.Value = settings.five
            lsix.Value = settings.six
            lseven.Value = settings.seven
            leight.Value = settings.eight
            lnine.Value = settings.nine
            lten.Value = settings.ten
            leleven.Value = settings.eleven
            ltwelve.Value = settings.twelve
            lthirteen.Value = settings.thirteen
            ' secbank and secpervalue are what the max-stake label below reads, so their values
            ' here decide that label.
            secbank.Value = settings.secstart
            secpervalue.Value = settings.secmaxstake
            seclinkcheck.Checked = settings.seclink
            ' If an odds value is refused, secrecalcvalue and all thirteen target checks stay
            ' unread in this Try.
            s1.Value = settings.so1
            s2.Value = settings.so2
            s3.Value = settings.so3
            s4.Value = settings.so4
            s5.Value = settings.so5
            s6.Value = settings.so6
            s7.Value = settings.so7
            s8.Value = settings.so8
            s9.Value = settings.so9
            s10.Value = settings.so10
            s11.Value = settings.so11
            s12.Value = settings.so12
            s13.Value = settings.so13
            secrecalcvalue.Value = settings.secrecalc

            ' The thirteen target checks are the last superstakes fields, so they load only if
            ' every level, odds value and setting above was accepted.
            starget1.Checked = settings.s1check
            starget2.Checked = settings.s2check
            starget3.Checked = settings.s3check
            starget4.Checked = settings.s4check
            starget5.Checked = settings.s5check
            starget6.Checked = settings.s6check
            starget7.Checked = settings.s7check
            starget8.Checked = settings.s8check
            starget9.Checked = settings.s9check
            starget10.Checked = settings.s10check
            starget11.Checked = settings.s11check
            starget12.Checked = settings.s12check
            starget13.Checked = settings.s13check

        Catch ex As Exception
            ' The level defaults drop by 10 to 90, then by 5 down to 40, then by 10 again to 30.
            settings.one = 100
            settings.two = 90
            settings.three = 85
            settings.four = 80
            settings.five = 75
            settings.six = 70
            settings.seven = 65
            settings.eight = 60
            settings.nine = 55
            settings.ten = 50
            settings.eleven = 45
            settings.twelve = 40
            settings.thirteen = 30
            ' With these defaults, the max-stake label below shows 100 / 100 * 10 = 10.
            settings.secmaxstake = 10
            ' The start bank is 100, with link off and recalc 1.
            settings.secstart = 100
            settings.seclink = False
            settings.secrecalc = 1

            ' The odds defaults rise from 2.1 to 13, and so12 and so13 are both 13.
            settings.so1 = 2.1
            settings.so2 = 2.2
            settings.so3 = 2.3
            settings.so4 = 2.6
            settings.so5 = 3.0
            settings.so6 = 3.2
            settings.so7 = 3.5
            settings.so8 = 4.0
            settings.so9 = 4.5
            settings.so10 = 5.5
            settings.so11 = 7.0
            settings.so12 = 13
            settings.so13 = 13

            ' All thirteen target checks default to off.
            settings.s1check = False
            settings.s2check = False
            settings.s3check = False
            settings.s4check = False
            settings.s5check = False
            settings.s6check = False
            settings.s7check = False
            settings.s8check = False
            settings.s9check = False
            settings.s10check = False
            settings.s11check = False
            settings.s12check = False
            settings.s13check = False

            lone.Value = settings.one
            ltwo.Value = settings.two
            lthree.Value = settings.three
            lfour.Value = settings.four
            lfive.Value = settings.five
            lsix.Value = settings.six
            lseven.Value = settings.seven
            leight.Value = settings.eight
            lnine.Value = settings.nine
            lten.Value = settings.ten
            leleven.Value = settings.eleven
            ltwelve.Value = settings.twelve
            lthirteen.Value = settings.thirteen
            secbank.Value = settings.secstart
            secpervalue.Value = settings.secmaxstake
            seclinkcheck.Checked = settings.seclink

            secrecalcvalue.Value = settings.secrecalc

            ' In the Catch the target checks are filled before the odds, the reverse of the Try
            ' order. If a default odds value is refused, the levels and targets already show
            ' defaults but the odds controls do not.
            starget1.Checked = settings.s1check
            starget2.Checked = settings.s2check
            starget3.Checked = settings.s3check
            starget4.Checked = settings.s4check
            starget5.Checked = settings.s5check
            starget6.Checked = settings.s6check
            starget7.Checked = settings.s7check
            starget8.Checked = settings.s8check
            starget9.Checked = settings.s9check
            starget10.Checked = settings.s10check
            starget11.Checked = settings.s11check
            starget12.Checked = settings.s12check
            starget13.Checked = settings.s13check

            s1.Value = settings.so1
            s2.Value = settings.so2
            s3.Value = settings.so3
            s4.Value = settings.so4
            s5.Value = settings.so5
            s6.Value = settings.so6
            s7.Value = settings.so7
            s8.Value = settings.so8
            s9.Value = settings.so9
            s10.Value = settings.so10
            s11.Value = settings.so11
            s12.Value = settings.so12
            s13.Value = settings.so13

        End Try

        'superstakes label

        Try
            ' This label is computed from the controls, not from settings, so it shows whatever
            ' the superstakes block just loaded, defaults included. It must stay after that block.
            ' The bank text is converted to a number implicitly. For example, a bank of 123 and a
            ' value of 7 give 123 / 100 * 7 = 8.61, rounded to two places. Text that cannot be
            ' read as a number makes the conversion throw, and the label then reads "Error".
            secmaxlabel.Text = Math.Round(secbank.Text / 100 * secpervalue.Value, 2)
        Catch ex As Exception
            ' Only the label is replaced. secbank and secpervalue keep the values just loaded.
            secmaxlabel.Text = "Error"
        End Try

        'advanced fixed stake
        Try
            ' This plan has three fields: start bank, percentage and a check. Their defaults are
            ' 100, 2 and off.
            advfixedstart.Value = settings.advfixed2
            advfixedper.Value = settings.advfixed3
            advfixedlb.Checked = settings.advfixed4
        Catch ex As Exception
            settings.advfixed2 = 100
            settings.advfixed3 = 2
            settings.advfixed4 = False

            advfixedstart.Value = settings.advfixed2
            advfixedper.Value = settings.advfixed3
            advfixedlb.Checked = settings.advfixed4
        End Try

        'Kelly
        Try
            ' Kelly loads the percentage, divisor, start bank and link in that order. The defaults
            ' are 40, 2, 100 and off.
            tkellypercent.Value = settings.kellypercent
            tkellydivisor.Value = settings.kellydivisor
            tkellystart.Value = settings.kellystart
            tkellylink.Checked = settings.kellylink
        Catch ex As Exception
            settings.kellypercent = 40
            settings.kellydivisor = 2
            settings.kellystart = 100
            settings.kellylink = False

            tkellypercent.Value = settings.kellypercent
            tkellydivisor.Value = settings.kellydivisor
            tkellystart.Value = settings.kellystart
            tkellylink.Checked = settings.kellylink
        End Try

        'rootsquare
        Try
            ' The root start and percentage are numbers; squareglobal chooses which of the two
            ' square options is ticked.
            rootstartl.Value = settings.rootstart
            rootperl.Value = settings.rootper
            ' Both options are set explicitly, so exactly one is checked whichever way
            ' squareglobal goes.
            If settings.squareglobal = True Then
                square1.Checked = True
                square2.Checked = False
            Else
                square2.Checked = True
                square1.Checked = False
            End If
        Catch ex As Exception
            ' squareglobal defaults to True, so after a reset square1 is ticked and square2 is
            ' cleared.
            settings.squareglobal = True
            settings.rootstart = 100
            settings.rootper = 2
            rootstartl.Value = settings.rootstart
            rootperl.Value = settings.rootper
            If settings.squareglobal = True Then
                square1.Checked = True
                square2.Checked = False
            Else
                square2.Checked = True
                square1.Checked = False
            End If
        End Try

        'labouchere stake
        Try
            ' The low and high stake values come first, then the stop loss, the reverse check and
            ' the start bank. If the start bank is refused, the Catch runs after the other four
            ' controls have already been filled.
            labolow.Value = settings.labostakevalue
            labohigh.Value = settings.labohighstakevalue
            labstoploss.Value = settings.labostop
            reverselabouchere.Checked = settings.labreverse
            labstartbankl.Value = settings.labstart
        Catch ex As Exception
            ' The defaults are low 1, high 6, stop 21, not reversed, and a start bank of 100.
            settings.labostakevalue = 1
            settings.labohighstakevalue = 6
            settings.labostop = 21

            settings.labreverse = False

            settings.labstart = 100

            labolow.Value = settings.labostakevalue
            labohigh.Value = settings.labohighstakevalue
            labstoploss.Value = settings.labostop

            reverselabouchere.Checked = settings.labreverse

        End Try

        'retire stake
        Try
            ' The retire odds, start bank and bank percentage load before the option choice and
            ' the minimum.
            lretire1.Value = settings.retireodds
            lretire2.Value = settings.retirestartbank
            lretire3.Value = settings.retirebankpercent
            ' Only the matching option is set here; the other is left as it was.
            If settings.retirenormalv = True Then
                retirenormal.Checked = True
            Else
                retireodds.Checked = True
            End If
            retiremin.Value = settings.retireminv
        Catch ex As Exception
            ' The defaults are odds 3, bank 100, 1 percent, the normal option selected, and a
            ' minimum of 3.
            settings.retireodds = 3
            settings.retirestartbank = 100
            settings.retirebankpercent = 1
            settings.retirenormalv = True
            settings.retireminv = 3

            lretire1.Value = settings.retireodds
            lretire2.Value = settings.retirestartbank
            lretire3.Value = settings.retirebankpercent
            ' retirenormalv was just set True, so retirenormal is the option set here.
            If settings.retirenormalv = True Then
                retirenormal.Checked = True
            Else
                retireodds.Checked = True
            End If
            retiremin.Value = settings.retireminv

        End Try

        'bookie
        Try
            ' The bookie plan has a bank, a bet and a link. The defaults are 100, 2 and off.
            book1.Value = settings.bookiebank
            book2.Value = settings.bookiebet
            booklink.Checked = settings.bookielinked
        Catch ex As Exception
            settings.bookiebank = 100
            settings.bookiebet = 2
            settings.bookielinked = False

            book1.Value = settings.bookiebank
            book2.Value = settings.bookiebet
            booklink.Checked = settings.bookielinked
        End Try

        'phantom
        Try
            ' ht1l to ht3l and ht4l take ht1 to ht4. phantomno and phantomodds read bookiev2no and
            ' bookiev2odds.
            ht1l.Value = settings.ht1
            ht2l.Value = settings.ht2
            ht3l.Value = settings.ht3
            ht4l.Checked = settings.ht4
            phantomno.Value = settings.bookiev2no
            phantomodds.Value = settings.bookiev2odds

        Catch ex As Exception
            ' The defaults are 100, 2 and 5 for the three numbers, ht4 off, bookiev2no 0 and
            ' bookiev2odds 2.
            settings.ht1 = 100
            settings.ht2 = 2
            settings.ht3 = 5
            settings.ht4 = False
            settings.bookiev2no = 0
            settings.bookiev2odds = 2

            ht1l.Value = settings.ht1
            ht2l.Value = settings.ht2
            ht3l.Value = settings.ht3
            ht4l.Checked = settings.ht4
            phantomno.Value = settings.bookiev2no
            phantomodds.Value = settings.bookiev2odds

        End Try

        'xyz

        Try

            'x settings
            x1.Value = settings.xyz1
            ' The twenty x controls take xyz1 to xyz20 in order. If xN is refused, xN+1 onward and
            ' every other xyz control stay unread until the Catch.
            x2.Value = settings.xyz2
            x3.Value = settings.xyz3
            x4.Value = settings.xyz4
            x5.Value = settings.xyz5
            x6.Value = settings.xyz6
            x7.Value = settings.xyz7
            x8.Value = settings.xyz8
            x9.Value = settings.xyz9
            x10.Value = settings.xyz10
            x11.Value = settings.xyz11
            x12.Value = settings.xyz12
            x13.Value = settings.xyz13
            x14.Value = settings.xyz14
            x15.Value = settings.xyz15
            x16.Value = settings.xyz16
            x17.Value = settings.xyz17
            x18.Value = settings.xyz18
            x19.Value = settings.xyz19
            x20.Value = settings.xyz20

            ' The start bank and percentage follow the twenty values.
            xyzstartl.Value = settings.xyzstart
            xyzperl.Value = settings.xyzper
            ' The list positions come straight from settings. An index the list does not hold
            ' makes the assignment throw, and the whole xyz plan then falls back to defaults (win
            ' 3, lose 0).
            ifwin.SelectedIndex = settings.xyzwin

            ' A list control treats -1 as no selection rather than an error. An index at or past
            ' the item count throws, and the whole xyz plan then resets.
            iflose.SelectedIndex = settings.xyzlose

            ' y1 takes the sequence setting xyzseq.
            y1.Value = settings.xyzseq

            ' The link check, the reset-target check and the target value load in that order.
            xyzlinkcheck.Checked = settings.xyzlink
            xyzresettarget.Checked = settings.xyzresettargetv
            xyztarget.Value = settings.xyztargetv

            ' xyznormal is ticked when the flag is True, and xyzodds otherwise. The option not
            ' chosen is not assigned here.
            If settings.xyznormalv = True Then
                xyznormal.Checked = True
            Else
                xyzodds.Checked = True
            End If

            ' Both odds thresholds load before the four action lists. Their values are what the
            ' two labels below display.
            xyzodds1.Value = settings.xyzodds1v
            xyzodds2.Value = settings.xyzodds2v
            ' If any of these four list indexes fails, the whole xyz plan resets, including the
            ' twenty x values that loaded correctly.
            xyzoddsdo1.SelectedIndex = settings.xyzoddsdo1v
            xyzoddsdo2.SelectedIndex = settings.xyzoddsdo2v
            xyzoddsdo3.SelectedIndex = settings.xyzoddsdo3v
            xyzoddsdolose.SelectedIndex = settings.xyzoddsdolosev

            ' The "&&" shows as a single "&" on a Windows Forms label that uses mnemonics; a
            ' single "&" would underline the next character instead. Both labels read the odds
            ' back from the controls, so they must come after the odds assignments.
            xyzlabel1.Text = "If Win && Odds >= " & xyzodds1.Value & " And < "
            ' With the Catch defaults, label1 reads "If Win & Odds >= 1.5 And < " and label2 reads
            ' "If Win & Odds >= 2.1 Then". The number is formatted by the current culture.
            xyzlabel2.Text = "If Win && Odds >= " & xyzodds2.Value & " Then"

            ' This runs only after every xyz control holds its value. If it throws, the Catch
            ' loads the defaults and calls it again. A second failure leaves the method.
            setupxyz()
        Catch ex As Exception
            ' The x defaults are 1 to 20, each equal to its own position.
            settings.xyz1 = 1
            settings.xyz2 = 2
            settings.xyz3 = 3
            settings.xyz4 = 4
            settings.xyz5 = 5
            settings.xyz6 = 6
            settings.xyz7 = 7
            settings.xyz8 = 8
            settings.xyz9 = 9
            settings.xyz10 = 10
            settings.xyz11 = 11
            settings.xyz12 = 12
            settings.xyz13 = 13
            settings.xyz14 = 14
            settings.xyz15 = 15
            settings.xyz16 = 16
            settings.xyz17 = 17
            settings.xyz18 = 18
            settings.xyz19 = 19
            settings.xyz20 = 20
            ' The start is 100 and the percentage 2, the same as most plans.
            settings.xyzstart = 100
            settings.xyzper = 2
            ' The default list positions are win 3 and lose 0, so both combo boxes need at least
            ' four and one entries respectively.
            settings.xyzwin = 3
            settings.xyzlose = 0
            ' The sequence defaults to 1, with link off.
            settings.xyzseq = 1
            settings.xyzlink = False

            ' Normal mode is the default, so xyznormal is the option ticked after a reset.
            settings.xyznormalv = True
            ' The default odds thresholds are 1.5 and 2.1.
            settings.xyzodds1v = 1.5
            settings.xyzodds2v = 2.1
            ' The action list defaults are 6, 4, 3 and 0. So xyzoddsdo1 needs at least seven
            ' entries, xyzoddsdo2 five, xyzoddsdo3 four and xyzoddsdolose one, or the Catch itself
            ' throws.
            settings.xyzoddsdo1v = 6
            settings.xyzoddsdo2v = 4
            settings.xyzoddsdo3v = 3
            settings.xyzoddsdolosev = 0
            ' The reset target is off by default, with a target of 1.
            settings.xyzresettargetv = False
            settings.xyztargetv = 1

            'x settings
            x1.Value = settings.xyz1
            x2.Value = settings.xyz2
            x3.Value = settings.xyz3
            x4.Value = settings.xyz4
            x5.Value = settings.xyz5
            x6.Value = settings.xyz6
            x7.Value = settings.xyz7
            x8.Value = settings.xyz8
            x9.Value = settings.xyz9
            x10.Value = settings.xyz10
            x11.Value = settings.xyz11
            x12.Value = settings.xyz12
            x13.Value = settings.xyz13
            x14.Value = settings.xyz14
            x15.Value = settings.xyz15
            x16.Value = settings.xyz16
            x17.Value = settings.xyz17
            x18.Value = settings.xyz18
            x19.Value = settings.xyz19
            x20.Value = settings.xyz20

            xyzstartl.Value = settings.xyzstart
            xyzperl.Value = settings.xyzper
            ifwin.SelectedIndex = settings.xyzwin

            iflose.SelectedIndex = settings.xyzlose

            y1.Value = settings.xyzseq

            xyzlinkcheck.Checked = settings.xyzlink


            xyzresettarget.Checked = settings.xyzresettargetv
            xyztarget.Value = settings.xyztargetv

            If settings.xyznormalv = True Then
                xyznormal.Checked = True
            Else
                xyzodds.Checked = True
            End If

            xyzodds1.Value = settings.xyzodds1v
            xyzodds2.Value = settings.xyzodds2v
            xyzoddsdo1.SelectedIndex = settings.xyzoddsdo1v
            xyzoddsdo2.SelectedIndex = settings.xyzoddsdo2v
            xyzoddsdo3.SelectedIndex = settings.xyzoddsdo3v
            xyzoddsdolose.SelectedIndex = settings.xyzoddsdolosev


            xyzlabel1.Text = "If Win && Odds >= " & xyzodds1.Value & " And < "
            xyzlabel2.Text = "If Win && Odds >= " & xyzodds2.Value & " Then"

            ' This is the second call after the defaults are loaded. It is unguarded, so an
            ' exception here stops every plan that follows.
            setupxyz()

        End Try

        'infinite

        Try
            ' The start bank and percentage load before the two action lists.
            linfstartbank.Value = settings.infinitestartbank
            linfpercent.Value = settings.infinitepercent

            ' Only a stored 1 selects the first entry. Any other value, including 0, selects the
            ' second. So 1 maps to index 0 and 2 maps to index 1.
            If settings.infwindo = 1 Then
                linfwin.SelectedIndex = 0
            Else
                linfwin.SelectedIndex = 1
            End If

            ' Lose uses the same mapping as win: 1 picks index 0 and anything else picks index 1.
            ' A stored 2 and a stored 0 both select the second entry.
            If settings.inflosedo = 1 Then
                linflose.SelectedIndex = 0
            Else
                linflose.SelectedIndex = 1
            End If

            ' A negative point value becomes 1 and is written back into settings. Zero is kept as
            ' it is.
            If settings.infwindopoints < 0 Then
                ' For example, a stored -2 becomes 1 here and settings keeps the 1, while a stored
                ' 0 or 4 is left alone.
                settings.infwindopoints = 1
            End If

            ' The lose points get the same clamp as the win points.
            If settings.inflosedopoints < 0 Then
                settings.inflosedopoints = 1
            End If

            ' CDec converts the stored number to Decimal before it is assigned. A value beyond
            ' Decimal's range makes CDec throw, which also lands in the Catch.
            linfwinpoints.Value = CDec(settings.infwindopoints)
            linflosepoints.Value = CDec(settings.inflosedopoints)

            ' The link, integer, day and max settings follow; upxi is filled from upxinteger.
            linflink.Checked = settings.inflinkswitch
            upxi.Checked = settings.upxinteger

            linfdayv.Checked = settings.infday

            ' infmax is the last infinite field, so any earlier refusal leaves it unread until the
            ' Catch.
            linfmaxv.Value = settings.infmax
        Catch ex As Exception
            ' The defaults are bank 100, 2 percent, win points 3, lose points 1, link and day off,
            ' and a max of 10.
            settings.infinitestartbank = 100
            settings.infinitepercent = 2
            ' These defaults select the second win entry and the first lose entry, using the
            ' mapping above.
            settings.infwindo = 2
            settings.inflosedo = 1
            settings.infwindopoints = 3
            settings.inflosedopoints = 1
            settings.inflinkswitch = False
            settings.infday = False
            settings.infmax = 10

            linfstartbank.Value = settings.infinitestartbank
            linfpercent.Value = settings.infinitepercent

            If settings.infwindo = 1 Then
                linfwin.SelectedIndex = 0
            Else
                linfwin.SelectedIndex = 1
            End If

            If settings.inflosedo = 1 Then
                linflose.SelectedIndex = 0
            Else
                linflose.SelectedIndex = 1
            End If

            ' With the defaults of 3 and 1, these clamps change nothing. They are kept so both
            ' paths apply the same rule.
            If settings.infwindopoints < 0 Then
                settings.infwindopoints = 1
            End If

            If settings.inflosedopoints < 0 Then
                settings.inflosedopoints = 1
            End If

            linfwinpoints.Value = CDec(settings.infwindopoints)
            linflosepoints.Value = CDec(settings.inflosedopoints)

            linflink.Checked = settings.inflinkswitch
            upxi.Checked = settings.upxinteger

            linfdayv.Checked = settings.infday

            linfmaxv.Value = settings.infmax

        End Try

        'lp28
        Try
            ' lp28 has three fields. They default to a start of 100, a percentage of 2 and link
            ' off.
            llp28start.Value = settings.lp28startbank
            llp28percent.Value = settings.lp28percent
            llp28link.Checked = settings.lp28linkswitch
        Catch ex As Exception
            settings.lp28startbank = 100
            settings.lp28percent = 2
            settings.lp28linkswitch = False

            llp28start.Value = settings.lp28startbank
            llp28percent.Value = settings.lp28percent
            llp28link.Checked = settings.lp28linkswitch
        End Try

        'blue peter recovery
        Try
            ' The five numbers come first, then three flags set through If/Else. Each If/Else
            ' assigns Checked in both branches, so no box keeps an earlier tick.
            bperrecstart.Value = settings.recstart
            bperrecpercent.Value = settings.recpercent
            bperrecamount.Value = settings.recamount
            bperreccycle.Value = settings.reccycle
            bperrecbets.Value = settings.recbets
            If settings.reclink = True Then
                bperreclink.Checked = True
            Else
                bperreclink.Checked = False
            End If
            If settings.reccom = True Then
                bperreccom.Checked = True
            Else
                bperreccom.Checked = False
            End If
            If settings.recinitialstake = True Then
                bperrecinitialstake.Checked = True
            Else
                bperrecinitialstake.Checked = False
            End If

        Catch ex As Exception
            ' The defaults are start 100, 2 percent, amount 100, cycle 2 and 4 bets, with reclink,
            ' reccom and recinitialstake off.
            settings.recstart = 100
            settings.recpercent = 2
            settings.recamount = 100
            settings.reccycle = 2
            settings.reclink = False
            settings.recbets = 4
            settings.reccom = False
            settings.recinitialstake = False

            bperrecstart.Value = settings.recstart
            bperrecpercent.Value = settings.recpercent
            bperrecamount.Value = settings.recamount
            bperreccycle.Value = settings.reccycle
            bperrecbets.Value = settings.recbets
            If settings.reclink = True Then
                bperreclink.Checked = True
            Else
                bperreclink.Checked = False
            End If
            If settings.reccom = True Then
                bperreccom.Checked = True
            Else
                bperreccom.Checked = False
            End If
            If settings.recinitialstake = True Then
                bperrecinitialstake.Checked = True
            Else
                bperrecinitialstake.Checked = False
            End If

        End Try

        'refresh till won
        Try
            ' rt2start, rt2per, rt2bets and rt2link take rt21 to rt24 in that order.
            rt2start.Value = settings.rt21
            rt2per.Value = settings.rt22
            rt2bets.Value = settings.rt23
            rt2link.Checked = settings.rt24
        Catch ex As Exception
            ' The defaults are 100, 1, 2 and off.
            settings.rt21 = 100
            settings.rt22 = 1
            settings.rt23 = 2
            settings.rt24 = False

            rt2start.Value = settings.rt21
            rt2per.Value = settings.rt22
            rt2bets.Value = settings.rt23
            rt2link.Checked = settings.rt24
        End Try

        'recovery3
        Try
            ' Recovery 3 uses the same layout as the blue peter recovery block above: start,
            ' percent, recover amount, cycles, bets and three flags, each from its own field.
            rec3startbank.Value = settings.recthreestart
            rec3percent.Value = settings.recthreepercent
            rec3recover.Value = settings.recthreerecover

            rec3cycles.Value = settings.recthreecycles
            rec3bets.Value = settings.recthreebets

            If settings.recthreedynamic = True Then
                rec3dynamic.Checked = True
            Else
                rec3dynamic.Checked = False
            End If

            If settings.recthreecom = True Then
                rec3com.Checked = True
            Else
                rec3com.Checked = False
            End If

            If settings.recthreestake = True Then
                rec3stake.Checked = True
            Else
                rec3stake.Checked = False
            End If
        Catch ex As Exception
            ' Its start bank defaults to 200, double the usual 100. The rest match the blue peter
            ' defaults: 2 percent, 100, 2 cycles, 4 bets and flags off.
            settings.recthreestart = 200
            settings.recthreepercent = 2
            settings.recthreerecover = 100
            settings.recthreecycles = 2
            settings.recthreedynamic = False
            settings.recthreebets = 4
            settings.recthreecom = False
            settings.recthreestake = False

            rec3startbank.Value = settings.recthreestart
            rec3percent.Value = settings.recthreepercent
            rec3recover.Value = settings.recthreerecover

            rec3cycles.Value = settings.recthreecycles
            rec3bets.Value = settings.recthreebets

            If settings.recthreedynamic = True Then
                rec3dynamic.Checked = True
            Else
                rec3dynamic.Checked = False
            End If

            If settings.recthreecom = True Then
                rec3com.Checked = True
            Else
                rec3com.Checked = False
            End If

            If settings.recthreestake = True Then
                rec3stake.Checked = True
            Else
                rec3stake.Checked = False
            End If

        End Try

        'saw
        Try
            ' Numbers and checks are mixed: start, target and stop loss come first, then four
            ' checks, then sawstopperv.
            sawstar.Value = settings.sawstart
            sawtarge.Value = settings.sawtarget
            sawstoplos.Value = settings.sawstoploss
            sawlin.Checked = settings.sawlink
            sawcom.Checked = settings.sawreccom
            sawreccheck.Checked = settings.sawrec
            sawstopperc.Checked = settings.sawstoppercheck
            sawstopperv.Value = settings.sawstoppervalue
        Catch ex As Exception
            ' The defaults are start 100, target 2, stop loss 5 and a stop value of 35, with all
            ' four checks off.
            settings.sawstart = 100
            settings.sawtarget = 2
            settings.sawstoploss = 5
            settings.sawlink = False
            settings.sawreccom = False
            settings.sawrec = False
            settings.sawstoppercheck = False
            settings.sawstoppervalue = 35

            ' sawcom gets a literal False, which matches the sawreccom default just stored, so
            ' screen and settings still agree.
            sawcom.Checked = False
            sawstar.Value = settings.sawstart
            sawtarge.Value = settings.sawtarget
            sawstoplos.Value = settings.sawstoploss
            sawlin.Checked = settings.sawlink
            sawreccheck.Checked = settings.sawrec
            sawstopperc.Checked = settings.sawstoppercheck
            sawstopperv.Value = settings.sawstoppervalue
        End Try

        'rollercoaster
        Try
            ' The rollercoaster plan has a bank, a percentage and a link. The defaults are 100, 2
            ' and off.
            rollb.Value = settings.rollbank
            rollp.Value = settings.rollper
            rolll.Checked = settings.rolllink
        Catch ex As Exception
            settings.rollbank = 100
            settings.rollper = 2
            settings.rolllink = False

            rollb.Value = settings.rollbank
            rollp.Value = settings.rollper
            rolll.Checked = settings.rolllink
        End Try

        'couponer
        Try
            ' Four numbers load first, then the two minimum checks and the stop-loss pair.
            coupstart.Value = settings.coupstartbank
            coupper.Value = settings.couppervalue
            coupno.Value = settings.coupnovalue
            coupdiv.Value = settings.coupdivvalue

            usecoupmin2.Checked = settings.coupmin2
            usecoupmin3.Checked = settings.coupmin3

            ccoupstoploss.Checked = settings.coupstoploss
            ccoupstoplossvalue.Value = settings.coupstoplossvalue
        Catch ex As Exception
            settings.coupstartbank = 100
            settings.couppervalue = 2
            settings.coupnovalue = 2
            settings.coupdivvalue = 3
            ' Of the two minimum options, only coupmin2 defaults to on.
            settings.coupmin2 = True
            settings.coupmin3 = False
            settings.coupstoploss = False
            ' The stop loss is off by default, with a value of 10 ready.
            settings.coupstoplossvalue = 10

            coupstart.Value = settings.coupstartbank
            coupper.Value = settings.couppervalue
            coupno.Value = settings.coupnovalue
            coupdiv.Value = settings.coupdivvalue

            usecoupmin2.Checked = settings.coupmin2
            usecoupmin3.Checked = settings.coupmin3

            ccoupstoploss.Checked = settings.coupstoploss
            ccoupstoplossvalue.Value = settings.coupstoplossvalue

        End Try

        'one point
        Try
            ' One point loads the bank, percentage and link, then the fixed check and fixed value,
            ' then two more checks.
            onepointbank.Value = settings.onepointstartbank
            onepointper.Value = settings.onepointpercent
            onepointlink.Checked = settings.onepointlinked
            onepointfixedchecked.Checked = settings.onepointfixedlink
            onepointfixedtext.Value = settings.onepointfixed
            onepointoldchecked.Checked = settings.onepointold
            onepointnegchecked.Checked = settings.onepointneg
        Catch ex As Exception
            ' The defaults are bank 100, 1 percent and fixed value 1, with all checks off.
            settings.onepointstartbank = 100
            settings.onepointpercent = 1
            settings.onepointlinked = False
            settings.onepointfixedlink = False
            settings.onepointfixed = 1
            settings.onepointold = False
            settings.onepointneg = False

            onepointbank.Value = settings.onepointstartbank
            onepointper.Value = settings.onepointpercent
            onepointlink.Checked = settings.onepointlinked
            onepointfixedchecked.Checked = settings.onepointfixedlink
            onepointfixedtext.Value = settings.onepointfixed
            onepointoldchecked.Checked = settings.onepointold

            onepointnegchecked.Checked = settings.onepointneg
        End Try

        'IPLAN
        Try
            ' The start, percentage and rate load before the ten iplan values.
            iplanstarttext.Value = settings.iplanstart
            iplanpertext.Value = settings.iplanpercent
            iplanratetext.Value = settings.iplanrate
            ' iplan1a to iplan10a take iplan1 to iplan10. If one is refused, the values after it
            ' and the link check stay unread until the Catch.
            iplan1a.Value = settings.iplan1
            iplan2a.Value = settings.iplan2
            iplan3a.Value = settings.iplan3
            iplan4a.Value = settings.iplan4
            iplan5a.Value = settings.iplan5
            iplan6a.Value = settings.iplan6
            iplan7a.Value = settings.iplan7
            iplan8a.Value = settings.iplan8
            iplan9a.Value = settings.iplan9
            iplan10a.Value = settings.iplan10
            iplanlinklink.Checked = settings.iplanlink
        Catch ex As Exception
            settings.iplanstart = 100
            settings.iplanpercent = 1
            ' The rate defaults to 35.
            settings.iplanrate = 35

            ' The ten defaults are 0 for iplan1 to iplan5, then 10, 20, 30, 0 and 40. The nonzero
            ' ones add up to 100.
            settings.iplan1 = 0
            settings.iplan2 = 0
            settings.iplan3 = 0
            settings.iplan4 = 0
            settings.iplan5 = 0
            settings.iplan6 = 10
            settings.iplan7 = 20
            settings.iplan8 = 30
            settings.iplan9 = 0
            settings.iplan10 = 40
            settings.iplanlink = False

            iplanstarttext.Value = settings.iplanstart
            iplanpertext.Value = settings.iplanpercent
            iplanratetext.Value = settings.iplanrate
            iplan1a.Value = settings.iplan1
            iplan2a.Value = settings.iplan2
            iplan3a.Value = settings.iplan3
            iplan4a.Value = settings.iplan4
            iplan5a.Value = settings.iplan5
            iplan6a.Value = settings.iplan6
            iplan7a.Value = settings.iplan7
            iplan8a.Value = settings.iplan8
            iplan9a.Value = settings.iplan9
            iplan10a.Value = settings.iplan10
            iplanlinklink.Checked = settings.iplanlink
        End Try

        'laylevel
        Try
            ' The order is start, percentage, ratchet and recalc, then the bet count and its
            ' switch.
            laylevelstart.Value = settings.laylevelstart
            laylevelper.Value = settings.laylevelper
            laylevelratchet.Checked = settings.laylevelratchet
            laylevelrecalc.Checked = settings.laylevelrecalc
            laylevelnobets.Value = settings.laylevelnumberbets
            laylevelusenobets.Checked = settings.laylevelusenumberbets
        Catch ex As Exception
            ' The defaults are start 100 and 1 percent, with ratchet and recalc off.
            settings.laylevelstart = 100
            settings.laylevelper = 1
            settings.laylevelrecalc = False
            settings.laylevelratchet = False
            ' The lay plans default to using the bet count (True), while the percentage plan
            ' defaults to False. The count default is 10000 in both cases.
            settings.laylevelusenumberbets = True
            settings.laylevelnumberbets = 10000

            laylevelstart.Value = settings.laylevelstart
            laylevelper.Value = settings.laylevelper
            laylevelratchet.Checked = settings.laylevelratchet
            laylevelrecalc.Checked = settings.laylevelrecalc
            laylevelnobets.Value = settings.laylevelnumberbets
            laylevelusenobets.Checked = settings.laylevelusenumberbets
        End Try

        'layperliab
        Try
            ' This block has the same layout as laylevel, filled from the layperliab fields.
            layperliabstart.Value = settings.layperliabilitybank
            layperliabper.Value = settings.layperliabilitypercent
            layliabratchet.Checked = settings.layperliabratchet
            layliabrecalc.Checked = settings.layperliabrecalc
            layliabnobets.Value = settings.layperliabnumberbets
            layliabusenobets.Checked = settings.layperliabusenumberbets
        Catch ex As Exception
            settings.layperliabilitybank = 100
            ' The liability percentage defaults to 4, compared with 1 for laylevel.
            settings.layperliabilitypercent = 4
            settings.layperliabratchet = False
            settings.layperliabrecalc = False
            settings.layperliabusenumberbets = True
            settings.layperliabnumberbets = 10000

            layperliabstart.Value = settings.layperliabilitybank
            layperliabper.Value = settings.layperliabilitypercent
            layliabratchet.Checked = settings.layperliabratchet
            layliabrecalc.Checked = settings.layperliabrecalc
            layliabnobets.Value = settings.layperliabnumberbets
            layliabusenobets.Checked = settings.layperliabusenumberbets
        End Try

        'laymixed

        Try
            ' laymixstart loads first, then the fixed stake, liability and odds cutoff values. The
            ' reverse, ratchet and recalc checks and the bet count pair follow.
            laymixstart.Value = settings.laymixstart
            laymixfixed.Value = settings.laymixedstakevalue
            laymixliab.Value = settings.laymixedliabvalue
            laymixodds.Value = settings.laymixedcutoffvalue
            reversemix.Checked = settings.laymixedreverse
            mixedratchet.Checked = settings.laymixedratchet
            mixedrecalc.Checked = settings.laymixedrecalc
            mixednumberbets.Value = settings.laymixednumberbets
            mixedusenumberbets.Checked = settings.laymixedusenumberbets
        Catch ex As Exception
            ' The defaults are start 100, stake 2, liability 20 and cutoff 11, with the options
            ' off and a bet count of 10000 in use.
            settings.laymixstart = 100
            settings.laymixedstakevalue = 2
            settings.laymixedliabvalue = 20
            settings.laymixedcutoffvalue = 11
            settings.laymixedreverse = False
            settings.laymixedrecalc = False
            settings.laymixedratchet = False
            settings.laymixedusenumberbets = True
            settings.laymixednumberbets = 10000

            laymixstart.Value = settings.laymixstart
            laymixfixed.Value = settings.laymixedstakevalue
            laymixliab.Value = settings.laymixedliabvalue
            laymixodds.Value = settings.laymixedcutoffvalue
            reversemix.Checked = settings.laymixedreverse
            mixedratchet.Checked = settings.laymixedratchet
            mixedrecalc.Checked = settings.laymixedrecalc
            mixednumberbets.Value = settings.laymixednumberbets
            mixedusenumberbets.Checked = settings.laymixedusenumberbets
        End Try

        'laymaria

        Try
            ' The bank and day bets load directly. Only the six levels and six percentages go
            ' through CDec.
            mariabank.Value = settings.laymariabank
            mariabets.Value = settings.laymariadaysbets
            mariabands.Checked = settings.laymariabands
            marianewday.Checked = settings.laymarianewday
            ' Each level and percentage goes through CDec before assignment. A stored number
            ' beyond Decimal's range throws there and resets the whole plan.
            marial1.Value = CDec(settings.laymarial1)
            marial2.Value = CDec(settings.laymarial2)
            marial3.Value = CDec(settings.laymarial3)

            ' The fill order is levels 1 to 3, percentages 1 to 3, levels 4 to 6, percentages 4 to
            ' 6, then the liability check.
            mariap1.Value = CDec(settings.laymariap1)
            mariap2.Value = CDec(settings.laymariap2)
            mariap3.Value = CDec(settings.laymariap3)
            marial4.Value = CDec(settings.laymarial4)
            marial5.Value = CDec(settings.laymarial5)
            marial6.Value = CDec(settings.laymarial6)
            mariap4.Value = CDec(settings.laymariap4)
            mariap5.Value = CDec(settings.laymariap5)
            mariap6.Value = CDec(settings.laymariap6)
            marialiabuse.Checked = settings.laymarialiab
        Catch ex As Exception
            ' The defaults are a bank of 100 and 1000 bets, with both day options off.
            settings.laymariabank = 100
            settings.laymariadaysbets = 1000
            settings.laymarianewday = False
            settings.laymariabands = False
            ' The lower levels default to 3.5, 7.5 and 11, with percentages 1, 0.6 and 0.4.
            settings.laymarial1 = 3.5
            settings.laymarial2 = 7.5
            settings.laymarial3 = 11
            settings.laymariap1 = 1
            settings.laymariap2 = 0.6
            settings.laymariap3 = 0.4
            ' The upper level defaults reach 1000, so the controls' ranges must cover them for the
            ' Catch to succeed.
            settings.laymarial4 = 980
            settings.laymarial5 = 990
            settings.laymarial6 = 1000
            ' The percentages keep falling as the levels rise: 0.2, 0.1 and 0.05 for levels 980,
            ' 990 and 1000.
            settings.laymariap4 = 0.2
            settings.laymariap5 = 0.1
            settings.laymariap6 = 0.05
            settings.laymarialiab = False

            mariabank.Value = settings.laymariabank
            mariabets.Value = settings.laymariadaysbets
            mariabands.Checked = settings.laymariabands
            marianewday.Checked = settings.laymarianewday
            marial1.Value = CDec(settings.laymarial1)
            marial2.Value = CDec(settings.laymarial2)
            marial3.Value = CDec(settings.laymarial3)

            mariap1.Value = CDec(settings.laymariap1)
            mariap2.Value = CDec(settings.laymariap2)
            mariap3.Value = CDec(settings.laymariap3)
            marial4.Value = CDec(settings.laymarial4)
            marial5.Value = CDec(settings.laymarial5)
            marial6.Value = CDec(settings.laymarial6)
            mariap4.Value = CDec(settings.laymariap4)
            mariap5.Value = CDec(settings.laymariap5)
            mariap6.Value = CDec(settings.laymariap6)
            marialiabuse.Checked = settings.laymarialiab
        End Try

        'lay ladder

        Try
            ' layladderreset is filled from layladdercutoff; the other five controls take the
            ' fields with matching names.
            layladderstart.Value = settings.layladderstart
            layladderper.Value = settings.layladderper
            layladderreset.Value = settings.layladdercutoff
            layladderusecom.Checked = settings.layladderreccom
            layladderratchet.Checked = settings.layladderratchet
            layladdertreatlossc.Checked = settings.layladdertreatloss

        Catch ex As Exception
            ' The defaults are start 100, 2 percent and a cutoff of 3, with the three checks off.
            settings.layladderstart = 100
            settings.layladderper = 2
            settings.layladdercutoff = 3
            settings.layladderreccom = False
            settings.layladderratchet = False
            settings.layladdertreatloss = False


            layladderstart.Value = settings.layladderstart
            layladderper.Value = settings.layladderper
            layladderreset.Value = settings.layladdercutoff
            layladderusecom.Checked = settings.layladderreccom
            layladderratchet.Checked = settings.layladderratchet
            layladdertreatlossc.Checked = settings.layladdertreatloss

        End Try

        'laykelly
        Try
            ' laykellyedge takes laykellyexpected, and laykellylink takes laykellyfixed.
            laykellyliab.Checked = settings.laykellyliab
            laykellyedge.Value = settings.laykellyexpected
            laykellydiv.Value = settings.laykellydivisor
            laykellystart.Value = settings.laykellybank
            laykellylink.Checked = settings.laykellyfixed
        Catch ex As Exception
            ' The defaults are expected 3, divisor 2, bank 100 and fixed off. laykellyliab is the
            ' one check here that defaults to on.
            settings.laykellyexpected = 3
            settings.laykellydivisor = 2
            settings.laykellybank = 100
            settings.laykellyfixed = False
            settings.laykellyliab = True

            laykellyliab.Checked = settings.laykellyliab
            laykellyedge.Value = settings.laykellyexpected
            laykellydiv.Value = settings.laykellydivisor
            laykellystart.Value = settings.laykellybank
            laykellylink.Checked = settings.laykellyfixed
        End Try

        'lay14
        Try
            ' lay14 loads the start, percentage, link and treat-loss fields.
            lay14start.Value = settings.lay14start
            lay14per.Value = settings.lay14per
            lay14link.Checked = settings.lay14link
            lay14treatloss.Checked = settings.lay14treatloss
        Catch ex As Exception
            ' The defaults are 100, 2, off and off.
            settings.lay14start = 100
            settings.lay14per = 2
            settings.lay14link = False
            settings.lay14treatloss = False

            lay14start.Value = settings.lay14start
            lay14per.Value = settings.lay14per
            lay14link.Checked = settings.lay14link
            lay14treatloss.Checked = settings.lay14treatloss
        End Try

        'layhipro
        Try
            ' layhipro follows the same pattern, with defaults of 100, 1 percent and both checks
            ' off.
            layhiprostart.Value = settings.layhiprostartbank
            layhiproper.Value = settings.layhipropercent
            layhiprolink.Checked = settings.layhiprolink
            layhiprotreatlossc.Checked = settings.layhiprotreatloss
        Catch ex As Exception
            settings.layhiprostartbank = 100
            settings.layhipropercent = 1
            settings.layhiprolink = False
            settings.layhiprotreatloss = False

            layhiprostart.Value = settings.layhiprostartbank
            layhiproper.Value = settings.layhipropercent
            layhiprolink.Checked = settings.layhiprolink
            layhiprotreatlossc.Checked = settings.layhiprotreatloss
        End Try


        'Recovery my layed
        Try
            ' layrecoveryrecper takes layperrecamount, and layrecoverystake takes
            ' layperrecinitialstake.
            layrecoverystart.Value = settings.layperrecstart
            layrecoveryper.Value = settings.layperrecpercent
            layrecoveryrecper.Value = settings.layperrecamount
            layrecoverycycles.Value = settings.layperreccycle
            layrecoverybets.Value = settings.layperrecbets
            layrecoverylink.Checked = settings.layperreclink
            layrecoverycom.Checked = settings.layperreccom
            layrecoverystake.Checked = settings.layperrecinitialstake

            layrecoverytreatlossc.Checked = settings.layperrectreatloss
        Catch ex As Exception
            ' These are the same default figures as the blue peter recovery: 100, 2, 100, 2 cycles
            ' and 4 bets, with the flags off, plus treat-loss off.
            settings.layperrecstart = 100
            settings.layperrecpercent = 2
            settings.layperrecamount = 100
            settings.layperreccycle = 2
            settings.layperreclink = False
            settings.layperrecbets = 4
            settings.layperreccom = False
            settings.layperrecinitialstake = False

            settings.layperrectreatloss = False

            layrecoverystart.Value = settings.layperrecstart
            layrecoveryper.Value = settings.layperrecpercent
            layrecoveryrecper.Value = settings.layperrecamount
            layrecoverycycles.Value = settings.layperreccycle
            layrecoverybets.Value = settings.layperrecbets
            layrecoverylink.Checked = settings.layperreclink
            layrecoverycom.Checked = settings.layperreccom
            layrecoverystake.Checked = settings.layperrecinitialstake

            layrecoverytreatlossc.Checked = settings.layperrectreatloss
        End Try

        ' The liability-based recovery fields have their own Try. A bad value here resets only
        ' these fields and layperrectype, not the stake-based recovery block above.
        Try
            ' The liability fields mirror the stake-based recovery fields above, with a liab
            ' suffix.
            layrecoverystartliab.Value = settings.layperrecstartliab
            layrecoveryperliab.Value = settings.layperrecpercentliab
            layrecoveryrecperliab.Value = settings.layperrecamountliab
            layrecoverycyclesliab.Value = settings.layperreccycleliab
            layrecoverybetsliab.Value = settings.layperrecbetsliab
            layrecoverylinkliab.Checked = settings.layperreclinkliab
            layrecoverycomliab.Checked = settings.layperreccomliab
            layrecoverystakeliab.Checked = settings.layperrecinitialstakeliab

            layrecoverytreatlosscliab.Checked = settings.layperrectreatlossliab

            ' True selects the first type and False selects the second. Only the chosen option is
            ' set; the other is left as it was.
            If settings.layperrectype = True Then
                layperrectype1c.Checked = True
            Else
                layperrectype2c.Checked = True
            End If
        Catch ex As Exception
            ' The liability defaults are identical to the stake-based ones above, figure for
            ' figure.
            settings.layperrecstartliab = 100
            settings.layperrecpercentliab = 2
            settings.layperrecamountliab = 100
            settings.layperreccycleliab = 2
            settings.layperreclinkliab = False
            settings.layperrecbetsliab = 4
            settings.layperreccomliab = False
            settings.layperrecinitialstakeliab = False

            settings.layperrectreatlossliab = False
            ' Type 1 is the default, so after a reset the first option is the one checked.
            settings.layperrectype = True

            layrecoverystartliab.Value = settings.layperrecstartliab
            layrecoveryperliab.Value = settings.layperrecpercentliab
            layrecoveryrecperliab.Value = settings.layperrecamountliab
            layrecoverycyclesliab.Value = settings.layperreccycleliab
            layrecoverybetsliab.Value = settings.layperrecbetsliab
            layrecoverylinkliab.Checked = settings.layperreclinkliab
            layrecoverycomliab.Checked = settings.layperreccomliab
            layrecoverystakeliab.Checked = settings.layperrecinitialstakeliab

            layrecoverytreatlosscliab.Checked = settings.layperrectreatlossliab

            If settings.layperrectype = True Then
                layperrectype1c.Checked = True
            Else
                layperrectype2c.Checked = True
            End If

        End Try

        'XYZ

        Try

            'x settings
            layxyz1.Value = settings.layxyz1
            ' The twenty lay xyz values load like the back xyz values, but there are no odds
            ' thresholds, action lists or labels here.
            layxyz2.Value = settings.layxyz2
            layxyz3.Value = settings.layxyz3
            layxyz4.Value = settings.layxyz4
            layxyz5.Value = settings.layxyz5
            layxyz6.Value = settings.layxyz6
            layxyz7.Value = settings.layxyz7
            layxyz8.Value = settings.layxyz8
            layxyz9.Value = settings.layxyz9
            layxyz10.Value = settings.layxyz10
            layxyz11.Value = settings.layxyz11
            layxyz12.Value = settings.layxyz12
            layxyz13.Value = settings.layxyz13
            layxyz14.Value = settings.layxyz14
            layxyz15.Value = settings.layxyz15
            layxyz16.Value = settings.layxyz16
            layxyz17.Value = settings.layxyz17
            layxyz18.Value = settings.layxyz18
            layxyz19.Value = settings.layxyz19
            layxyz20.Value = settings.layxyz20

            layxyzstart.Value = settings.layxyzstart
            layxyzper.Value = settings.layxyzper
            ' The win and lose positions follow the same list index rules as the back xyz plan.
            layxyzifwin.SelectedIndex = settings.layxyzwin
            layxyziflose.SelectedIndex = settings.layxyzlose
            ' layxyzlength takes layxyzseq.
            layxyzlength.Value = settings.layxyzseq
            layxyzlink.Checked = settings.layxyzlink
            layxyztarget.Checked = settings.layxyzresettargetv
            layxyztargetvalue.Value = settings.layxyztargetv

            ' This runs after all lay xyz controls are filled. A failure here sends the whole lay
            ' xyz plan to defaults, and the Catch then calls it again, unguarded.
            setuplayxyz()
        Catch ex As Exception
            ' The defaults are again 1 to 20, each equal to its position.
            settings.layxyz1 = 1
            settings.layxyz2 = 2
            settings.layxyz3 = 3
            settings.layxyz4 = 4
            settings.layxyz5 = 5
            settings.layxyz6 = 6
            settings.layxyz7 = 7
            settings.layxyz8 = 8
            settings.layxyz9 = 9
            settings.layxyz10 = 10
            settings.layxyz11 = 11
            settings.layxyz12 = 12
            settings.layxyz13 = 13
            settings.layxyz14 = 14
            settings.layxyz15 = 15
            settings.layxyz16 = 16
            settings.layxyz17 = 17
            settings.layxyz18 = 18
            settings.layxyz19 = 19
            settings.layxyz20 = 20
            settings.layxyzstart = 100
            settings.layxyzper = 2
            ' These are the same list positions as the back xyz defaults, so the lay combo boxes
            ' need the same minimum number of entries.
            settings.layxyzwin = 3
            settings.layxyzlose = 0
            ' The sequence defaults to 1, with link and reset target off and a target of 1.
            settings.layxyzseq = 1
            settings.layxyzlink = False
            settings.layxyzresettargetv = False
            settings.layxyztargetv = 1

            'x settings
            layxyz1.Value = settings.layxyz1
            layxyz2.Value = settings.layxyz2
            layxyz3.Value = settings.layxyz3
            layxyz4.Value = settings.layxyz4
            layxyz5.Value = settings.layxyz5
            layxyz6.Value = settings.layxyz6
            layxyz7.Value = settings.layxyz7
            layxyz8.Value = settings.layxyz8
            layxyz9.Value = settings.layxyz9
            layxyz10.Value = settings.layxyz10
            layxyz11.Value = settings.layxyz11
            layxyz12.Value = settings.layxyz12
            layxyz13.Value = settings.layxyz13
            layxyz14.Value = settings.layxyz14
            layxyz15.Value = settings.layxyz15
            layxyz16.Value = settings.layxyz16
            layxyz17.Value = settings.layxyz17
            layxyz18.Value = settings.layxyz18
            layxyz19.Value = settings.layxyz19
            layxyz20.Value = settings.layxyz20

            layxyzstart.Value = settings.layxyzstart
            layxyzper.Value = settings.layxyzper
            layxyzifwin.SelectedIndex = settings.layxyzwin
            layxyziflose.SelectedIndex = settings.layxyzlose
            layxyzlength.Value = settings.layxyzseq
            layxyzlink.Checked = settings.layxyzlink
            layxyztarget.Checked = settings.layxyzresettargetv
            layxyztargetvalue.Value = settings.layxyztargetv
            ' If this call throws, it leaves displaysettings, so lay up-down, layoff and lay one
            ' point stay unloaded.
            setuplayxyz()

        End Try

        'lay updown
        Try
            ' This block loads the start, the percentage, and the win and lose steps.
            layupdownstart.Value = settings.layupdownstart
            layupdownper.Value = settings.layupdownper
            layupdownwin.Value = settings.layupdownwin
            layupdownlose.Value = settings.layupdownlose
        Catch ex As Exception
            ' The start bank defaults to 200 and the lose step to 100.
            settings.layupdownstart = 200
            settings.layupdownper = 2
            ' The default win step is negative, so the control's minimum has to allow -20.
            ' Otherwise this Catch itself throws.
            settings.layupdownwin = -20
            settings.layupdownlose = 100

            layupdownstart.Value = settings.layupdownstart
            layupdownper.Value = settings.layupdownper
            layupdownwin.Value = settings.layupdownwin
            layupdownlose.Value = settings.layupdownlose
        End Try

        'layoff
        Try
            ' The goff controls take the laygoff fields with the matching suffix.
            goffstart.Value = settings.laygoffstart
            goffpercent.Value = settings.laygoffpercent
            goffswitch.Checked = settings.laygoffswitch
            gofflarge.Value = settings.laygofflarge
            goffrecover.Value = settings.laygoffrecover
            goffcom.Checked = settings.laygoffcom
        Catch ex As Exception
            ' The defaults are start 200, 2 percent, large 200 and recover 2, with the switch and
            ' goffcom off.
            settings.laygoffstart = 200
            settings.laygoffpercent = 2
            settings.laygoffswitch = False
            settings.laygofflarge = 200
            settings.laygoffrecover = 2
            settings.laygoffcom = False

            goffstart.Value = settings.laygoffstart
            goffpercent.Value = settings.laygoffpercent
            goffswitch.Checked = settings.laygoffswitch
            gofflarge.Value = settings.laygofflarge
            goffrecover.Value = settings.laygoffrecover
            goffcom.Checked = settings.laygoffcom
        End Try

        'one point
        Try
            ' The last check reads lay1pointtreatloss, while the other fields use the layonepoint
            ' prefix.
            lay1pointbank.Value = settings.layonepointstartbank
            lay1pointper.Value = settings.layonepointpercent
            lay1pointlink.Checked = settings.layonepointlinked
            lay1pointfixed.Checked = settings.layonepointfixedlink
            lay1pointfixedvalue.Value = settings.layonepointfixed
            lay1pointold.Checked = settings.layonepointold
            layonepointnegchecked.Checked = settings.layonepointneg
            layonepointtreatloss.Checked = settings.lay1pointtreatloss
        Catch ex As Exception
            ' The defaults match the back one point plan (bank 100, 1 percent, fixed 1, checks
            ' off), plus treat-loss off.
            settings.layonepointstartbank = 100
            settings.layonepointpercent = 1
            settings.layonepointlinked = False
            settings.layonepointfixedlink = False
            settings.layonepointfixed = 1
            settings.layonepointold = False
            settings.layonepointneg = False
            settings.lay1pointtreatloss = False

            lay1pointbank.Value = settings.layonepointstartbank
            lay1pointper.Value = settings.layonepointpercent
            lay1pointlink.Checked = settings.layonepointlinked
            lay1pointfixed.Checked = settings.layonepointfixedlink
            lay1pointfixedvalue.Value = settings.layonepointfixed
            lay1pointold.Checked = settings.layonepointold

            layonepointnegchecked.Checked = settings.layonepointneg
            layonepointtreatloss.Checked = settings.lay1pointtreatloss
        End Try


    End Sub


End Class
