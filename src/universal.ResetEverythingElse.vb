' Resets a staking settings object to a fixed set of defaults, and handles the form buttons that
' push commission options into the currently viewed system. reseteverythingelse overwrites most
' fields of the stakingvar it receives and returns that same object. The ButtonX22 handler
' branches on selectedsystemview, which picks one of eight system settings objects, names and
' flags. It writes four control values, saves through saveback, rebuilds the bets table with
' updatenextstakes and rebinds the grid. A second button opens the templates dialog modally.
Imports System.Xml.Serialization
Imports BettingAssistantBetdaqCom
Imports DevComponents.DotNetBar

Partial Public Class universal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigns defaults group by group and returns the same object it was given, so the caller can
    ''' write `x = reseteverythingelse(x)`. Fields not assigned here keep whatever value they
    ''' arrived with. selectedplan is one of them, and the click handler below reads it.
    ''' </summary>
    Public Function reseteverythingelse(settings As stakingvar) As stakingvar
        ' The literal "None" is the reset value for every text setting in this method:
        ' systemalias, autosearch, jsonurl and jsontipster.
        settings.systemalias = "None"
        ' The test stake starts switched on at 0.1, so a reset system takes the test stake path
        ' until useteststake is cleared.
        settings.teststake = 0.1
        settings.useteststake = True
        settings.betplacement = 30
        settings.bsp = False
        settings.comswitchsystem = True
        settings.comsystem = 5
        settings.includecancel = False
        settings.quickresultsplit = False

        ' Both stake caps start off, but their limits are preloaded with 100. Turning a cap on
        ' without editing it therefore caps at 100 rather than at 0.
        settings.usemaxstakeback = False
        settings.usemaxstakelay = False
        settings.maxstakeback = 100
        settings.maxstakelay = 100

        'System Timer
        settings.bettimer = False
        ' The timer value is kept at 600 while bettimer is False, so enabling the timer later
        ' starts from this value.
        settings.bettimervalue = 600
        settings.bettimerassumewin = False
        settings.bettimerupdate = False

        settings.systemfastresults = False
        settings.updateodds = True

        'System Series
        settings.seriestarget = False
        settings.seriestargetdo = False
        settings.seriestargetfixed = True
        settings.seriesfixtarget = 2
        settings.seriespertarget = 2
        settings.seriesxvaluecheck = False
        settings.seriesxvalue = 1

        ' The consecutive target and stop counters both default to 5 with their checks off.
        settings.consectargetc = False
        settings.consectargetv = 5

        settings.consecstopc = False
        settings.consecstopv = 5

        settings.seriesstop = False
        settings.seriesstopdo = False
        settings.seriesstopfixed = True
        settings.seriesfixstop = 2
        settings.seriesperstop = 2
        settings.seriesxstopcheck = False
        settings.seriesxstop = 1

        'System Resume
        settings.resumerefresh = False
        settings.resumearchive = False
        settings.resumeupdate = False
        settings.resumeupdateprofit = False

        'plan days
        settings.day1 = True
        settings.day2 = True
        settings.day3 = True
        settings.day4 = True
        settings.day5 = True
        settings.day6 = True
        settings.day7 = True
        settings.day1t = True
        settings.day2t = True
        settings.day3t = True
        settings.day4t = True
        settings.day5t = True
        settings.day6t = True
        settings.day7t = True

        'sytem day go live
        settings.grusstimehours = 10
        settings.grusstimeminutes = 0

        'Auto Select
        settings.autosystem1 = True
        settings.autosystem2 = True
        settings.autosystem3 = False
        settings.autosystem4 = False
        settings.autosystem5 = False

        'user defined
        settings.userdetect = True
        settings.userconddetect = True
        settings.userclear = True
        settings.userclearu = True
        ' The two fav pairs use operator 1 with rank 50, and fav clearing is off with value 10.
        settings.ufavop = 1
        settings.ufavrank = 50
        settings.ufavop2 = 1
        settings.ufavrank2 = 50
        settings.ufavclear = False
        settings.ufavclearvalue = 10
        ' Each min/max pair is set to a wide range: 1 to 1000 for win, place and extra, and 1 to
        ' 100 for runners. A selection inside normal bounds is not excluded by these defaults.
        settings.uminwin = 1
        settings.umaxwin = 1000
        settings.uminplace = 1
        settings.umaxplace = 1000
        settings.uminextra = 1
        settings.umaxextra = 1000
        settings.uminrunners = 1
        settings.umaxrunners = 100
        settings.uamountmatchedcheck = False
        settings.uamountmatchedvalue = 100
        ' utick is 50 here, while the JSON block sets jsontick to 100; the two groups are
        ' otherwise patterned alike.
        settings.utick = 50
        ' The steam filter is off, with operator 0, value 5 and ticks 0 preloaded for when it is
        ' enabled.
        settings.usteamon = False
        settings.usteamop = 0
        settings.usteam = 5
        settings.usteamticks = 0

        'auto
        settings.autousesearch = False
        settings.autosearch = "None"
        settings.autocheckuser1 = False
        settings.autocheckuser2 = False
        settings.autochecktipster = False
        ' Both time windows run from 0 to 23, which spans every hour of a day. Even if a window
        ' flag is later turned on, no hour is excluded until the bounds change.
        settings.autousetime = False
        settings.autotime1 = 0
        settings.autotime2 = 23
        settings.autousetime2 = False
        settings.autotime3 = 0
        settings.autotime4 = 23
        ' The auto min/max ranges repeat the user-defined ones: 1 to 1000 for win, place and
        ' extra, and 1 to 100 for runners.
        settings.autominwin = 1
        settings.automaxwin = 1000
        settings.autominplace = 1
        settings.automaxplace = 1000
        settings.autominextra = 1
        settings.automaxextra = 1000
        settings.autodynamic = True
        settings.autominrunners = 1
        settings.automaxrunners = 100
        settings.autoamountmatchedcheck = False
        settings.autoamountmatchedvalue = 100
        settings.autofavop = 1
        settings.autofavrank = 50
        settings.autofavop2 = 1
        settings.autofavrankx2 = 50
        settings.autotick = 50
        ' The global steam filter mirrors usteam: off, operator 0, value 5, ticks 0.
        settings.autoglobalsteamon = False
        settings.autoglobalsteamop = 0
        settings.autoglobalsteam = 5
        settings.autoglobalsteamticks = 0

        ' The master type is reset to 4.
        settings.autotypemaster = 4

        ' Eight grey slots, numbered 1 to 8, get identical defaults. Each has its check off,
        ' operator 0, fav 1, min 1, max 1000 and add off. A slot only acts once its autogreycheckN
        ' is turned on.
        settings.autogreycheck1 = False
        settings.autogreycheck2 = False
        settings.autogreycheck3 = False
        settings.autogreycheck4 = False
        settings.autogreycheck5 = False
        settings.autogreycheck6 = False
        settings.autogreycheck7 = False
        settings.autogreycheck8 = False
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

        ' The eight fav slots follow the same pattern: check off, rank 1, min 1, max 1000, chance
        ' check off with chance 5, and add off.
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
        settings.autofavchancecheck1 = False
        settings.autofavchancecheck2 = False
        settings.autofavchancecheck3 = False
        settings.autofavchancecheck4 = False
        settings.autofavchancecheck5 = False
        settings.autofavchancecheck6 = False
        settings.autofavchancecheck7 = False
        settings.autofavchancecheck8 = False
        settings.autofavchance1 = 5
        settings.autofavchance2 = 5
        settings.autofavchance3 = 5
        settings.autofavchance4 = 5
        settings.autofavchance5 = 5
        settings.autofavchance6 = 5
        settings.autofavchance7 = 5
        settings.autofavchance8 = 5
        settings.autofavadd1 = False
        settings.autofavadd2 = False
        settings.autofavadd3 = False
        settings.autofavadd4 = False
        settings.autofavadd5 = False
        settings.autofavadd6 = False
        settings.autofavadd7 = False
        settings.autofavadd8 = False
        ' The reverse flag for the fav slots is cleared.
        settings.autofavreverse = False

        ' Drift and steam each have a tick switch and a percent switch, all off. Their values are
        ' preloaded with 5.
        settings.autodrifttickon = False
        settings.autodriftpercenton = False
        settings.autodrifttick = 5
        settings.autodriftpercent = 5
        settings.autosteamtickon = False
        settings.autosteampercenton = False
        settings.autosteamtick = 5
        settings.autosteampercent = 5

        ' The four string value switches are off, and each value is 1.
        settings.usestring1v = False
        settings.usestring2v = False
        settings.usestring3v = False
        settings.usestring4v = False
        settings.string1v = 1
        settings.string2v = 1
        settings.string3v = 1
        settings.string4v = 1

        'JSON defined strings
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
        settings.jsontick = 100
        settings.jsonsteamon = False
        settings.jsonsteamop = 0
        settings.jsonsteam = 5
        settings.jsonsteamticks = 0

        ' The JSON time windows match the auto ones: off, and spanning 0 to 23.
        settings.jsonusetime = False
        settings.jsontime1 = 0
        settings.jsontime2 = 23
        settings.jsonusetime2 = False
        settings.jsontime3 = 0
        settings.jsontime4 = 23

        'Excel settings
        settings.cellno = "A1"
        settings.exceldynamic = True
        'json settings
        settings.jsonurl = "None"
        settings.jsontipster = "None"
        settings.jsonrefresh = True
        settings.jsondynamic = True

        'system trigger
        settings.criteria1on = True
        settings.criteria1market = 0 'back
        settings.criteria1operator = 0 '>=
        settings.criteria1odds = 1.01
        settings.criteria2on = False
        settings.criteria2market = 0 'back
        settings.criteria2operator = 0 '>=
        settings.criteria2odds = 10
        settings.criteria3on = False
        settings.criteria3market = 0 'back
        settings.criteria3operator = 0 '>=
        settings.criteria3odds = 10
        settings.criteria4on = False
        settings.criteria4market = 0 'back
        settings.criteria4operator = 0 '>=
        settings.criteria4odds = 10
        ' Criteria 5 and 11 carry only a market and a split of 25, with no operator or odds.
        ' Criteria 6 and 12 carry only a no-bet flag.
        settings.criteria5market = 0 'back
        settings.criteria5split = 25
        settings.criteria6nobet = True

        settings.criteria7on = True
        settings.criteria7market = 0 'back
        settings.criteria7operator = 1 '<=
        settings.criteria7odds = 1000
        settings.criteria8on = False
        settings.criteria8market = 0 'back
        settings.criteria8operator = 0 '>=
        settings.criteria8odds = 10
        settings.criteria9on = False
        settings.criteria9market = 0 'back
        settings.criteria9operator = 0 '>=
        settings.criteria9odds = 10
        settings.criteria10on = False
        settings.criteria10market = 0 'back
        settings.criteria10operator = 0 '>=
        settings.criteria10odds = 10
        settings.criteria11market = 0 'back
        settings.criteria11split = 25

        settings.criteria12nobet = True
        ' crtieria13market is assigned under this exact spelling, which is how the field is named
        ' on stakingvar.
        settings.crtieria13market = 0
        settings.criteria11on = True
        settings.criteria12on = False

        ' Criteria 14 and 15 reuse the two patterns above. Criterion 14 is <= 1000, like criterion
        ' 7. Criterion 15 is >= 10, like the off criteria.
        settings.criteria14market = 0
        settings.criteria15market = 0
        settings.criteria14operator = 1 '<=
        settings.criteria15operator = 0 '>=
        settings.criteria14odds = 1000
        settings.criteria15odds = 10

        settings.singlebetcheck = True
        'multi bets in system rule
        settings.multibetscheck = True
        settings.multicheck1 = True
        settings.multicheck2 = True
        settings.multimin = 0
        settings.multiminodds = 2
        settings.multiminequal = 0
        settings.multiminequalodds = 1.01
        settings.multicheck3 = False
        settings.multicheck4 = False
        settings.multimin2 = 1
        settings.multiminodds2 = 1000
        settings.multiminequal2 = 1
        settings.multiminequalodds2 = 1000
        settings.multidutch = 0
        settings.multinobet = False

        ' The single-options mode is reset to 0.
        settings.multidosingleoptions = 0

        ' Each of the three multisingle groups has two condition slots. In each group only the
        ' first slot is on and nobet is True. Group 1 uses operator 0 at 1.01, and groups 2 and 3
        ' use operator 1 at 1000.
        settings.multisinglecheck1 = True
        settings.multisinglecheck2 = False
        settings.multisinglemarket1 = 0
        settings.multisinglemarket2 = 0
        settings.multisingleop1 = 0
        settings.multisingleop2 = 0
        settings.multisingleodds1 = 1.01
        settings.multisingleodds2 = 10
        settings.multisingledomarket1 = 0
        settings.multisinglenobet1 = True

        settings.multisinglecheck3 = True
        settings.multisinglecheck4 = False
        settings.multisinglemarket3 = 0
        settings.multisinglemarket4 = 0
        settings.multisingleop3 = 1
        settings.multisingleop4 = 0
        settings.multisingleodds3 = 1000
        settings.multisingleodds4 = 10
        settings.multisingledomarket2 = 0
        settings.multisinglenobet2 = True

        settings.multisinglecheck5 = True
        settings.multisinglecheck6 = False
        settings.multisinglemarket5 = 0
        settings.multisinglemarket6 = 0
        settings.multisingleop5 = 1
        settings.multisingleop6 = 0
        settings.multisingleodds5 = 1000
        settings.multisingleodds6 = 10
        settings.multisingledomarket3 = 0
        settings.multisinglenobet3 = True

        ' multicheck100 and multicheck101 both start off.
        settings.multicheck100 = False
        settings.multicheck101 = False

        ' The two selection modes reset to 0 and 1, each with count value 2.
        settings.multiselections1 = 0
        settings.multiselections2 = 1
        settings.multiselections1v = 2
        settings.multiselections2v = 2

        ' sel1 to sel4 share one layout. Each has two condition pairs gated by on2c and on4c,
        ' which start False, with market 0, operator 0 and odds 1.01. The first pair has place1v
        ' and place2v; the second pair has only place3v.
        settings.sel1on2c = False
        settings.sel1market1v = 0
        settings.sel1market2v = 0
        settings.sel1op1v = 0
        settings.sel1op2v = 0
        settings.sel1odds1v = 1.01
        settings.sel1odds2v = 1.01
        settings.sel1place1v = 0
        settings.sel1place2v = 0

        settings.sel1on4c = False
        settings.sel1market3v = 0
        settings.sel1market4v = 0
        settings.sel1op3v = 0
        settings.sel1op4v = 0
        settings.sel1odds3v = 1.01
        settings.sel1odds4v = 1.01
        settings.sel1place3v = 0

        settings.sel2on2c = False
        settings.sel2market1v = 0
        settings.sel2market2v = 0
        settings.sel2op1v = 0
        settings.sel2op2v = 0
        settings.sel2odds1v = 1.01
        settings.sel2odds2v = 1.01
        settings.sel2place1v = 0
        settings.sel2place2v = 0

        settings.sel2on4c = False
        settings.sel2market3v = 0
        settings.sel2market4v = 0
        settings.sel2op3v = 0
        settings.sel2op4v = 0
        settings.sel2odds3v = 1.01
        settings.sel2odds4v = 1.01
        settings.sel2place3v = 0

        settings.sel3on2c = False
        settings.sel3market1v = 0
        settings.sel3market2v = 0
        settings.sel3op1v = 0
        settings.sel3op2v = 0
        settings.sel3odds1v = 1.01
        settings.sel3odds2v = 1.01
        settings.sel3place1v = 0
        settings.sel3place2v = 0

        settings.sel3on4c = False
        settings.sel3market3v = 0
        settings.sel3market4v = 0
        settings.sel3op3v = 0
        settings.sel3op4v = 0
        settings.sel3odds3v = 1.01
        settings.sel3odds4v = 1.01
        settings.sel3place3v = 0

        settings.sel4on2c = False
        settings.sel4market1v = 0
        settings.sel4market2v = 0
        settings.sel4op1v = 0
        settings.sel4op2v = 0
        settings.sel4odds1v = 1.01
        settings.sel4odds2v = 1.01
        settings.sel4place1v = 0
        settings.sel4place2v = 0

        settings.sel4on4c = False
        settings.sel4market3v = 0
        settings.sel4market4v = 0
        settings.sel4op3v = 0
        settings.sel4op4v = 0
        settings.sel4odds3v = 1.01
        settings.sel4odds4v = 1.01
        settings.sel4place3v = 0
        ' sel5placev is the only sel5 field reset here.
        settings.sel5placev = 0

        ' All ten override flags are cleared.
        settings.override1 = False
        settings.override2 = False
        settings.override3 = False
        settings.override4 = False
        settings.override5 = False
        settings.override6 = False
        settings.override7 = False
        settings.override8 = False
        settings.override9 = False
        settings.override10 = False

        ' Returning the parameter lets callers chain the reset into an assignment.
        Return settings
    End Function

    ''' <summary>
    ''' Copies the commission switch, commission value, include-cancel flag and quick-result split
    ''' from the form controls onto s1 for the system shown in the view. It then saves, recomputes
    ''' next stakes and shows a confirmation toast.
    ''' </summary>
    Private Sub ButtonX22_Click(sender As Object, e As EventArgs) Handles ButtonX22.Click
        Dim s1 As New stakingvar
        ' selectedsystemview picks the branch; values 1 to 8 each map to the matching
        ' systemNvariables, "SystemN" name and systemNflag. If it holds any other value, no branch
        ' runs and systembets keeps its previous table.
        If selectedsystemview = 1 Then
            s1 = system1variables
            ' The four control reads are identical in every branch. A new control added here has
            ' to be added to all eight branches to behave the same for each system.
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            ' The save and stake update are called with system1variables rather than s1, and with
            ' the "System1" key and the global profile.
            saveback("System1", system1variables, profile)
            ' updatenextstakes receives the system name, its settings, the plan chosen in those
            ' settings, the system flag and 0. Its returned table replaces systembets, which the
            ' grid is bound to below.
            systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
        ElseIf selectedsystemview = 2 Then
            s1 = system2variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System2", system2variables, profile)
            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
        ElseIf selectedsystemview = 3 Then
            s1 = system3variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System3", system3variables, profile)
            systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
        ElseIf selectedsystemview = 4 Then
            s1 = system4variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System4", system4variables, profile)
            systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
        ElseIf selectedsystemview = 5 Then
            s1 = system5variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System5", system5variables, profile)
            systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
        ElseIf selectedsystemview = 6 Then
            s1 = system6variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System6", system6variables, profile)
            systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
        ElseIf selectedsystemview = 7 Then
            s1 = system7variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System7", system7variables, profile)
            systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
        ElseIf selectedsystemview = 8 Then
            s1 = system8variables
            s1.comswitchsystem = resultscomonoff.Checked
            s1.comsystem = resultscomvalue.Value
            s1.includecancel = includecancelc.Checked
            s1.quickresultsplit = usesplitquickresult.Checked
            saveback("System8", system8variables, profile)
            systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
        End If

        ' A fresh DataView is built over systembets on every click. When no branch matched, this
        ' rebinds the grid to the unchanged earlier table.
        Dim systembetsview As DataView = New DataView(systembets)

        systembetsgrid.DataSource = systembetsview

        ' Fill mode stretches the columns across the grid width after each rebind.
        systembetsgrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        ' The toast shows for 3000 milliseconds at top centre with a green glow, and it appears
        ' whether or not a branch ran.
        DevComponents.DotNetBar.ToastNotification.Show(Me, "Commission Settings/Include Cancelled Bets Updated.", _
  Nothing, 3000, _
  DevComponents.DotNetBar.eToastGlowColor.Green, _
  DevComponents.DotNetBar.eToastPosition.TopCenter)
    End Sub

    Private Sub ButtonX14_Click(sender As Object, e As EventArgs) Handles ButtonX14.Click
        ' ShowDialog blocks this handler until the templates form is closed.
        templates.ShowDialog()
    End Sub

    ''' <summary>
    ''' Empty body with no Handles clause; calling it has no effect.
    ''' </summary>
    Private Sub whichdays_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Empty body with no Handles clause; calling it has no effect.
    ''' </summary>
    Private Sub CheckBoxX9_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Empty body with no Handles clause; calling it has no effect.
    ''' </summary>
    Private Sub CheckBoxX3_CheckedChanged(sender As Object, e As EventArgs)
    End Sub
End Class
