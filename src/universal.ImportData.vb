' Copies one system's betting settings from the first row of a DataTable into one of eight stored
' settings objects, then saves and redisplays them. importdata takes the stored object for the
' given system number, passes it through two reset functions, and then overlays every column it
' recognises, matching columns by name. The result is written back to the same databasecreates
' slot and saved through a fixed series of databasesaves calls, keyed by the text SystemN and the
' current profile. After that the main screen, the next-stake table and the selections are
' refreshed, in that order. The caller's comefrom value decides whether mastersystem comes from
' the table or is set to the system's own name, and whether selections are fetched again
' afterwards.
Imports System.IO
Imports Newtonsoft
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar
Imports Microsoft.AspNet.SignalR.Client
Imports System.Data.SQLite
Imports OfficeOpenXml
Imports System.Deployment.Application
Imports ZedGraph
Imports DevComponents
Imports System.Data.OleDb
Partial Public Class universal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a table whose first row holds one import's settings, a system number meant to be 1 to
    ''' 8, and a source code in comefrom. Only row 0 is read, so any further rows are ignored. Every
    ''' read indexes Rows(0) directly, so a table that has recognised columns but no rows throws
    ''' before anything is stored or saved. Column names are found through DataColumnCollection,
    ''' which falls back to a case-insensitive match, so a header's letter case does not have to
    ''' match the name checked here.
    ''' </summary>
    Public Sub importdata(ByVal dt As DataTable, ByVal system As Integer, ByVal comefrom As Integer)
        'comefrom 0 = excel 
        'comefrom 1 = mysql database
        'comefrom 2 = import file or Import Sessions button on back page
        Dim importsystemvariables As New stakingvar
        ' The system number chooses which stored settings object is the starting point: 1 to 8
        ' select system1variables through system8variables in databasecreates. Any other number
        ' leaves the new stakingvar created on the line above as the starting point.
        If system = 1 Then
            importsystemvariables = databasecreates.system1variables
        ElseIf system = 2 Then
            importsystemvariables = databasecreates.system2variables
        ElseIf system = 3 Then
            importsystemvariables = databasecreates.system3variables
        ElseIf system = 4 Then
            importsystemvariables = databasecreates.system4variables
        ElseIf system = 5 Then
            importsystemvariables = databasecreates.system5variables
        ElseIf system = 6 Then
            importsystemvariables = databasecreates.system6variables
        ElseIf system = 7 Then
            importsystemvariables = databasecreates.system7variables
        ElseIf system = 8 Then
            ' The same system number selects the saving branch at the end of the method, so this
            ' chain and that one have to change together if the set of systems changes.
            importsystemvariables = databasecreates.system8variables
        End If
        ' The resets run before any column is read. A setting with no matching column therefore
        ' ends up with whatever these calls return, not with the system's earlier value. Moving
        ' the resets below the copying would overwrite every imported value with the reset result.
        importsystemvariables = resetstakingplansettings(importsystemvariables)
        ' reseteverythingelse works on what resetstakingplansettings returned, so where both touch
        ' the same field, the second call's value is the one kept.
        importsystemvariables = reseteverythingelse(importsystemvariables)
        ' Only a file or session import (comefrom 2) takes mastersystem from the table. For Excel
        ' (0) and database (1) sources, the closing branch replaces mastersystem with the system's
        ' own name, so reading it here would have no lasting effect.
        If comefrom = 2 Then
            'get the mastersystem setting
            If dt.Columns.Contains("mastersystem") Then
                ' The cell is assigned without an explicit conversion, so Visual Basic converts it
                ' to the field's type at run time. A DBNull cell cannot become a String or numeric
                ' value and throws, which ends the import before anything is stored back or saved.
                importsystemvariables.mastersystem = dt.Rows(0)(dt.Columns("mastersystem").Ordinal)
            End If
        End If
        ' Every block from here to the closing branches has the same shape: check for one column
        ' name, then copy row 0's cell into one field, through CDbl or CBool where a block wraps
        ' it. A table holding only some of these columns is expected; absent columns are skipped,
        ' and their fields keep the values from the two reset calls.
        If dt.Columns.Contains("selectedplan") Then
            ' selectedplan is read for all three sources. Each closing branch hands a selectedplan
            ' to updatenextstakes, and only after this object has been stored back in
            ' databasecreates.
            importsystemvariables.selectedplan = dt.Rows(0)(dt.Columns("selectedplan").Ordinal)
        End If
        If dt.Columns.Contains("systemalias") Then
            ' The alias text is copied as it stands, with no trimming or length check, so whatever
            ' the source holds is what gets stored and saved.
            importsystemvariables.systemalias = dt.Rows(0)(dt.Columns("systemalias").Ordinal)
        End If
        If dt.Columns.Contains("percentageper") Then
            ' The column is named percentageper but fills percentagestakepercent. Renaming either
            ' side breaks the pairing without any error, because a column that no check looks for
            ' is simply ignored.
            importsystemvariables.percentagestakepercent = dt.Rows(0)(dt.Columns("percentageper").Ordinal)
        End If
        If dt.Columns.Contains("percentagebank") Then
            ' percentagebank fills percentagestart; this is another place where the column name
            ' and the field name differ and must be kept in step.
            importsystemvariables.percentagestart = dt.Rows(0)(dt.Columns("percentagebank").Ordinal)
        End If
        If dt.Columns.Contains("percentratchet") Then
            ' From percentratchet to permincheck, the column names and field names are the same,
            ' so a header with the field's name is recognised directly.
            importsystemvariables.percentratchet = dt.Rows(0)(dt.Columns("percentratchet").Ordinal)
        End If
        'percentman      
        If dt.Columns.Contains("percentman") Then
            importsystemvariables.percentman = dt.Rows(0)(dt.Columns("percentman").Ordinal)
        End If
        'percentusenumberbets
        If dt.Columns.Contains("percentusenumberbets") Then
            ' percentusenumberbets and percentnumberbets are separate columns. A table can supply
            ' one without the other, and the missing one keeps its reset value instead of
            ' following its partner.
            importsystemvariables.percentusenumberbets = dt.Rows(0)(dt.Columns("percentusenumberbets").Ordinal)
        End If
        'percentnumberbets
        If dt.Columns.Contains("percentnumberbets") Then
            importsystemvariables.percentnumberbets = dt.Rows(0)(dt.Columns("percentnumberbets").Ordinal)
        End If
        'perprofitcheck
        If dt.Columns.Contains("perprofitcheck") Then
            ' perprofitcheck and perprofitvalue are read independently as well. An imported value
            ' without its companion check column is stored, but the check field stays at its reset
            ' value.
            importsystemvariables.perprofitcheck = dt.Rows(0)(dt.Columns("perprofitcheck").Ordinal)
        End If
        'perprofitvalue
        If dt.Columns.Contains("perprofitvalue") Then
            importsystemvariables.perprofitvalue = dt.Rows(0)(dt.Columns("perprofitvalue").Ordinal)
        End If
        'permincheck
        If dt.Columns.Contains("permincheck") Then
            ' permincheck is read alone; no companion value column is read anywhere in this
            ' method.
            importsystemvariables.permincheck = dt.Rows(0)(dt.Columns("permincheck").Ordinal)
        End If
        If dt.Columns.Contains("dalembert2") Then
            ' dalembert2 fills dalembertresetlevel. The numeric suffix in the column name has no
            ' counterpart in the field name, so any rename has to update both this check and the
            ' assignment.
            importsystemvariables.dalembertresetlevel = dt.Rows(0)(dt.Columns("dalembert2").Ordinal)
        End If
        If dt.Columns.Contains("dalembertstart") Then
            ' dalembertstart fills dalembertbank.
            importsystemvariables.dalembertbank = dt.Rows(0)(dt.Columns("dalembertstart").Ordinal)
        End If
        If dt.Columns.Contains("dalembertpercent") Then
            ' dalembertpercent fills dalembertper.
            importsystemvariables.dalembertper = dt.Rows(0)(dt.Columns("dalembertpercent").Ordinal)
        End If
        If dt.Columns.Contains("dalembertlink") Then
            ' dalembertlink fills dalembertswitch. If that field is Boolean, the run-time
            ' conversion accepts True or False text and numbers (zero gives False); other text
            ' throws.
            importsystemvariables.dalembertswitch = dt.Rows(0)(dt.Columns("dalembertlink").Ordinal)
        End If
        If dt.Columns.Contains("parlaystartbank") Then
            ' parlaystartbank fills parlaybank. The parlay settings start here and follow the same
            ' pattern: the column name differs from the field name for the first four, and matches
            ' it from parlayretain on.
            importsystemvariables.parlaybank = dt.Rows(0)(dt.Columns("parlaystartbank").Ordinal)
        End If
        If dt.Columns.Contains("parlaypercent") Then
            ' parlaypercent fills parlayper.
            importsystemvariables.parlayper = dt.Rows(0)(dt.Columns("parlaypercent").Ordinal)
        End If
        If dt.Columns.Contains("parlayswitch") Then
            ' parlayswitch fills parlaylinkswitch.
            importsystemvariables.parlaylinkswitch = dt.Rows(0)(dt.Columns("parlayswitch").Ordinal)
        End If
        If dt.Columns.Contains("parlay2") Then
            ' parlay2 fills parlayresetlevel, mirroring how dalembert2 fills dalembertresetlevel
            ' above.
            importsystemvariables.parlayresetlevel = dt.Rows(0)(dt.Columns("parlay2").Ordinal)
        End If
        'parlayretain
        If dt.Columns.Contains("parlayretain") Then
            ' From parlayretain to parlayretainstakec, every column has the same name as its
            ' field.
            importsystemvariables.parlayretain = dt.Rows(0)(dt.Columns("parlayretain").Ordinal)
        End If
        'parlayratchet
        If dt.Columns.Contains("parlayratchet") Then
            importsystemvariables.parlayratchet = dt.Rows(0)(dt.Columns("parlayratchet").Ordinal)
        End If
        'parlaydaily
        If dt.Columns.Contains("parlaydaily") Then
            importsystemvariables.parlaydaily = dt.Rows(0)(dt.Columns("parlaydaily").Ordinal)
        End If
        'parlaytargetc
        If dt.Columns.Contains("parlaytargetc") Then
            ' The target and stop settings come as separate c and v columns. Either half may be
            ' present alone, and the missing half keeps its reset value.
            importsystemvariables.parlaytargetc = dt.Rows(0)(dt.Columns("parlaytargetc").Ordinal)
        End If
        'parlaytargetv
        If dt.Columns.Contains("parlaytargetv") Then
            importsystemvariables.parlaytargetv = dt.Rows(0)(dt.Columns("parlaytargetv").Ordinal)
        End If
        'parlaystopc
        If dt.Columns.Contains("parlaystopc") Then
            importsystemvariables.parlaystopc = dt.Rows(0)(dt.Columns("parlaystopc").Ordinal)
        End If
        'parlaystopv
        If dt.Columns.Contains("parlaystopv") Then
            importsystemvariables.parlaystopv = dt.Rows(0)(dt.Columns("parlaystopv").Ordinal)
        End If
        'parlayignore
        If dt.Columns.Contains("parlayignore") Then
            ' parlayignore is read by itself, with no paired value column.
            importsystemvariables.parlayignore = dt.Rows(0)(dt.Columns("parlayignore").Ordinal)
        End If
        'parlaybespokec
        If dt.Columns.Contains("parlaybespokec") Then
            importsystemvariables.parlaybespokec = dt.Rows(0)(dt.Columns("parlaybespokec").Ordinal)
        End If
        'parlaylistv
        If dt.Columns.Contains("parlaylistv") Then
            ' parlaylistv has no matching parlaylistc column in this method, unlike the target and
            ' stop pairs above.
            importsystemvariables.parlaylistv = dt.Rows(0)(dt.Columns("parlaylistv").Ordinal)
        End If
        'parlayretainstakec
        If dt.Columns.Contains("parlayretainstakec") Then
            importsystemvariables.parlayretainstakec = dt.Rows(0)(dt.Columns("parlayretainstakec").Ordinal)
        End If
        If dt.Columns.Contains("pro2") Then
            ' pro2 fills prodivisor. The numbered pro columns do not share names with their
            ' fields.
            importsystemvariables.prodivisor = dt.Rows(0)(dt.Columns("pro2").Ordinal)
        End If
        If dt.Columns.Contains("pro3") Then
            ' pro3 fills prostoploss. No pro1 column is read in this method, so only the suffixes
            ' 2 and 3 reach the settings.
            importsystemvariables.prostoploss = dt.Rows(0)(dt.Columns("pro3").Ordinal)
        End If
        If dt.Columns.Contains("proratchetbox") Then
            ' proratchetbox fills proratchetmode.
            importsystemvariables.proratchetmode = dt.Rows(0)(dt.Columns("proratchetbox").Ordinal)
        End If
        If dt.Columns.Contains("proadvancedstart") Then
            ' proadvancedstart fills proadvancedbank.
            importsystemvariables.proadvancedbank = dt.Rows(0)(dt.Columns("proadvancedstart").Ordinal)
        End If
        If dt.Columns.Contains("proadvancedpercent") Then
            ' proadvancedpercent fills proadvancedper.
            importsystemvariables.proadvancedper = dt.Rows(0)(dt.Columns("proadvancedpercent").Ordinal)
        End If
        If dt.Columns.Contains("proint") Then
            ' proint and the pro settings after it, up to protargetper, use the same name for
            ' column and field.
            importsystemvariables.proint = dt.Rows(0)(dt.Columns("proint").Ordinal)
        End If
        'prostopfixed
        If dt.Columns.Contains("prostopfixed") Then
            importsystemvariables.prostopfixed = dt.Rows(0)(dt.Columns("prostopfixed").Ordinal)
        End If
        'prostopdynamic
        If dt.Columns.Contains("prostopdynamic") Then
            importsystemvariables.prostopdynamic = dt.Rows(0)(dt.Columns("prostopdynamic").Ordinal)
        End If
        'useprotarget
        If dt.Columns.Contains("useprotarget") Then
            ' useprotarget and protargetper are separate columns. Importing the percentage alone
            ' leaves the use flag at its reset value.
            importsystemvariables.useprotarget = dt.Rows(0)(dt.Columns("useprotarget").Ordinal)
        End If
        'protargetper
        If dt.Columns.Contains("protargetper") Then
            importsystemvariables.protargetper = dt.Rows(0)(dt.Columns("protargetper").Ordinal)
        End If
        If dt.Columns.Contains("advfixed2") Then
            ' Only advfixed2, advfixed3 and advfixed4 are imported, and each lands in the field of
            ' the same name; no advfixed1 column is checked.
            importsystemvariables.advfixed2 = dt.Rows(0)(dt.Columns("advfixed2").Ordinal)
        End If
        If dt.Columns.Contains("advfixed3") Then
            importsystemvariables.advfixed3 = dt.Rows(0)(dt.Columns("advfixed3").Ordinal)
        End If
        If dt.Columns.Contains("advfixed4") Then
            importsystemvariables.advfixed4 = dt.Rows(0)(dt.Columns("advfixed4").Ordinal)
        End If
        If dt.Columns.Contains("kelly1") Then
            ' kelly1 fills kellypercent. The three numbered kelly columns each map to a
            ' differently named field.
            importsystemvariables.kellypercent = dt.Rows(0)(dt.Columns("kelly1").Ordinal)
        End If
        If dt.Columns.Contains("kelly2") Then
            ' kelly2 fills kellydivisor.
            importsystemvariables.kellydivisor = dt.Rows(0)(dt.Columns("kelly2").Ordinal)
        End If
        If dt.Columns.Contains("kelly3") Then
            ' kelly3 fills kellystart.
            importsystemvariables.kellystart = dt.Rows(0)(dt.Columns("kelly3").Ordinal)
        End If
        If dt.Columns.Contains("kellylink") Then
            ' kellylink keeps its name on the field side, unlike the three numbered kelly columns
            ' above.
            importsystemvariables.kellylink = dt.Rows(0)(dt.Columns("kellylink").Ordinal)
        End If
        'rootstart
        If dt.Columns.Contains("rootstart") Then
            ' rootstart, rootper and squareglobal use identical column and field names.
            importsystemvariables.rootstart = dt.Rows(0)(dt.Columns("rootstart").Ordinal)
        End If
        'rootper
        If dt.Columns.Contains("rootper") Then
            importsystemvariables.rootper = dt.Rows(0)(dt.Columns("rootper").Ordinal)
        End If
        'squareglobal
        If dt.Columns.Contains("squareglobal") Then
            importsystemvariables.squareglobal = dt.Rows(0)(dt.Columns("squareglobal").Ordinal)
        End If
        'labstartbank
        If dt.Columns.Contains("labstartbank") Then
            ' labstartbank fills labstart.
            importsystemvariables.labstart = dt.Rows(0)(dt.Columns("labstartbank").Ordinal)
        End If
        'labo1
        If dt.Columns.Contains("labo1") Then
            ' labo1 fills labostakevalue. The numbered labo columns each map to a field with a
            ' descriptive name, so the suffix alone does not identify the target.
            importsystemvariables.labostakevalue = dt.Rows(0)(dt.Columns("labo1").Ordinal)
        End If
        'labo2
        If dt.Columns.Contains("labo2") Then
            ' labo2 fills labohighstakevalue.
            importsystemvariables.labohighstakevalue = dt.Rows(0)(dt.Columns("labo2").Ordinal)
        End If
        'labo3
        If dt.Columns.Contains("labo3") Then
            ' labo3 fills labostop.
            importsystemvariables.labostop = dt.Rows(0)(dt.Columns("labo3").Ordinal)
        End If
        'labreversemode
        If dt.Columns.Contains("labreversemode") Then
            ' labreversemode fills labreverse.
            importsystemvariables.labreverse = dt.Rows(0)(dt.Columns("labreversemode").Ordinal)
        End If
        'retire1
        If dt.Columns.Contains("retire1") Then
            ' retire1 fills retireodds.
            importsystemvariables.retireodds = dt.Rows(0)(dt.Columns("retire1").Ordinal)
        End If
        'retire2
        If dt.Columns.Contains("retire2") Then
            ' retire2 fills retirestartbank.
            importsystemvariables.retirestartbank = dt.Rows(0)(dt.Columns("retire2").Ordinal)
        End If
        'retire3
        If dt.Columns.Contains("retire3") Then
            ' retire3 fills retirebankpercent.
            importsystemvariables.retirebankpercent = dt.Rows(0)(dt.Columns("retire3").Ordinal)
        End If
        'retirenormalv
        If dt.Columns.Contains("retirenormalv") Then
            ' retirenormalv and retireminv keep their names on the field side.
            importsystemvariables.retirenormalv = dt.Rows(0)(dt.Columns("retirenormalv").Ordinal)
        End If
        'retireminv
        If dt.Columns.Contains("retireminv") Then
            importsystemvariables.retireminv = dt.Rows(0)(dt.Columns("retireminv").Ordinal)
        End If
        'bookie1
        If dt.Columns.Contains("bookie1") Then
            ' bookie1 fills bookiebank.
            importsystemvariables.bookiebank = dt.Rows(0)(dt.Columns("bookie1").Ordinal)
        End If
        'bookie2
        If dt.Columns.Contains("bookie2") Then
            ' bookie2 fills bookiebet.
            importsystemvariables.bookiebet = dt.Rows(0)(dt.Columns("bookie2").Ordinal)
        End If
        'bookielink
        If dt.Columns.Contains("bookielink") Then
            ' bookielink fills bookielinked.
            importsystemvariables.bookielinked = dt.Rows(0)(dt.Columns("bookielink").Ordinal)
        End If
        'xyZ1
        If dt.Columns.Contains("xyZ1") Then
            ' The check is spelled xyZ1 with a capital Z, while the field is xyz1. Because the
            ' column lookup falls back to ignoring case, a header written xyz1 is still found.
            importsystemvariables.xyz1 = dt.Rows(0)(dt.Columns("xyZ1").Ordinal)
        End If
        'xyZ2
        If dt.Columns.Contains("xyZ2") Then
            ' The xyZ1 to xyZ20 columns fill xyz1 to xyz20 one for one. For example, a table that
            ' carries only xyZ1 to xyZ5 updates five fields and leaves xyz6 to xyz20 at their
            ' reset values.
            importsystemvariables.xyz2 = dt.Rows(0)(dt.Columns("xyZ2").Ordinal)
        End If
        'xyz3
        If dt.Columns.Contains("xyZ3") Then
            importsystemvariables.xyz3 = dt.Rows(0)(dt.Columns("xyZ3").Ordinal)
        End If
        'xyz4
        If dt.Columns.Contains("xyZ4") Then
            importsystemvariables.xyz4 = dt.Rows(0)(dt.Columns("xyZ4").Ordinal)
        End If
        'xyz5
        If dt.Columns.Contains("xyZ5") Then
            importsystemvariables.xyz5 = dt.Rows(0)(dt.Columns("xyZ5").Ordinal)
        End If
        'xyz6
        If dt.Columns.Contains("xyZ6") Then
            importsystemvariables.xyz6 = dt.Rows(0)(dt.Columns("xyZ6").Ordinal)
        End If
        'xyz7
        If dt.Columns.Contains("xyZ7") Then
            importsystemvariables.xyz7 = dt.Rows(0)(dt.Columns("xyZ7").Ordinal)
        End If
        'xyz8
        If dt.Columns.Contains("xyZ8") Then
            importsystemvariables.xyz8 = dt.Rows(0)(dt.Columns("xyZ8").Ordinal)
        End If
        'xyz9
        If dt.Columns.Contains("xyZ9") Then
            importsystemvariables.xyz9 = dt.Rows(0)(dt.Columns("xyZ9").Ordinal)
        End If
        'xyz10
        If dt.Columns.Contains("xyZ10") Then
            importsystemvariables.xyz10 = dt.Rows(0)(dt.Columns("xyZ10").Ordinal)
        End If
        'xyz11
        If dt.Columns.Contains("xyZ11") Then
            importsystemvariables.xyz11 = dt.Rows(0)(dt.Columns("xyZ11").Ordinal)
        End If
        'xyz12
        If dt.Columns.Contains("xyZ12") Then
            importsystemvariables.xyz12 = dt.Rows(0)(dt.Columns("xyZ12").Ordinal)
        End If
        'xyz13
        If dt.Columns.Contains("xyZ13") Then
            importsystemvariables.xyz13 = dt.Rows(0)(dt.Columns("xyZ13").Ordinal)
        End If
        'xyz14
        If dt.Columns.Contains("xyZ14") Then
            importsystemvariables.xyz14 = dt.Rows(0)(dt.Columns("xyZ14").Ordinal)
        End If
        'xyz15
        If dt.Columns.Contains("xyZ15") Then
            importsystemvariables.xyz15 = dt.Rows(0)(dt.Columns("xyZ15").Ordinal)
        End If
        'xyz16
        If dt.Columns.Contains("xyZ16") Then
            importsystemvariables.xyz16 = dt.Rows(0)(dt.Columns("xyZ16").Ordinal)
        End If
        'xyz17
        If dt.Columns.Contains("xyZ17") Then
            importsystemvariables.xyz17 = dt.Rows(0)(dt.Columns("xyZ17").Ordinal)
        End If
        'xyz18
        If dt.Columns.Contains("xyZ18") Then
            importsystemvariables.xyz18 = dt.Rows(0)(dt.Columns("xyZ18").Ordinal)
        End If
        'xyz19
        If dt.Columns.Contains("xyZ19") Then
            importsystemvariables.xyz19 = dt.Rows(0)(dt.Columns("xyZ19").Ordinal)
        End If
        'xyz20
        If dt.Columns.Contains("xyZ20") Then
            importsystemvariables.xyz20 = dt.Rows(0)(dt.Columns("xyZ20").Ordinal)
        End If
        'xyzstart
        If dt.Columns.Contains("xyzstart") Then
            ' xyzstart and xyzper are checked in lower case, but the case-insensitive lookup means
            ' the mixed-case checks above and these behave the same way.
            importsystemvariables.xyzstart = dt.Rows(0)(dt.Columns("xyzstart").Ordinal)
        End If
        'xyzper
        If dt.Columns.Contains("xyzper") Then
            importsystemvariables.xyzper = dt.Rows(0)(dt.Columns("xyzper").Ordinal)
        End If
        'xyzwin
        If dt.Columns.Contains("xyZwin") Then
            ' xyZwin, xyZlose and xyZseq fill xyzwin, xyzlose and xyzseq. Only the letter case
            ' differs between column and field.
            importsystemvariables.xyzwin = dt.Rows(0)(dt.Columns("xyZwin").Ordinal)
        End If
        'xyzlose
        If dt.Columns.Contains("xyZlose") Then
            importsystemvariables.xyzlose = dt.Rows(0)(dt.Columns("xyZlose").Ordinal)
        End If
        'xyzseq
        If dt.Columns.Contains("xyZseq") Then
            importsystemvariables.xyzseq = dt.Rows(0)(dt.Columns("xyZseq").Ordinal)
        End If
        'xyzlink
        If dt.Columns.Contains("xyzlink") Then
            ' From xyzlink to xyztargetv, the check spelling and the field name are identical.
            importsystemvariables.xyzlink = dt.Rows(0)(dt.Columns("xyzlink").Ordinal)
        End If
        'xyznormalv
        If dt.Columns.Contains("xyznormalv") Then
            importsystemvariables.xyznormalv = dt.Rows(0)(dt.Columns("xyznormalv").Ordinal)
        End If
        'xyzodds1v
        If dt.Columns.Contains("xyzodds1v") Then
            importsystemvariables.xyzodds1v = dt.Rows(0)(dt.Columns("xyzodds1v").Ordinal)
        End If
        'xyzodds2v
        If dt.Columns.Contains("xyzodds2v") Then
            importsystemvariables.xyzodds2v = dt.Rows(0)(dt.Columns("xyzodds2v").Ordinal)
        End If
        'xyzoddsdo1v
        If dt.Columns.Contains("xyzoddsdo1v") Then
            importsystemvariables.xyzoddsdo1v = dt.Rows(0)(dt.Columns("xyzoddsdo1v").Ordinal)
        End If
        'xyzoddsdo2v
        If dt.Columns.Contains("xyzoddsdo2v") Then
            importsystemvariables.xyzoddsdo2v = dt.Rows(0)(dt.Columns("xyzoddsdo2v").Ordinal)
        End If
        'xyzoddsdo3v
        If dt.Columns.Contains("xyzoddsdo3v") Then
            importsystemvariables.xyzoddsdo3v = dt.Rows(0)(dt.Columns("xyzoddsdo3v").Ordinal)
        End If
        'xyzoddsdolosev
        If dt.Columns.Contains("xyzoddsdolosev") Then
            importsystemvariables.xyzoddsdolosev = dt.Rows(0)(dt.Columns("xyzoddsdolosev").Ordinal)
        End If
        'xyzresettargetv
        If dt.Columns.Contains("xyzresettargetv") Then
            importsystemvariables.xyzresettargetv = dt.Rows(0)(dt.Columns("xyzresettargetv").Ordinal)
        End If
        'xyztargetv
        If dt.Columns.Contains("xyztargetv") Then
            importsystemvariables.xyztargetv = dt.Rows(0)(dt.Columns("xyztargetv").Ordinal)
        End If
        'infstartbank
        If dt.Columns.Contains("infstartbank") Then
            ' infstartbank fills infinitestartbank. The inf columns are short forms of their field
            ' names.
            importsystemvariables.infinitestartbank = dt.Rows(0)(dt.Columns("infstartbank").Ordinal)
        End If
        'infpercent
        If dt.Columns.Contains("infpercent") Then
            ' infpercent fills infinitepercent.
            importsystemvariables.infinitepercent = dt.Rows(0)(dt.Columns("infpercent").Ordinal)
        End If
        'infwin
        If dt.Columns.Contains("infwin") Then
            ' infwin fills infwindo.
            importsystemvariables.infwindo = dt.Rows(0)(dt.Columns("infwin").Ordinal)
        End If
        'inflose
        If dt.Columns.Contains("inflose") Then
            ' inflose fills inflosedo.
            importsystemvariables.inflosedo = dt.Rows(0)(dt.Columns("inflose").Ordinal)
        End If
        'infwinpoints
        If dt.Columns.Contains("infwinpoints") Then
            ' infwinpoints fills infwindopoints.
            importsystemvariables.infwindopoints = dt.Rows(0)(dt.Columns("infwinpoints").Ordinal)
        End If
        'inflosepoints
        If dt.Columns.Contains("inflosepoints") Then
            ' inflosepoints fills inflosedopoints.
            importsystemvariables.inflosedopoints = dt.Rows(0)(dt.Columns("inflosepoints").Ordinal)
        End If
        'inflink
        If dt.Columns.Contains("inflink") Then
            ' inflink fills inflinkswitch.
            importsystemvariables.inflinkswitch = dt.Rows(0)(dt.Columns("inflink").Ordinal)
        End If
        'upxinteger
        If dt.Columns.Contains("upxinteger") Then
            ' upxinteger and infday use the same name for column and field.
            importsystemvariables.upxinteger = dt.Rows(0)(dt.Columns("upxinteger").Ordinal)
        End If
        'infday
        If dt.Columns.Contains("infday") Then
            importsystemvariables.infday = dt.Rows(0)(dt.Columns("infday").Ordinal)
        End If
        If dt.Columns.Contains("infmax") Then
            ' infmax goes through CDbl before assignment. A text cell is therefore parsed as a
            ' number using the current culture's format, where the other blocks rely on the
            ' run-time conversion to the field's type.
            importsystemvariables.infmax = CDbl(dt.Rows(0)(dt.Columns("infmax").Ordinal))
        End If
        'lpstart
        If dt.Columns.Contains("lpstart") Then
            ' lpstart fills lp28startbank. The lp columns all gain the lp28 prefix on the field
            ' side.
            importsystemvariables.lp28startbank = dt.Rows(0)(dt.Columns("lpstart").Ordinal)
        End If
        'lppercent
        If dt.Columns.Contains("lppercent") Then
            ' lppercent fills lp28percent.
            importsystemvariables.lp28percent = dt.Rows(0)(dt.Columns("lppercent").Ordinal)
        End If
        'lplinkswitch
        If dt.Columns.Contains("lplinkswitch") Then
            ' lplinkswitch fills lp28linkswitch.
            importsystemvariables.lp28linkswitch = dt.Rows(0)(dt.Columns("lplinkswitch").Ordinal)
        End If
        If dt.Columns.Contains("recstart") Then
            ' From recstart to recinitialstake, every rec column has the same name as its field.
            importsystemvariables.recstart = dt.Rows(0)(dt.Columns("recstart").Ordinal)
        End If
        If dt.Columns.Contains("recpercent") Then
            importsystemvariables.recpercent = dt.Rows(0)(dt.Columns("recpercent").Ordinal)
        End If
        If dt.Columns.Contains("recamount") Then
            importsystemvariables.recamount = dt.Rows(0)(dt.Columns("recamount").Ordinal)
        End If
        If dt.Columns.Contains("reccycle") Then
            importsystemvariables.reccycle = dt.Rows(0)(dt.Columns("reccycle").Ordinal)
        End If
        If dt.Columns.Contains("reclink") Then
            importsystemvariables.reclink = dt.Rows(0)(dt.Columns("reclink").Ordinal)
        End If
        'recbets
        If dt.Columns.Contains("recbets") Then
            ' recbets, reccom and recinitialstake are optional like the rest. An older table
            ' without them leaves those three fields at their reset values.
            importsystemvariables.recbets = dt.Rows(0)(dt.Columns("recbets").Ordinal)
        End If
        'reccom
        If dt.Columns.Contains("reccom") Then
            importsystemvariables.reccom = dt.Rows(0)(dt.Columns("reccom").Ordinal)
        End If
        'recinitialstake
        If dt.Columns.Contains("recinitialstake") Then
            importsystemvariables.recinitialstake = dt.Rows(0)(dt.Columns("recinitialstake").Ordinal)
        End If
        'sawstart
        If dt.Columns.Contains("sawstart") Then
            ' The saw settings, from sawstart to sawstoppervalue, use matching column and field
            ' names.
            importsystemvariables.sawstart = dt.Rows(0)(dt.Columns("sawstart").Ordinal)
        End If
        'sawtarget
        If dt.Columns.Contains("sawtarget") Then
            importsystemvariables.sawtarget = dt.Rows(0)(dt.Columns("sawtarget").Ordinal)
        End If
        'sawstoploss
        If dt.Columns.Contains("sawstoploss") Then
            importsystemvariables.sawstoploss = dt.Rows(0)(dt.Columns("sawstoploss").Ordinal)
        End If
        'sawlink
        If dt.Columns.Contains("sawlink") Then
            importsystemvariables.sawlink = dt.Rows(0)(dt.Columns("sawlink").Ordinal)
        End If
        'sawreccom
        If dt.Columns.Contains("sawreccom") Then
            importsystemvariables.sawreccom = dt.Rows(0)(dt.Columns("sawreccom").Ordinal)
        End If
        'sawrec
        If dt.Columns.Contains("sawrec") Then
            importsystemvariables.sawrec = dt.Rows(0)(dt.Columns("sawrec").Ordinal)
        End If
        'sawstoppercheck
        If dt.Columns.Contains("sawstoppercheck") Then
            ' sawstoppercheck and sawstoppervalue are separate columns, so either can be imported
            ' without the other.
            importsystemvariables.sawstoppercheck = dt.Rows(0)(dt.Columns("sawstoppercheck").Ordinal)
        End If
        'sawstoppervalue
        If dt.Columns.Contains("sawstoppervalue") Then
            importsystemvariables.sawstoppervalue = dt.Rows(0)(dt.Columns("sawstoppervalue").Ordinal)
        End If
        'rollbank
        If dt.Columns.Contains("rollbank") Then
            ' rollbank, rollper and rolllink use matching names.
            importsystemvariables.rollbank = dt.Rows(0)(dt.Columns("rollbank").Ordinal)
        End If
        'rollper
        If dt.Columns.Contains("rollper") Then
            importsystemvariables.rollper = dt.Rows(0)(dt.Columns("rollper").Ordinal)
        End If
        'rolllink
        If dt.Columns.Contains("rolllink") Then
            importsystemvariables.rolllink = dt.Rows(0)(dt.Columns("rolllink").Ordinal)
        End If
        'rt21   
        If dt.Columns.Contains("rt21") Then
            ' Only rt21 to rt24 are read, each into the field of the same name.
            importsystemvariables.rt21 = dt.Rows(0)(dt.Columns("rt21").Ordinal)
        End If
        'rt22   
        If dt.Columns.Contains("rt22") Then
            importsystemvariables.rt22 = dt.Rows(0)(dt.Columns("rt22").Ordinal)
        End If
        'rt23   
        If dt.Columns.Contains("rt23") Then
            importsystemvariables.rt23 = dt.Rows(0)(dt.Columns("rt23").Ordinal)
        End If
        'rt24   
        If dt.Columns.Contains("rt24") Then
            importsystemvariables.rt24 = dt.Rows(0)(dt.Columns("rt24").Ordinal)
        End If
        'hightorque1
        If dt.Columns.Contains("hightorque1") Then
            ' hightorque1 fills ht1. The five hightorque columns map by suffix to ht1 to ht5.
            importsystemvariables.ht1 = dt.Rows(0)(dt.Columns("hightorque1").Ordinal)
        End If
        'hightorque2
        If dt.Columns.Contains("hightorque2") Then
            ' hightorque2 fills ht2.
            importsystemvariables.ht2 = dt.Rows(0)(dt.Columns("hightorque2").Ordinal)
        End If
        'hightorque3
        If dt.Columns.Contains("hightorque3") Then
            ' hightorque3 fills ht3.
            importsystemvariables.ht3 = dt.Rows(0)(dt.Columns("hightorque3").Ordinal)
        End If
        'hightorque4
        If dt.Columns.Contains("hightorque4") Then
            ' hightorque4 fills ht4.
            importsystemvariables.ht4 = dt.Rows(0)(dt.Columns("hightorque4").Ordinal)
        End If
        'hightorque5
        If dt.Columns.Contains("hightorque5") Then
            ' hightorque5 fills ht5.
            importsystemvariables.ht5 = dt.Rows(0)(dt.Columns("hightorque5").Ordinal)
        End If
        'bookiev2no
        If dt.Columns.Contains("bookiev2no") Then
            ' bookiev2no and bookiev2odds use the same name for column and field.
            importsystemvariables.bookiev2no = dt.Rows(0)(dt.Columns("bookiev2no").Ordinal)
        End If
        'bookiev2odds
        If dt.Columns.Contains("bookiev2odds") Then
            importsystemvariables.bookiev2odds = dt.Rows(0)(dt.Columns("bookiev2odds").Ordinal)
        End If
        '  recthreestartbank()    As Single
        If dt.Columns.Contains("recthreestartbank") Then
            ' recthreestartbank fills recthreestart. The other recthree columns keep their names.
            importsystemvariables.recthreestart = dt.Rows(0)(dt.Columns("recthreestartbank").Ordinal)
        End If
        '  recthreepercent()        As Single
        If dt.Columns.Contains("recthreepercent") Then
            importsystemvariables.recthreepercent = dt.Rows(0)(dt.Columns("recthreepercent").Ordinal)
        End If
        'recthreecycles        As Integer
        If dt.Columns.Contains("recthreecycles") Then
            ' recthreecycles and recthreebets are copied with the run-time conversion. A
            ' fractional value going into an Integer field is rounded by Visual Basic's conversion
            ' rather than rejected.
            importsystemvariables.recthreecycles = dt.Rows(0)(dt.Columns("recthreecycles").Ordinal)
        End If
        'recthreebets        As Integer
        If dt.Columns.Contains("recthreebets") Then
            importsystemvariables.recthreebets = dt.Rows(0)(dt.Columns("recthreebets").Ordinal)
        End If
        'recthreerecover        As Single
        If dt.Columns.Contains("recthreerecover") Then
            importsystemvariables.recthreerecover = dt.Rows(0)(dt.Columns("recthreerecover").Ordinal)
        End If
        'recthreestake        As Boolean
        If dt.Columns.Contains("recthreestake") Then
            ' The recthree flags, from recthreestake to recthreedynamic, are read independently,
            ' so any subset may be present.
            importsystemvariables.recthreestake = dt.Rows(0)(dt.Columns("recthreestake").Ordinal)
        End If
        '    .recthreecom()        As Boolean
        If dt.Columns.Contains("recthreecom") Then
            importsystemvariables.recthreecom = dt.Rows(0)(dt.Columns("recthreecom").Ordinal)
        End If
        'recthreedynamic        As Boolean
        If dt.Columns.Contains("recthreedynamic") Then
            importsystemvariables.recthreedynamic = dt.Rows(0)(dt.Columns("recthreedynamic").Ordinal)
        End If
        'coupstartbank()        As Single
        If dt.Columns.Contains("coupstartbank") Then
            ' The coup settings, from coupstartbank to coupstoplossvalue, use matching column and
            ' field names.
            importsystemvariables.coupstartbank = dt.Rows(0)(dt.Columns("coupstartbank").Ordinal)
        End If
        '    .couppervalue()        As Decimal
        If dt.Columns.Contains("couppervalue") Then
            importsystemvariables.couppervalue = dt.Rows(0)(dt.Columns("couppervalue").Ordinal)
        End If
        'coupnovalue()        As Integer
        If dt.Columns.Contains("coupnovalue") Then
            importsystemvariables.coupnovalue = dt.Rows(0)(dt.Columns("coupnovalue").Ordinal)
        End If
        'coupdivvalue()        As Decimal
        If dt.Columns.Contains("coupdivvalue") Then
            importsystemvariables.coupdivvalue = dt.Rows(0)(dt.Columns("coupdivvalue").Ordinal)
        End If
        'coupmin2        As Boolean
        If dt.Columns.Contains("coupmin2") Then
            importsystemvariables.coupmin2 = dt.Rows(0)(dt.Columns("coupmin2").Ordinal)
        End If
        'coupmin3        As Boolean
        If dt.Columns.Contains("coupmin3") Then
            importsystemvariables.coupmin3 = dt.Rows(0)(dt.Columns("coupmin3").Ordinal)
        End If
        'coupstoploss        As Boolean
        If dt.Columns.Contains("coupstoploss") Then
            ' coupstoploss and coupstoplossvalue are separate columns. Importing the value alone
            ' leaves the flag at its reset value.
            importsystemvariables.coupstoploss = dt.Rows(0)(dt.Columns("coupstoploss").Ordinal)
        End If
        'coupstoplossvalue()        As Single
        If dt.Columns.Contains("coupstoplossvalue") Then
            importsystemvariables.coupstoplossvalue = dt.Rows(0)(dt.Columns("coupstoplossvalue").Ordinal)
        End If
        'onepointstartbank()        As Single
        If dt.Columns.Contains("onepointbank") Then
            ' onepointbank fills onepointstartbank.
            importsystemvariables.onepointstartbank = dt.Rows(0)(dt.Columns("onepointbank").Ordinal)
        End If
        'onepointpercent()        As Single
        If dt.Columns.Contains("onepointper") Then
            ' onepointper fills onepointpercent.
            importsystemvariables.onepointpercent = dt.Rows(0)(dt.Columns("onepointper").Ordinal)
        End If
        'onepointlinked        As Boolean
        If dt.Columns.Contains("onepointlink") Then
            ' onepointlink fills onepointlinked.
            importsystemvariables.onepointlinked = dt.Rows(0)(dt.Columns("onepointlink").Ordinal)
        End If
        'onepointfixedlink        As Boolean
        If dt.Columns.Contains("onepointfixedlink") Then
            ' onepointfixedlink, onepointfixed, onepointold and onepointneg keep their names on
            ' the field side.
            importsystemvariables.onepointfixedlink = dt.Rows(0)(dt.Columns("onepointfixedlink").Ordinal)
        End If
        'onepointfixed        As Single
        If dt.Columns.Contains("onepointfixed") Then
            importsystemvariables.onepointfixed = dt.Rows(0)(dt.Columns("onepointfixed").Ordinal)
        End If
        'onepointold        As Boolean
        If dt.Columns.Contains("onepointold") Then
            importsystemvariables.onepointold = dt.Rows(0)(dt.Columns("onepointold").Ordinal)
        End If
        'onepointneg        As Boolean
        If dt.Columns.Contains("onepointneg") Then
            importsystemvariables.onepointneg = dt.Rows(0)(dt.Columns("onepointneg").Ordinal)
        End If
        'iplanstartbank()        As Single
        If dt.Columns.Contains("iplanstartbank") Then
            ' iplanstartbank fills iplanstart. The remaining iplan columns, including iplan1 to
            ' iplan10 and iplanlink, match their field names.
            importsystemvariables.iplanstart = dt.Rows(0)(dt.Columns("iplanstartbank").Ordinal)
        End If
        'iplanpercent()        As Single
        If dt.Columns.Contains("iplanpercent") Then
            importsystemvariables.iplanpercent = dt.Rows(0)(dt.Columns("iplanpercent").Ordinal)
        End If
        'iplanrate()        As Single
        If dt.Columns.Contains("iplanrate") Then
            importsystemvariables.iplanrate = dt.Rows(0)(dt.Columns("iplanrate").Ordinal)
        End If
        'iplan1        As Integer
        If dt.Columns.Contains("iplan1") Then
            ' iplan1 to iplan10 are ten separate optional columns. A table with, for example, only
            ' iplan1 to iplan4 updates four fields and leaves iplan5 to iplan10 at their reset
            ' values.
            importsystemvariables.iplan1 = dt.Rows(0)(dt.Columns("iplan1").Ordinal)
        End If
        'iplan2        As Integer
        If dt.Columns.Contains("iplan2") Then
            importsystemvariables.iplan2 = dt.Rows(0)(dt.Columns("iplan2").Ordinal)
        End If
        'iplan3        As Integer
        If dt.Columns.Contains("iplan3") Then
            importsystemvariables.iplan3 = dt.Rows(0)(dt.Columns("iplan3").Ordinal)
        End If
        'iplan4        As Integer
        If dt.Columns.Contains("iplan4") Then
            importsystemvariables.iplan4 = dt.Rows(0)(dt.Columns("iplan4").Ordinal)
        End If
        'iplan5        As Integer
        If dt.Columns.Contains("iplan5") Then
            importsystemvariables.iplan5 = dt.Rows(0)(dt.Columns("iplan5").Ordinal)
        End If
        'iplan6        As Integer
        If dt.Columns.Contains("iplan6") Then
            importsystemvariables.iplan6 = dt.Rows(0)(dt.Columns("iplan6").Ordinal)
        End If
        'iplan7        As Integer
        If dt.Columns.Contains("iplan7") Then
            importsystemvariables.iplan7 = dt.Rows(0)(dt.Columns("iplan7").Ordinal)
        End If
        'iplan8        As Integer
        If dt.Columns.Contains("iplan8") Then
            importsystemvariables.iplan8 = dt.Rows(0)(dt.Columns("iplan8").Ordinal)
        End If
        'iplan9        As Integer
        If dt.Columns.Contains("iplan9") Then
            importsystemvariables.iplan9 = dt.Rows(0)(dt.Columns("iplan9").Ordinal)
        End If
        'iplan10        As Integer
        If dt.Columns.Contains("iplan10") Then
            importsystemvariables.iplan10 = dt.Rows(0)(dt.Columns("iplan10").Ordinal)
        End If
        'iplanlink        As Boolean
        If dt.Columns.Contains("iplanlink") Then
            importsystemvariables.iplanlink = dt.Rows(0)(dt.Columns("iplanlink").Ordinal)
        End If
        'one()        As Single
        If dt.Columns.Contains("secone") Then
            ' The sec columns drop their prefix on the field side, so secone to secthirteen fill
            ' one to thirteen. A rename of a field such as one would not show up as a search hit
            ' for secone.
            importsystemvariables.one = dt.Rows(0)(dt.Columns("secone").Ordinal)
        End If
        'two()        As Single
        If dt.Columns.Contains("sectwo") Then
            ' sectwo fills two, following the same prefix-dropping pattern.
            importsystemvariables.two = dt.Rows(0)(dt.Columns("sectwo").Ordinal)
        End If
        'three()        As Single
        If dt.Columns.Contains("secthree") Then
            importsystemvariables.three = dt.Rows(0)(dt.Columns("secthree").Ordinal)
        End If
        'four()        As Single
        If dt.Columns.Contains("secfour") Then
            importsystemvariables.four = dt.Rows(0)(dt.Columns("secfour").Ordinal)
        End If
        'five()        As Single
        If dt.Columns.Contains("secfive") Then
            importsystemvariables.five = dt.Rows(0)(dt.Columns("secfive").Ordinal)
        End If
        'six()        As Single
        If dt.Columns.Contains("secsix") Then
            importsystemvariables.six = dt.Rows(0)(dt.Columns("secsix").Ordinal)
        End If
        'seven()        As Single
        If dt.Columns.Contains("secseven") Then
            importsystemvariables.seven = dt.Rows(0)(dt.Columns("secseven").Ordinal)
        End If
        'eight()        As Single
        If dt.Columns.Contains("seceight") Then
            importsystemvariables.eight = dt.Rows(0)(dt.Columns("seceight").Ordinal)
        End If
        'nine()        As Single
        If dt.Columns.Contains("secnine") Then
            importsystemvariables.nine = dt.Rows(0)(dt.Columns("secnine").Ordinal)
        End If
        'ten()        As Single
        If dt.Columns.Contains("secten") Then
            importsystemvariables.ten = dt.Rows(0)(dt.Columns("secten").Ordinal)
        End If
        'eleven()        As Single
        If dt.Columns.Contains("seceleven") Then
            importsystemvariables.eleven = dt.Rows(0)(dt.Columns("seceleven").Ordinal)
        End If
        'twelve()        As Single
        If dt.Columns.Contains("sectwelve") Then
            importsystemvariables.twelve = dt.Rows(0)(dt.Columns("sectwelve").Ordinal)
        End If
        'thirteen()        As Single
        If dt.Columns.Contains("secthirteen") Then
            importsystemvariables.thirteen = dt.Rows(0)(dt.Columns("secthirteen").Ordinal)
        End If
        'secmaxstake()        As Single
        If dt.Columns.Contains("secper") Then
            ' secper fills secmaxstake. This is the one sec column whose field name does not come
            ' from dropping the prefix.
            importsystemvariables.secmaxstake = dt.Rows(0)(dt.Columns("secper").Ordinal)
        End If
        'secstart()        As Single
        If dt.Columns.Contains("secstart") Then
            ' secstart, seclink and secrecalc keep the sec prefix on both sides.
            importsystemvariables.secstart = dt.Rows(0)(dt.Columns("secstart").Ordinal)
        End If
        'seclink        As Boolean
        If dt.Columns.Contains("seclink") Then
            importsystemvariables.seclink = dt.Rows(0)(dt.Columns("seclink").Ordinal)
        End If
        'secrecalc        As Integer
        If dt.Columns.Contains("secrecalc") Then
            importsystemvariables.secrecalc = dt.Rows(0)(dt.Columns("secrecalc").Ordinal)
        End If
        's1check        As Boolean
        If dt.Columns.Contains("s1") Then
            ' The short columns s1 to s13 fill s1check to s13check. The suffix gives the position,
            ' and the field adds check.
            importsystemvariables.s1check = dt.Rows(0)(dt.Columns("s1").Ordinal)
        End If
        's2check        As Boolean
        If dt.Columns.Contains("s2") Then
            ' s2 fills s2check.
            importsystemvariables.s2check = dt.Rows(0)(dt.Columns("s2").Ordinal)
        End If
        's3check        As Boolean
        If dt.Columns.Contains("s3") Then
            importsystemvariables.s3check = dt.Rows(0)(dt.Columns("s3").Ordinal)
        End If
        's4check        As Boolean
        If dt.Columns.Contains("s4") Then
            importsystemvariables.s4check = dt.Rows(0)(dt.Columns("s4").Ordinal)
        End If
        's5check        As Boolean
        If dt.Columns.Contains("s5") Then
            importsystemvariables.s5check = dt.Rows(0)(dt.Columns("s5").Ordinal)
        End If
        's6check        As Boolean
        If dt.Columns.Contains("s6") Then
            importsystemvariables.s6check = dt.Rows(0)(dt.Columns("s6").Ordinal)
        End If
        's7check        As Boolean
        If dt.Columns.Contains("s7") Then
            importsystemvariables.s7check = dt.Rows(0)(dt.Columns("s7").Ordinal)
        End If
        's8check        As Boolean
        If dt.Columns.Contains("s8") Then
            importsystemvariables.s8check = dt.Rows(0)(dt.Columns("s8").Ordinal)
        End If
        's9check        As Boolean
        If dt.Columns.Contains("s9") Then
            importsystemvariables.s9check = dt.Rows(0)(dt.Columns("s9").Ordinal)
        End If
        's10check        As Boolean
        If dt.Columns.Contains("s10") Then
            importsystemvariables.s10check = dt.Rows(0)(dt.Columns("s10").Ordinal)
        End If
        's11check        As Boolean
        If dt.Columns.Contains("s11") Then
            importsystemvariables.s11check = dt.Rows(0)(dt.Columns("s11").Ordinal)
        End If
        's12check        As Boolean
        If dt.Columns.Contains("s12") Then
            importsystemvariables.s12check = dt.Rows(0)(dt.Columns("s12").Ordinal)
        End If
        's13check        As Boolean
        If dt.Columns.Contains("s13") Then
            importsystemvariables.s13check = dt.Rows(0)(dt.Columns("s13").Ordinal)
        End If
        'so1        As Single
        If dt.Columns.Contains("so1") Then
            ' so1 to so13 keep the same name on both sides. Together with s1 to s13 above, they
            ' make thirteen numbered pairs that are read independently.
            importsystemvariables.so1 = dt.Rows(0)(dt.Columns("so1").Ordinal)
        End If
        'so2        As Single
        If dt.Columns.Contains("so2") Then
            importsystemvariables.so2 = dt.Rows(0)(dt.Columns("so2").Ordinal)
        End If
        'so3        As Single
        If dt.Columns.Contains("so3") Then
            importsystemvariables.so3 = dt.Rows(0)(dt.Columns("so3").Ordinal)
        End If
        'so4        As Single
        If dt.Columns.Contains("so4") Then
            importsystemvariables.so4 = dt.Rows(0)(dt.Columns("so4").Ordinal)
        End If
        'so5        As Single
        If dt.Columns.Contains("so5") Then
            importsystemvariables.so5 = dt.Rows(0)(dt.Columns("so5").Ordinal)
        End If
        'so6        As Single
        If dt.Columns.Contains("so6") Then
            importsystemvariables.so6 = dt.Rows(0)(dt.Columns("so6").Ordinal)
        End If
        'so7        As Single
        If dt.Columns.Contains("so7") Then
            importsystemvariables.so7 = dt.Rows(0)(dt.Columns("so7").Ordinal)
        End If
        'so8        As Single
        If dt.Columns.Contains("so8") Then
            importsystemvariables.so8 = dt.Rows(0)(dt.Columns("so8").Ordinal)
        End If
        'so9        As Single
        If dt.Columns.Contains("so9") Then
            importsystemvariables.so9 = dt.Rows(0)(dt.Columns("so9").Ordinal)
        End If
        'so10        As Single
        If dt.Columns.Contains("so10") Then
            importsystemvariables.so10 = dt.Rows(0)(dt.Columns("so10").Ordinal)
        End If
        'so11        As Single
        If dt.Columns.Contains("so11") Then
            importsystemvariables.so11 = dt.Rows(0)(dt.Columns("so11").Ordinal)
        End If
        'so12        As Single
        If dt.Columns.Contains("so12") Then
            importsystemvariables.so12 = dt.Rows(0)(dt.Columns("so12").Ordinal)
        End If
        'so13        As Single
        If dt.Columns.Contains("so13") Then
            importsystemvariables.so13 = dt.Rows(0)(dt.Columns("so13").Ordinal)
        End If
        'useteststake        As Boolean
        If dt.Columns.Contains("useteststake") Then
            ' useteststake and teststake are separate columns. An imported stake without the use
            ' flag leaves the flag at its reset value.
            importsystemvariables.useteststake = dt.Rows(0)(dt.Columns("useteststake").Ordinal)
        End If
        'teststake        As Double
        If dt.Columns.Contains("teststake") Then
            importsystemvariables.teststake = dt.Rows(0)(dt.Columns("teststake").Ordinal)
        End If
        'usemaxstakeback        As Boolean
        If dt.Columns.Contains("usemaxstakeback") Then
            ' The maximum stake flags and amounts for back and lay come from four independent
            ' columns, and any subset may be present.
            importsystemvariables.usemaxstakeback = dt.Rows(0)(dt.Columns("usemaxstakeback").Ordinal)
        End If
        'usemaxstakelay        As Boolean
        If dt.Columns.Contains("usemaxstakelay") Then
            importsystemvariables.usemaxstakelay = dt.Rows(0)(dt.Columns("usemaxstakelay").Ordinal)
        End If
        'maxstakeback        As Double
        If dt.Columns.Contains("maxstakeback") Then
            importsystemvariables.maxstakeback = dt.Rows(0)(dt.Columns("maxstakeback").Ordinal)
        End If
        'maxstakelay        As Double
        If dt.Columns.Contains("maxstakelay") Then
            importsystemvariables.maxstakelay = dt.Rows(0)(dt.Columns("maxstakelay").Ordinal)
        End If
        'betplacement        As Integer
        If dt.Columns.Contains("betplacement") Then
            ' betplacement, bsp, comswitchsystem and comsystem use matching column and field
            ' names.
            importsystemvariables.betplacement = dt.Rows(0)(dt.Columns("betplacement").Ordinal)
        End If
        'bsp        As Boolean
        If dt.Columns.Contains("bsp") Then
            importsystemvariables.bsp = dt.Rows(0)(dt.Columns("bsp").Ordinal)
        End If
        'comswitchsystem        As Boolean
        If dt.Columns.Contains("comswitchsystem") Then
            importsystemvariables.comswitchsystem = dt.Rows(0)(dt.Columns("comswitchsystem").Ordinal)
        End If
        'comsystem        As Double
        If dt.Columns.Contains("comsystem") Then
            importsystemvariables.comsystem = dt.Rows(0)(dt.Columns("comsystem").Ordinal)
        End If
        'includecancel        As Boolean
        If dt.Columns.Contains("includecancel") Then
            ' includecancel is read alone, with no paired value.
            importsystemvariables.includecancel = dt.Rows(0)(dt.Columns("includecancel").Ordinal)
        End If
        'bettimer        As Boolean
        If dt.Columns.Contains("bettimer") Then
            ' The four bettimer columns fill the fields of the same name. bettimervalue goes
            ' through the run-time conversion like the rest.
            importsystemvariables.bettimer = dt.Rows(0)(dt.Columns("bettimer").Ordinal)
        End If
        'bettimervalue        As Integer
        If dt.Columns.Contains("bettimervalue") Then
            importsystemvariables.bettimervalue = dt.Rows(0)(dt.Columns("bettimervalue").Ordinal)
        End If
        'bettimerassumewin        As Boolean
        If dt.Columns.Contains("bettimerassumewin") Then
            importsystemvariables.bettimerassumewin = dt.Rows(0)(dt.Columns("bettimerassumewin").Ordinal)
        End If
        'bettimerupdate        As Boolean
        If dt.Columns.Contains("bettimerupdate") Then
            importsystemvariables.bettimerupdate = dt.Rows(0)(dt.Columns("bettimerupdate").Ordinal)
        End If
        'updateodds As boolean
        If dt.Columns.Contains("updateodds") Then
            ' updateodds has a matching name and is copied like the neighbouring flags.
            importsystemvariables.updateodds = dt.Rows(0)(dt.Columns("updateodds").Ordinal)
        End If
        'quickresultsplit        As Boolean
        If dt.Columns.Contains("quickresultsplit") Then
            ' quickresultsplit and systemfastresults keep their names on the field side.
            importsystemvariables.quickresultsplit = dt.Rows(0)(dt.Columns("quickresultsplit").Ordinal)
        End If
        'systemfastresults        As Boolean
        If dt.Columns.Contains("systemfastresults") Then
            importsystemvariables.systemfastresults = dt.Rows(0)(dt.Columns("systemfastresults").Ordinal)
        End If
        'seriestarget        As Boolean
        If dt.Columns.Contains("seriestarget") Then
            ' The series target settings, from seriestarget to winningbetstargetv, each come from
            ' the column of the same name.
            importsystemvariables.seriestarget = dt.Rows(0)(dt.Columns("seriestarget").Ordinal)
        End If
        'seriestargetdo        As Boolean
        If dt.Columns.Contains("seriestargetdo") Then
            importsystemvariables.seriestargetdo = dt.Rows(0)(dt.Columns("seriestargetdo").Ordinal)
        End If
        'seriestargetfixed        As Boolean
        If dt.Columns.Contains("seriestargetfixed") Then
            importsystemvariables.seriestargetfixed = dt.Rows(0)(dt.Columns("seriestargetfixed").Ordinal)
        End If
        'seriesfixtarget        As Double
        If dt.Columns.Contains("seriesfixtarget") Then
            importsystemvariables.seriesfixtarget = dt.Rows(0)(dt.Columns("seriesfixtarget").Ordinal)
        End If
        'seriespertarget        As Double
        If dt.Columns.Contains("seriespertarget") Then
            importsystemvariables.seriespertarget = dt.Rows(0)(dt.Columns("seriespertarget").Ordinal)
        End If
        'seriesxvaluecheck        As Boolean
        If dt.Columns.Contains("seriesxvaluecheck") Then
            importsystemvariables.seriesxvaluecheck = dt.Rows(0)(dt.Columns("seriesxvaluecheck").Ordinal)
        End If
        'seriesxvalue        As Integer
        If dt.Columns.Contains("seriesxvalue") Then
            importsystemvariables.seriesxvalue = dt.Rows(0)(dt.Columns("seriesxvalue").Ordinal)
        End If
        'consectargetc        As Boolean
        If dt.Columns.Contains("consectargetc") Then
            ' consectargetc/consectargetv and winningbetstargetc/winningbetstargetv are c and v
            ' pairs, read as separate optional columns.
            importsystemvariables.consectargetc = dt.Rows(0)(dt.Columns("consectargetc").Ordinal)
        End If
        'consectargetv        As Integer
        If dt.Columns.Contains("consectargetv") Then
            importsystemvariables.consectargetv = dt.Rows(0)(dt.Columns("consectargetv").Ordinal)
        End If
        'winningbetstargetc        As Boolean
        If dt.Columns.Contains("winningbetstargetc") Then
            importsystemvariables.winningbetstargetc = dt.Rows(0)(dt.Columns("winningbetstargetc").Ordinal)
        End If
        'winningbetstargetv        As Integer
        If dt.Columns.Contains("winningbetstargetv") Then
            importsystemvariables.winningbetstargetv = dt.Rows(0)(dt.Columns("winningbetstargetv").Ordinal)
        End If
        'seriesstop        As Boolean
        If dt.Columns.Contains("seriesstop") Then
            ' The series stop settings mirror the target group above, field for field: seriesstop,
            ' seriesstopdo, seriesstopfixed, seriesfixstop, seriesperstop, seriesxstopcheck,
            ' seriesxstop.
            importsystemvariables.seriesstop = dt.Rows(0)(dt.Columns("seriesstop").Ordinal)
        End If
        'seriesstopdo        As Boolean
        If dt.Columns.Contains("seriesstopdo") Then
            importsystemvariables.seriesstopdo = dt.Rows(0)(dt.Columns("seriesstopdo").Ordinal)
        End If
        'seriesstopfixed        As Boolean
        If dt.Columns.Contains("seriesstopfixed") Then
            importsystemvariables.seriesstopfixed = dt.Rows(0)(dt.Columns("seriesstopfixed").Ordinal)
        End If
        'seriesfixstop        As Double
        If dt.Columns.Contains("seriesfixstop") Then
            importsystemvariables.seriesfixstop = dt.Rows(0)(dt.Columns("seriesfixstop").Ordinal)
        End If
        'seriesperstop        As Double
        If dt.Columns.Contains("seriesperstop") Then
            importsystemvariables.seriesperstop = dt.Rows(0)(dt.Columns("seriesperstop").Ordinal)
        End If
        'seriesxstopcheck        As Boolean
        If dt.Columns.Contains("seriesxstopcheck") Then
            importsystemvariables.seriesxstopcheck = dt.Rows(0)(dt.Columns("seriesxstopcheck").Ordinal)
        End If
        'seriesxstop        As Integer
        If dt.Columns.Contains("seriesxstop") Then
            importsystemvariables.seriesxstop = dt.Rows(0)(dt.Columns("seriesxstop").Ordinal)
        End If
        'consecstopc        As Boolean
        If dt.Columns.Contains("consecstopc") Then
            ' consecstopc and consecstopv are the stop-side counterparts of the consectarget pair
            ' and are read the same way.
            importsystemvariables.consecstopc = dt.Rows(0)(dt.Columns("consecstopc").Ordinal)
        End If
        'consecstopv        As Integer
        If dt.Columns.Contains("consecstopv") Then
            importsystemvariables.consecstopv = dt.Rows(0)(dt.Columns("consecstopv").Ordinal)
        End If
        '    .resumerefresh        As Boolean
        If dt.Columns.Contains("resumerefresh") Then
            ' The four resume flags use matching names and are independent of each other.
            importsystemvariables.resumerefresh = dt.Rows(0)(dt.Columns("resumerefresh").Ordinal)
        End If
        'resumearchive()        As Boolean
        If dt.Columns.Contains("resumearchive") Then
            importsystemvariables.resumearchive = dt.Rows(0)(dt.Columns("resumearchive").Ordinal)
        End If
        'resumeupdate()        As Boolean
        If dt.Columns.Contains("resumeupdate") Then
            importsystemvariables.resumeupdate = dt.Rows(0)(dt.Columns("resumeupdate").Ordinal)
        End If
        'resumeupdateprofit()        As Boolean
        If dt.Columns.Contains("resumeupdateprofit") Then
            importsystemvariables.resumeupdateprofit = dt.Rows(0)(dt.Columns("resumeupdateprofit").Ordinal)
        End If
        'grusstimehours        As Integer
        If dt.Columns.Contains("grusstimehours") Then
            ' grusstimehours and grusstimeminutes are separate columns. If only one is present,
            ' the other keeps its reset value.
            importsystemvariables.grusstimehours = dt.Rows(0)(dt.Columns("grusstimehours").Ordinal)
        End If
        'grusstimeminutes        As Integer
        If dt.Columns.Contains("grusstimeminutes") Then
            importsystemvariables.grusstimeminutes = dt.Rows(0)(dt.Columns("grusstimeminutes").Ordinal)
        End If
        'day1        As Boolean
        If dt.Columns.Contains("day1") Then
            ' day1 to day7 are seven independent columns. They are different from the day1t to
            ' day7t columns read further down, which fill separate fields.
            importsystemvariables.day1 = dt.Rows(0)(dt.Columns("day1").Ordinal)
        End If
        'day2        As Boolean
        If dt.Columns.Contains("day2") Then
            importsystemvariables.day2 = dt.Rows(0)(dt.Columns("day2").Ordinal)
        End If
        'day3        As Boolean
        If dt.Columns.Contains("day3") Then
            importsystemvariables.day3 = dt.Rows(0)(dt.Columns("day3").Ordinal)
        End If
        'day4        As Boolean
        If dt.Columns.Contains("day4") Then
            importsystemvariables.day4 = dt.Rows(0)(dt.Columns("day4").Ordinal)
        End If
        'day5        As Boolean
        If dt.Columns.Contains("day5") Then
            importsystemvariables.day5 = dt.Rows(0)(dt.Columns("day5").Ordinal)
        End If
        'day6        As Boolean
        If dt.Columns.Contains("day6") Then
            importsystemvariables.day6 = dt.Rows(0)(dt.Columns("day6").Ordinal)
        End If
        'day7        As Boolean
        If dt.Columns.Contains("day7") Then
            importsystemvariables.day7 = dt.Rows(0)(dt.Columns("day7").Ordinal)
        End If
        'autosystem1        As Boolean
        If dt.Columns.Contains("autosystem1") Then
            ' Only autosystem1 to autosystem5 are read, each into the field of the same name.
            importsystemvariables.autosystem1 = dt.Rows(0)(dt.Columns("autosystem1").Ordinal)
        End If
        'autosystem2        As Boolean
        If dt.Columns.Contains("autosystem2") Then
            importsystemvariables.autosystem2 = dt.Rows(0)(dt.Columns("autosystem2").Ordinal)
        End If
        'autosystem3        As Boolean
        If dt.Columns.Contains("autosystem3") Then
            importsystemvariables.autosystem3 = dt.Rows(0)(dt.Columns("autosystem3").Ordinal)
        End If
        'autosystem4        As Boolean
        If dt.Columns.Contains("autosystem4") Then
            importsystemvariables.autosystem4 = dt.Rows(0)(dt.Columns("autosystem4").Ordinal)
        End If
        'autosystem5        As Boolean
        If dt.Columns.Contains("autosystem5") Then
            importsystemvariables.autosystem5 = dt.Rows(0)(dt.Columns("autosystem5").Ordinal)
        End If
        'userdetect        As Boolean
        If dt.Columns.Contains("userdetect") Then
            ' userdetect has a matching name.
            importsystemvariables.userdetect = dt.Rows(0)(dt.Columns("userdetect").Ordinal)
        End If
        'userconddetect        As Boolean
        If dt.Columns.Contains("usercondetect") Then
            ' The column is spelled usercondetect, with one d, while the field is userconddetect.
            ' A header spelled like the field is not recognised by this check.
            importsystemvariables.userconddetect = dt.Rows(0)(dt.Columns("usercondetect").Ordinal)
        End If
        'userclear        As Boolean 
        If dt.Columns.Contains("userclear") Then
            ' From userclear to usteamticks, the u-prefixed columns fill the fields of the same
            ' name.
            importsystemvariables.userclear = dt.Rows(0)(dt.Columns("userclear").Ordinal)
        End If
        'userclearu        As Boolean
        If dt.Columns.Contains("userclearu") Then
            importsystemvariables.userclearu = dt.Rows(0)(dt.Columns("userclearu").Ordinal)
        End If
        'ufavop        As Integer
        If dt.Columns.Contains("ufavop") Then
            ' ufavop/ufavrank and ufavop2/ufavrank2 are two parallel sets read independently.
            importsystemvariables.ufavop = dt.Rows(0)(dt.Columns("ufavop").Ordinal)
        End If
        'ufavrank        As Integer
        If dt.Columns.Contains("ufavrank") Then
            importsystemvariables.ufavrank = dt.Rows(0)(dt.Columns("ufavrank").Ordinal)
        End If
        'ufavop2        As Integer
        If dt.Columns.Contains("ufavop2") Then
            importsystemvariables.ufavop2 = dt.Rows(0)(dt.Columns("ufavop2").Ordinal)
        End If
        'ufavrank2        As Integer
        If dt.Columns.Contains("ufavrank2") Then
            importsystemvariables.ufavrank2 = dt.Rows(0)(dt.Columns("ufavrank2").Ordinal)
        End If
        'ufavclear        As Boolean
        If dt.Columns.Contains("ufavclear") Then
            importsystemvariables.ufavclear = dt.Rows(0)(dt.Columns("ufavclear").Ordinal)
        End If
        'ufavclearvalue        As Integer
        If dt.Columns.Contains("ufavclearvalue") Then
            importsystemvariables.ufavclearvalue = dt.Rows(0)(dt.Columns("ufavclearvalue").Ordinal)
        End If
        'uminwin        As Double
        If dt.Columns.Contains("uminwin") Then
            ' The u min and max columns for win, place and extra come as six independent columns.
            ' An imported minimum without its maximum leaves the maximum at its reset value.
            importsystemvariables.uminwin = dt.Rows(0)(dt.Columns("uminwin").Ordinal)
        End If
        'umaxwin        As Double
        If dt.Columns.Contains("umaxwin") Then
            importsystemvariables.umaxwin = dt.Rows(0)(dt.Columns("umaxwin").Ordinal)
        End If
        'uminplace        As Double
        If dt.Columns.Contains("uminplace") Then
            importsystemvariables.uminplace = dt.Rows(0)(dt.Columns("uminplace").Ordinal)
        End If
        'umaxplace        As Double
        If dt.Columns.Contains("umaxplace") Then
            importsystemvariables.umaxplace = dt.Rows(0)(dt.Columns("umaxplace").Ordinal)
        End If
        'uminextra        As Double
        If dt.Columns.Contains("uminextra") Then
            importsystemvariables.uminextra = dt.Rows(0)(dt.Columns("uminextra").Ordinal)
        End If
        'umaxextra        As Double
        If dt.Columns.Contains("umaxextra") Then
            importsystemvariables.umaxextra = dt.Rows(0)(dt.Columns("umaxextra").Ordinal)
        End If
        'uminrunners        As Integer
        If dt.Columns.Contains("uminrunners") Then
            importsystemvariables.uminrunners = dt.Rows(0)(dt.Columns("uminrunners").Ordinal)
        End If
        'umaxrunners        As Integer
        If dt.Columns.Contains("umaxrunners") Then
            importsystemvariables.umaxrunners = dt.Rows(0)(dt.Columns("umaxrunners").Ordinal)
        End If
        'uamountmatchedcheck        As Boolean
        If dt.Columns.Contains("uamountmatchedcheck") Then
            ' uamountmatchedcheck and uamountmatchedvalue are read separately, like the other
            ' check/value pairs.
            importsystemvariables.uamountmatchedcheck = dt.Rows(0)(dt.Columns("uamountmatchedcheck").Ordinal)
        End If
        'uamountmatchedvalue        As Integer
        If dt.Columns.Contains("uamountmatchedvalue") Then
            importsystemvariables.uamountmatchedvalue = dt.Rows(0)(dt.Columns("uamountmatchedvalue").Ordinal)
        End If
        'utick        As Integer
        If dt.Columns.Contains("utick") Then
            importsystemvariables.utick = dt.Rows(0)(dt.Columns("utick").Ordinal)
        End If
        'usteamon        As Boolean
        If dt.Columns.Contains("usteamon") Then
            ' The four usteam columns fill the fields of the same name.
            importsystemvariables.usteamon = dt.Rows(0)(dt.Columns("usteamon").Ordinal)
        End If
        'usteamop        As Integer
        If dt.Columns.Contains("usteamop") Then
            importsystemvariables.usteamop = dt.Rows(0)(dt.Columns("usteamop").Ordinal)
        End If
        'usteam        As Integer
        If dt.Columns.Contains("usteam") Then
            importsystemvariables.usteam = dt.Rows(0)(dt.Columns("usteam").Ordinal)
        End If
        'usteamticks        As Integer
        If dt.Columns.Contains("usteamticks") Then
            importsystemvariables.usteamticks = dt.Rows(0)(dt.Columns("usteamticks").Ordinal)
        End If




        'autominwin        As Double
        If dt.Columns.Contains("autominwin") Then
            ' The auto min and max columns for win, place and extra work like the u group above.
            ' Each column fills the field of the same name.
            importsystemvariables.autominwin = dt.Rows(0)(dt.Columns("autominwin").Ordinal)
        End If
        'automaxwin        As Double
        If dt.Columns.Contains("automaxwin") Then
            importsystemvariables.automaxwin = dt.Rows(0)(dt.Columns("automaxwin").Ordinal)
        End If
        'autominplace        As Double
        If dt.Columns.Contains("autominplace") Then
            importsystemvariables.autominplace = dt.Rows(0)(dt.Columns("autominplace").Ordinal)
        End If
        'automaxplace        As Double
        If dt.Columns.Contains("automaxplace") Then
            importsystemvariables.automaxplace = dt.Rows(0)(dt.Columns("automaxplace").Ordinal)
        End If
        'autominextra        As Double
        If dt.Columns.Contains("autominextra") Then
            importsystemvariables.autominextra = dt.Rows(0)(dt.Columns("autominextra").Ordinal)
        End If
        'automaxextra        As Double
        If dt.Columns.Contains("automaxextra") Then
            importsystemvariables.automaxextra = dt.Rows(0)(dt.Columns("automaxextra").Ordinal)
        End If
        'autodynamic As boolean
        If dt.Columns.Contains("autodynamic") Then
            ' autodynamic has a matching name and sits between the odds range and runner range
            ' columns.
            importsystemvariables.autodynamic = dt.Rows(0)(dt.Columns("autodynamic").Ordinal)
        End If
        'autominrunners        As Integer
        If dt.Columns.Contains("autominrunners") Then
            importsystemvariables.autominrunners = dt.Rows(0)(dt.Columns("autominrunners").Ordinal)
        End If
        'automaxrunners        As Integer
        If dt.Columns.Contains("automaxrunners") Then
            importsystemvariables.automaxrunners = dt.Rows(0)(dt.Columns("automaxrunners").Ordinal)
        End If
        'autoamountmatchedcheck        As Boolean
        If dt.Columns.Contains("autoamountmatchedcheck") Then
            importsystemvariables.autoamountmatchedcheck = dt.Rows(0)(dt.Columns("autoamountmatchedcheck").Ordinal)
        End If
        'autoamountmatchedvalue        As Integer
        If dt.Columns.Contains("autoamountmatchedvalue") Then
            importsystemvariables.autoamountmatchedvalue = dt.Rows(0)(dt.Columns("autoamountmatchedvalue").Ordinal)
        End If
        'autofavop        As Integer
        If dt.Columns.Contains("autofavop") Then
            ' autofavop, autofavrank and autofavop2 match their fields. The second rank column is
            ' spelled autofavrankx2 and fills autofavrankx2, a separate field from autofavrank2,
            ' which is read further down.
            importsystemvariables.autofavop = dt.Rows(0)(dt.Columns("autofavop").Ordinal)
        End If
        'autofavrank        As Integer
        If dt.Columns.Contains("autofavrank") Then
            importsystemvariables.autofavrank = dt.Rows(0)(dt.Columns("autofavrank").Ordinal)
        End If
        'autofavop2        As Integer
        If dt.Columns.Contains("autofavop2") Then
            importsystemvariables.autofavop2 = dt.Rows(0)(dt.Columns("autofavop2").Ordinal)
        End If
        'autofavrankx2        As Integer
        If dt.Columns.Contains("autofavrankx2") Then
            importsystemvariables.autofavrankx2 = dt.Rows(0)(dt.Columns("autofavrankx2").Ordinal)
        End If
        'autotick        As Integer
        If dt.Columns.Contains("autotick") Then
            ' autotick and the four autoglobalsteam columns keep their names on the field side.
            importsystemvariables.autotick = dt.Rows(0)(dt.Columns("autotick").Ordinal)
        End If
        'autoglobalsteamon        As Boolean
        If dt.Columns.Contains("autoglobalsteamon") Then
            importsystemvariables.autoglobalsteamon = dt.Rows(0)(dt.Columns("autoglobalsteamon").Ordinal)
        End If
        'autoglobalsteamop        As Integer
        If dt.Columns.Contains("autoglobalsteamop") Then
            importsystemvariables.autoglobalsteamop = dt.Rows(0)(dt.Columns("autoglobalsteamop").Ordinal)
        End If
        'autoglobalsteam        As Integer
        If dt.Columns.Contains("autoglobalsteam") Then
            importsystemvariables.autoglobalsteam = dt.Rows(0)(dt.Columns("autoglobalsteam").Ordinal)
        End If
        'autoglobalsteamticks        As Integer
        If dt.Columns.Contains("autoglobalsteamticks") Then
            importsystemvariables.autoglobalsteamticks = dt.Rows(0)(dt.Columns("autoglobalsteamticks").Ordinal)
        End If
        'autousesearch        As String
        If dt.Columns.Contains("autousesearch") Then
            ' autousesearch goes through CBool. True or False text and numbers are accepted, with
            ' zero giving False and any other number True; other text throws and ends the import.
            importsystemvariables.autousesearch = CBool(dt.Rows(0)(dt.Columns("autousesearch").Ordinal))
        End If
        'autosearch        As String
        If dt.Columns.Contains("autosearch") Then
            ' autosearch is copied without CBool, so the cell goes through the run-time conversion
            ' to the field's type.
            importsystemvariables.autosearch = dt.Rows(0)(dt.Columns("autosearch").Ordinal)
        End If
        If dt.Columns.Contains("autocheckuser1") Then
            ' autocheckuser1, autocheckuser2 and autochecktipster are read independently.
            importsystemvariables.autocheckuser1 = dt.Rows(0)(dt.Columns("autocheckuser1").Ordinal)
        End If
        If dt.Columns.Contains("autocheckuser2") Then
            importsystemvariables.autocheckuser2 = dt.Rows(0)(dt.Columns("autocheckuser2").Ordinal)
        End If
        If dt.Columns.Contains("autochecktipster") Then
            importsystemvariables.autochecktipster = dt.Rows(0)(dt.Columns("autochecktipster").Ordinal)
        End If
        If dt.Columns.Contains("autousetime") Then
            ' autousetime and autotime1/autotime2, then autousetime2 and autotime3/autotime4, form
            ' two time windows. Each part is optional on its own.
            importsystemvariables.autousetime = dt.Rows(0)(dt.Columns("autousetime").Ordinal)
        End If
        If dt.Columns.Contains("autotime1") Then
            importsystemvariables.autotime1 = dt.Rows(0)(dt.Columns("autotime1").Ordinal)
        End If
        If dt.Columns.Contains("autotime2") Then
            importsystemvariables.autotime2 = dt.Rows(0)(dt.Columns("autotime2").Ordinal)
        End If
        If dt.Columns.Contains("autousetime2") Then
            importsystemvariables.autousetime2 = dt.Rows(0)(dt.Columns("autousetime2").Ordinal)
        End If
        If dt.Columns.Contains("autotime3") Then
            importsystemvariables.autotime3 = dt.Rows(0)(dt.Columns("autotime3").Ordinal)
        End If
        If dt.Columns.Contains("autotime4") Then
            importsystemvariables.autotime4 = dt.Rows(0)(dt.Columns("autotime4").Ordinal)
        End If
        'usestring1v        As Boolean
        If dt.Columns.Contains("usestring1v") Then
            ' usestring1v to usestring4v and string1v to string4v are eight separate columns. A
            ' string can be imported without its use flag, and the flag then keeps its reset
            ' value.
            importsystemvariables.usestring1v = dt.Rows(0)(dt.Columns("usestring1v").Ordinal)
        End If
        'usestring2v        As Boolean
        If dt.Columns.Contains("usestring2v") Then
            importsystemvariables.usestring2v = dt.Rows(0)(dt.Columns("usestring2v").Ordinal)
        End If
        'usestring3v        As Boolean
        If dt.Columns.Contains("usestring3v") Then
            importsystemvariables.usestring3v = dt.Rows(0)(dt.Columns("usestring3v").Ordinal)
        End If
        'usestring4v        As Boolean
        If dt.Columns.Contains("usestring4v") Then
            importsystemvariables.usestring4v = dt.Rows(0)(dt.Columns("usestring4v").Ordinal)
        End If
        'string1v        As String
        If dt.Columns.Contains("string1v") Then
            ' string1v is copied as text with no trimming, so spaces in the cell are kept.
            importsystemvariables.string1v = dt.Rows(0)(dt.Columns("string1v").Ordinal)
        End If
        'string2v        As String
        If dt.Columns.Contains("string2v") Then
            importsystemvariables.string2v = dt.Rows(0)(dt.Columns("string2v").Ordinal)
        End If
        'string3v        As String
        If dt.Columns.Contains("string3v") Then
            importsystemvariables.string3v = dt.Rows(0)(dt.Columns("string3v").Ordinal)
        End If
        'string4v        As String
        If dt.Columns.Contains("string4v") Then
            importsystemvariables.string4v = dt.Rows(0)(dt.Columns("string4v").Ordinal)
        End If
        'autotypemaster As Integer
        If dt.Columns.Contains("autotypemaster") Then
            ' autotypemaster has a matching name.
            importsystemvariables.autotypemaster = dt.Rows(0)(dt.Columns("autotypemaster").Ordinal)
        End If
        'autogreycheck1        As Boolean
        If dt.Columns.Contains("autogreycheck1") Then
            ' The autogrey settings come in six kinds (check, op, fav, min, max, add), each
            ' numbered 1 to 8. A table carrying only set 1 updates 6 fields and leaves the other
            ' 42 at their reset values.
            importsystemvariables.autogreycheck1 = dt.Rows(0)(dt.Columns("autogreycheck1").Ordinal)
        End If
        'autogreycheck2        As Boolean
        If dt.Columns.Contains("autogreycheck2") Then
            importsystemvariables.autogreycheck2 = dt.Rows(0)(dt.Columns("autogreycheck2").Ordinal)
        End If
        'autogreycheck3        As Boolean
        If dt.Columns.Contains("autogreycheck3") Then
            importsystemvariables.autogreycheck3 = dt.Rows(0)(dt.Columns("autogreycheck3").Ordinal)
        End If
        'autogreycheck4        As Boolean
        If dt.Columns.Contains("autogreycheck4") Then
            importsystemvariables.autogreycheck4 = dt.Rows(0)(dt.Columns("autogreycheck4").Ordinal)
        End If
        'autogreycheck5        As Boolean
        If dt.Columns.Contains("autogreycheck5") Then
            importsystemvariables.autogreycheck5 = dt.Rows(0)(dt.Columns("autogreycheck5").Ordinal)
        End If
        'autogreycheck6        As Boolean
        If dt.Columns.Contains("autogreycheck6") Then
            importsystemvariables.autogreycheck6 = dt.Rows(0)(dt.Columns("autogreycheck6").Ordinal)
        End If
        'autogreycheck7        As Boolean
        If dt.Columns.Contains("autogreycheck7") Then
            importsystemvariables.autogreycheck7 = dt.Rows(0)(dt.Columns("autogreycheck7").Ordinal)
        End If
        'autogreycheck8        As Boolean
        If dt.Columns.Contains("autogreycheck8") Then
            importsystemvariables.autogreycheck8 = dt.Rows(0)(dt.Columns("autogreycheck8").Ordinal)
        End If
        'autogreyop1        As Integer
        If dt.Columns.Contains("autogreyop1") Then
            ' autogreyop1 to autogreyop8 follow the same suffix numbering as the checks above, so
            ' set N is spread across six differently named columns.
            importsystemvariables.autogreyop1 = dt.Rows(0)(dt.Columns("autogreyop1").Ordinal)
        End If
        'autogreyop2        As Integer
        If dt.Columns.Contains("autogreyop2") Then
            importsystemvariables.autogreyop2 = dt.Rows(0)(dt.Columns("autogreyop2").Ordinal)
        End If
        'autogreyop3        As Integer
        If dt.Columns.Contains("autogreyop3") Then
            importsystemvariables.autogreyop3 = dt.Rows(0)(dt.Columns("autogreyop3").Ordinal)
        End If
        'autogreyop4        As Integer
        If dt.Columns.Contains("autogreyop4") Then
            importsystemvariables.autogreyop4 = dt.Rows(0)(dt.Columns("autogreyop4").Ordinal)
        End If
        'autogreyop5        As Integer
        If dt.Columns.Contains("autogreyop5") Then
            importsystemvariables.autogreyop5 = dt.Rows(0)(dt.Columns("autogreyop5").Ordinal)
        End If
        'autogreyop6        As Integer
        If dt.Columns.Contains("autogreyop6") Then
            importsystemvariables.autogreyop6 = dt.Rows(0)(dt.Columns("autogreyop6").Ordinal)
        End If
        'autogreyop7        As Integer
        If dt.Columns.Contains("autogreyop7") Then
            importsystemvariables.autogreyop7 = dt.Rows(0)(dt.Columns("autogreyop7").Ordinal)
        End If
        'autogreyop8        As Integer
        If dt.Columns.Contains("autogreyop8") Then
            importsystemvariables.autogreyop8 = dt.Rows(0)(dt.Columns("autogreyop8").Ordinal)
        End If
        'autogreyfav1        As Integer
        If dt.Columns.Contains("autogreyfav1") Then
            ' autogreyfav1 to autogreyfav8 fill the fields of the same name.
            importsystemvariables.autogreyfav1 = dt.Rows(0)(dt.Columns("autogreyfav1").Ordinal)
        End If
        'autogreyfav2        As Integer
        If dt.Columns.Contains("autogreyfav2") Then
            importsystemvariables.autogreyfav2 = dt.Rows(0)(dt.Columns("autogreyfav2").Ordinal)
        End If
        'autogreyfav3        As Integer
        If dt.Columns.Contains("autogreyfav3") Then
            importsystemvariables.autogreyfav3 = dt.Rows(0)(dt.Columns("autogreyfav3").Ordinal)
        End If
        'autogreyfav4        As Integer
        If dt.Columns.Contains("autogreyfav4") Then
            importsystemvariables.autogreyfav4 = dt.Rows(0)(dt.Columns("autogreyfav4").Ordinal)
        End If
        'autogreyfav5        As Integer
        If dt.Columns.Contains("autogreyfav5") Then
            importsystemvariables.autogreyfav5 = dt.Rows(0)(dt.Columns("autogreyfav5").Ordinal)
        End If
        'autogreyfav6        As Integer
        If dt.Columns.Contains("autogreyfav6") Then
            importsystemvariables.autogreyfav6 = dt.Rows(0)(dt.Columns("autogreyfav6").Ordinal)
        End If
        'autogreyfav7        As Integer
        If dt.Columns.Contains("autogreyfav7") Then
            importsystemvariables.autogreyfav7 = dt.Rows(0)(dt.Columns("autogreyfav7").Ordinal)
        End If
        'autogreyfav8        As Integer
        If dt.Columns.Contains("autogreyfav8") Then
            importsystemvariables.autogreyfav8 = dt.Rows(0)(dt.Columns("autogreyfav8").Ordinal)
        End If
        'autogreymin1        As Double
        If dt.Columns.Contains("autogreymin1") Then
            ' autogreymin1 to autogreymin8 and the max columns after them are read independently.
            ' Nothing here checks that a minimum is below its maximum.
            importsystemvariables.autogreymin1 = dt.Rows(0)(dt.Columns("autogreymin1").Ordinal)
        End If
        'autogreymin2        As Double
        If dt.Columns.Contains("autogreymin2") Then
            importsystemvariables.autogreymin2 = dt.Rows(0)(dt.Columns("autogreymin2").Ordinal)
        End If
        'autogreymin3        As Double
        If dt.Columns.Contains("autogreymin3") Then
            importsystemvariables.autogreymin3 = dt.Rows(0)(dt.Columns("autogreymin3").Ordinal)
        End If
        'autogreymin4        As Double
        If dt.Columns.Contains("autogreymin4") Then
            importsystemvariables.autogreymin4 = dt.Rows(0)(dt.Columns("autogreymin4").Ordinal)
        End If
        'autogreymin5        As Double
        If dt.Columns.Contains("autogreymin5") Then
            importsystemvariables.autogreymin5 = dt.Rows(0)(dt.Columns("autogreymin5").Ordinal)
        End If
        'autogreymin6        As Double
        If dt.Columns.Contains("autogreymin6") Then
            importsystemvariables.autogreymin6 = dt.Rows(0)(dt.Columns("autogreymin6").Ordinal)
        End If
        'autogreymin7        As Double
        If dt.Columns.Contains("autogreymin7") Then
            importsystemvariables.autogreymin7 = dt.Rows(0)(dt.Columns("autogreymin7").Ordinal)
        End If
        'autogreymin8        As Double
        If dt.Columns.Contains("autogreymin8") Then
            importsystemvariables.autogreymin8 = dt.Rows(0)(dt.Columns("autogreymin8").Ordinal)
        End If
        'autogreymax1        As Double
        If dt.Columns.Contains("autogreymax1") Then
            ' autogreymax1 to autogreymax8 fill the fields of the same name.
            importsystemvariables.autogreymax1 = dt.Rows(0)(dt.Columns("autogreymax1").Ordinal)
        End If
        'autogreymax2        As Double
        If dt.Columns.Contains("autogreymax2") Then
            importsystemvariables.autogreymax2 = dt.Rows(0)(dt.Columns("autogreymax2").Ordinal)
        End If
        'autogreymax3        As Double
        If dt.Columns.Contains("autogreymax3") Then
            importsystemvariables.autogreymax3 = dt.Rows(0)(dt.Columns("autogreymax3").Ordinal)
        End If
        'autogreymax4        As Double
        If dt.Columns.Contains("autogreymax4") Then
            importsystemvariables.autogreymax4 = dt.Rows(0)(dt.Columns("autogreymax4").Ordinal)
        End If
        'autogreymax5        As Double
        If dt.Columns.Contains("autogreymax5") Then
            importsystemvariables.autogreymax5 = dt.Rows(0)(dt.Columns("autogreymax5").Ordinal)
        End If
        'autogreymax6        As Double
        If dt.Columns.Contains("autogreymax6") Then
            importsystemvariables.autogreymax6 = dt.Rows(0)(dt.Columns("autogreymax6").Ordinal)
        End If
        'autogreymax7        As Double
        If dt.Columns.Contains("autogreymax7") Then
            importsystemvariables.autogreymax7 = dt.Rows(0)(dt.Columns("autogreymax7").Ordinal)
        End If
        'autogreymax8        As Double
        If dt.Columns.Contains("autogreymax8") Then
            importsystemvariables.autogreymax8 = dt.Rows(0)(dt.Columns("autogreymax8").Ordinal)
        End If
        'autogreyadd1        As Boolean
        If dt.Columns.Contains("autogreyadd1") Then
            ' autogreyadd1 to autogreyadd8 complete the six autogrey kinds for each numbered set.
            importsystemvariables.autogreyadd1 = dt.Rows(0)(dt.Columns("autogreyadd1").Ordinal)
        End If
        'autogreyadd2        As Boolean
        If dt.Columns.Contains("autogreyadd2") Then
            importsystemvariables.autogreyadd2 = dt.Rows(0)(dt.Columns("autogreyadd2").Ordinal)
        End If
        'autogreyadd3        As Boolean
        If dt.Columns.Contains("autogreyadd3") Then
            importsystemvariables.autogreyadd3 = dt.Rows(0)(dt.Columns("autogreyadd3").Ordinal)
        End If
        'autogreyadd4        As Boolean
        If dt.Columns.Contains("autogreyadd4") Then
            importsystemvariables.autogreyadd4 = dt.Rows(0)(dt.Columns("autogreyadd4").Ordinal)
        End If
        'autogreyadd5        As Boolean
        If dt.Columns.Contains("autogreyadd5") Then
            importsystemvariables.autogreyadd5 = dt.Rows(0)(dt.Columns("autogreyadd5").Ordinal)
        End If
        'autogreyadd6        As Boolean
        If dt.Columns.Contains("autogreyadd6") Then
            importsystemvariables.autogreyadd6 = dt.Rows(0)(dt.Columns("autogreyadd6").Ordinal)
        End If
        'autogreyadd7        As Boolean
        If dt.Columns.Contains("autogreyadd7") Then
            importsystemvariables.autogreyadd7 = dt.Rows(0)(dt.Columns("autogreyadd7").Ordinal)
        End If
        'autogreyadd8        As Boolean
        If dt.Columns.Contains("autogreyadd8") Then
            importsystemvariables.autogreyadd8 = dt.Rows(0)(dt.Columns("autogreyadd8").Ordinal)
        End If
        'autofavcheck1        As Boolean
        If dt.Columns.Contains("autofavcheck1") Then
            ' The autofav settings come in seven kinds (check, rank, min, max, chancecheck,
            ' chance, add), each numbered 1 to 8. A table with only set 1 updates 7 fields and
            ' leaves 49 at their reset values.
            importsystemvariables.autofavcheck1 = dt.Rows(0)(dt.Columns("autofavcheck1").Ordinal)
        End If
        'autofavcheck2        As Boolean
        If dt.Columns.Contains("autofavcheck2") Then
            importsystemvariables.autofavcheck2 = dt.Rows(0)(dt.Columns("autofavcheck2").Ordinal)
        End If
        'autofavcheck3        As Boolean
        If dt.Columns.Contains("autofavcheck3") Then
            importsystemvariables.autofavcheck3 = dt.Rows(0)(dt.Columns("autofavcheck3").Ordinal)
        End If
        'autofavcheck4        As Boolean
        If dt.Columns.Contains("autofavcheck4") Then
            importsystemvariables.autofavcheck4 = dt.Rows(0)(dt.Columns("autofavcheck4").Ordinal)
        End If
        'autofavcheck5        As Boolean
        If dt.Columns.Contains("autofavcheck5") Then
            importsystemvariables.autofavcheck5 = dt.Rows(0)(dt.Columns("autofavcheck5").Ordinal)
        End If
        'autofavcheck6        As Boolean
        If dt.Columns.Contains("autofavcheck6") Then
            importsystemvariables.autofavcheck6 = dt.Rows(0)(dt.Columns("autofavcheck6").Ordinal)
        End If
        'autofavcheck7        As Boolean
        If dt.Columns.Contains("autofavcheck7") Then
            importsystemvariables.autofavcheck7 = dt.Rows(0)(dt.Columns("autofavcheck7").Ordinal)
        End If
        'autofavcheck8        As Boolean
        If dt.Columns.Contains("autofavcheck8") Then
            importsystemvariables.autofavcheck8 = dt.Rows(0)(dt.Columns("autofavcheck8").Ordinal)
        End If
        'autofavrank1        As Integer
        If dt.Columns.Contains("autofavrank1") Then
            ' autofavrank1 to autofavrank8 are separate from autofavrank and autofavrankx2 read
            ' earlier.
            importsystemvariables.autofavrank1 = dt.Rows(0)(dt.Columns("autofavrank1").Ordinal)
        End If
        'autofavrank2        As Integer
        If dt.Columns.Contains("autofavrank2") Then
            importsystemvariables.autofavrank2 = dt.Rows(0)(dt.Columns("autofavrank2").Ordinal)
        End If
        'autofavrank3        As Integer
        If dt.Columns.Contains("autofavrank3") Then
            importsystemvariables.autofavrank3 = dt.Rows(0)(dt.Columns("autofavrank3").Ordinal)
        End If
        'autofavrank4        As Integer
        If dt.Columns.Contains("autofavrank4") Then
            importsystemvariables.autofavrank4 = dt.Rows(0)(dt.Columns("autofavrank4").Ordinal)
        End If
        'autofavrank5        As Integer
        If dt.Columns.Contains("autofavrank5") Then
            importsystemvariables.autofavrank5 = dt.Rows(0)(dt.Columns("autofavrank5").Ordinal)
        End If
        'autofavrank6        As Integer
        If dt.Columns.Contains("autofavrank6") Then
            importsystemvariables.autofavrank6 = dt.Rows(0)(dt.Columns("autofavrank6").Ordinal)
        End If
        'autofavrank7        As Integer
        If dt.Columns.Contains("autofavrank7") Then
            importsystemvariables.autofavrank7 = dt.Rows(0)(dt.Columns("autofavrank7").Ordinal)
        End If
        'autofavrank8        As Integer
        If dt.Columns.Contains("autofavrank8") Then
            importsystemvariables.autofavrank8 = dt.Rows(0)(dt.Columns("autofavrank8").Ordinal)
        End If
        'autofavmin1        As Double
        If dt.Columns.Contains("autofavmin1") Then
            ' autofavmin1 to autofavmin8 and autofavmax1 to autofavmax8 are copied independently.
            ' No minimum-to-maximum check is made here.
            importsystemvariables.autofavmin1 = dt.Rows(0)(dt.Columns("autofavmin1").Ordinal)
        End If
        'autofavmin2        As Double
        If dt.Columns.Contains("autofavmin2") Then
            importsystemvariables.autofavmin2 = dt.Rows(0)(dt.Columns("autofavmin2").Ordinal)
        End If
        'autofavmin3        As Double
        If dt.Columns.Contains("autofavmin3") Then
            importsystemvariables.autofavmin3 = dt.Rows(0)(dt.Columns("autofavmin3").Ordinal)
        End If
        'autofavmin4        As Double
        If dt.Columns.Contains("autofavmin4") Then
            importsystemvariables.autofavmin4 = dt.Rows(0)(dt.Columns("autofavmin4").Ordinal)
        End If
        'autofavmin5        As Double
        If dt.Columns.Contains("autofavmin5") Then
            importsystemvariables.autofavmin5 = dt.Rows(0)(dt.Columns("autofavmin5").Ordinal)
        End If
        'autofavmin6        As Double
        If dt.Columns.Contains("autofavmin6") Then
            importsystemvariables.autofavmin6 = dt.Rows(0)(dt.Columns("autofavmin6").Ordinal)
        End If
        'autofavmin7        As Double
        If dt.Columns.Contains("autofavmin7") Then
            importsystemvariables.autofavmin7 = dt.Rows(0)(dt.Columns("autofavmin7").Ordinal)
        End If
        'autofavmin8        As Double
        If dt.Columns.Contains("autofavmin8") Then
            importsystemvariables.autofavmin8 = dt.Rows(0)(dt.Columns("autofavmin8").Ordinal)
        End If
        'autofavmax1        As Double
        If dt.Columns.Contains("autofavmax1") Then
            importsystemvariables.autofavmax1 = dt.Rows(0)(dt.Columns("autofavmax1").Ordinal)
        End If
        'autofavmax2        As Double
        If dt.Columns.Contains("autofavmax2") Then
            importsystemvariables.autofavmax2 = dt.Rows(0)(dt.Columns("autofavmax2").Ordinal)
        End If
        'autofavmax3        As Double
        If dt.Columns.Contains("autofavmax3") Then
            importsystemvariables.autofavmax3 = dt.Rows(0)(dt.Columns("autofavmax3").Ordinal)
        End If
        'autofavmax4        As Double
        If dt.Columns.Contains("autofavmax4") Then
            importsystemvariables.autofavmax4 = dt.Rows(0)(dt.Columns("autofavmax4").Ordinal)
        End If
        'autofavmax5        As Double
        If dt.Columns.Contains("autofavmax5") Then
            importsystemvariables.autofavmax5 = dt.Rows(0)(dt.Columns("autofavmax5").Ordinal)
        End If
        'autofavmax6        As Double
        If dt.Columns.Contains("autofavmax6") Then
            importsystemvariables.autofavmax6 = dt.Rows(0)(dt.Columns("autofavmax6").Ordinal)
        End If
        'autofavmax7        As Double
        If dt.Columns.Contains("autofavmax7") Then
            importsystemvariables.autofavmax7 = dt.Rows(0)(dt.Columns("autofavmax7").Ordinal)
        End If
        'autofavmax8        As Double
        If dt.Columns.Contains("autofavmax8") Then
            importsystemvariables.autofavmax8 = dt.Rows(0)(dt.Columns("autofavmax8").Ordinal)
        End If
        'autofavchancecheck1        As Boolean
        If dt.Columns.Contains("autofavchancecheck1") Then
            ' autofavchancecheck1 to autofavchancecheck8 and autofavchance1 to autofavchance8 form
            ' eight check and value pairs, each half optional.
            importsystemvariables.autofavchancecheck1 = dt.Rows(0)(dt.Columns("autofavchancecheck1").Ordinal)
        End If
        'autofavchancecheck2        As Boolean
        If dt.Columns.Contains("autofavchancecheck2") Then
            importsystemvariables.autofavchancecheck2 = dt.Rows(0)(dt.Columns("autofavchancecheck2").Ordinal)
        End If
        'autofavchancecheck3        As Boolean
        If dt.Columns.Contains("autofavchancecheck3") Then
            importsystemvariables.autofavchancecheck3 = dt.Rows(0)(dt.Columns("autofavchancecheck3").Ordinal)
        End If
        'autofavchancecheck4        As Boolean
        If dt.Columns.Contains("autofavchancecheck4") Then
            importsystemvariables.autofavchancecheck4 = dt.Rows(0)(dt.Columns("autofavchancecheck4").Ordinal)
        End If
        'autofavchancecheck5        As Boolean
        If dt.Columns.Contains("autofavchancecheck5") Then
            importsystemvariables.autofavchancecheck5 = dt.Rows(0)(dt.Columns("autofavchancecheck5").Ordinal)
        End If
        'autofavchancecheck6        As Boolean
        If dt.Columns.Contains("autofavchancecheck6") Then
            importsystemvariables.autofavchancecheck6 = dt.Rows(0)(dt.Columns("autofavchancecheck6").Ordinal)
        End If
        'autofavchancecheck7        As Boolean
        If dt.Columns.Contains("autofavchancecheck7") Then
            importsystemvariables.autofavchancecheck7 = dt.Rows(0)(dt.Columns("autofavchancecheck7").Ordinal)
        End If
        'autofavchancecheck8        As Boolean
        If dt.Columns.Contains("autofavchancecheck8") Then
            importsystemvariables.autofavchancecheck8 = dt.Rows(0)(dt.Columns("autofavchancecheck8").Ordinal)
        End If
        'autofavchance1        As Double
        If dt.Columns.Contains("autofavchance1") Then
            importsystemvariables.autofavchance1 = dt.Rows(0)(dt.Columns("autofavchance1").Ordinal)
        End If
        'autofavchance2        As Double
        If dt.Columns.Contains("autofavchance2") Then
            importsystemvariables.autofavchance2 = dt.Rows(0)(dt.Columns("autofavchance2").Ordinal)
        End If
        'autofavchance3        As Double
        If dt.Columns.Contains("autofavchance3") Then
            importsystemvariables.autofavchance3 = dt.Rows(0)(dt.Columns("autofavchance3").Ordinal)
        End If
        'autofavchance4        As Double
        If dt.Columns.Contains("autofavchance4") Then
            importsystemvariables.autofavchance4 = dt.Rows(0)(dt.Columns("autofavchance4").Ordinal)
        End If
        'autofavchance5        As Double
        If dt.Columns.Contains("autofavchance5") Then
            importsystemvariables.autofavchance5 = dt.Rows(0)(dt.Columns("autofavchance5").Ordinal)
        End If
        'autofavchance6        As Double
        If dt.Columns.Contains("autofavchance6") Then
            importsystemvariables.autofavchance6 = dt.Rows(0)(dt.Columns("autofavchance6").Ordinal)
        End If
        'autofavchance7        As Double
        If dt.Columns.Contains("autofavchance7") Then
            importsystemvariables.autofavchance7 = dt.Rows(0)(dt.Columns("autofavchance7").Ordinal)
        End If
        'autofavchance8        As Double
        If dt.Columns.Contains("autofavchance8") Then
            importsystemvariables.autofavchance8 = dt.Rows(0)(dt.Columns("autofavchance8").Ordinal)
        End If
        'autofavadd1        As Boolean
        If dt.Columns.Contains("autofavadd1") Then
            ' autofavadd1 to autofavadd8 fill the fields of the same name.
            importsystemvariables.autofavadd1 = dt.Rows(0)(dt.Columns("autofavadd1").Ordinal)
        End If
        'autofavadd2        As Boolean
        If dt.Columns.Contains("autofavadd2") Then
            importsystemvariables.autofavadd2 = dt.Rows(0)(dt.Columns("autofavadd2").Ordinal)
        End If
        'autofavadd3        As Boolean
        If dt.Columns.Contains("autofavadd3") Then
            importsystemvariables.autofavadd3 = dt.Rows(0)(dt.Columns("autofavadd3").Ordinal)
        End If
        'autofavadd4        As Boolean
        If dt.Columns.Contains("autofavadd4") Then
            importsystemvariables.autofavadd4 = dt.Rows(0)(dt.Columns("autofavadd4").Ordinal)
        End If
        'autofavadd5        As Boolean
        If dt.Columns.Contains("autofavadd5") Then
            importsystemvariables.autofavadd5 = dt.Rows(0)(dt.Columns("autofavadd5").Ordinal)
        End If
        'autofavadd6        As Boolean
        If dt.Columns.Contains("autofavadd6") Then
            importsystemvariables.autofavadd6 = dt.Rows(0)(dt.Columns("autofavadd6").Ordinal)
        End If
        'autofavadd7        As Boolean
        If dt.Columns.Contains("autofavadd7") Then
            importsystemvariables.autofavadd7 = dt.Rows(0)(dt.Columns("autofavadd7").Ordinal)
        End If
        'autofavadd8        As Boolean
        If dt.Columns.Contains("autofavadd8") Then
            importsystemvariables.autofavadd8 = dt.Rows(0)(dt.Columns("autofavadd8").Ordinal)
        End If
        'autofavreverse        As Boolean
        If dt.Columns.Contains("autofavreverse") Then
            ' autofavreverse is a single setting that applies across the eight numbered sets and
            ' is read once.
            importsystemvariables.autofavreverse = dt.Rows(0)(dt.Columns("autofavreverse").Ordinal)
        End If
        'cellno        As String
        If dt.Columns.Contains("cellno") Then
            ' cellno and exceldynamic use matching names.
            importsystemvariables.cellno = dt.Rows(0)(dt.Columns("cellno").Ordinal)
        End If
        'exceldynamic        As Boolean
        If dt.Columns.Contains("exceldynamic") Then
            importsystemvariables.exceldynamic = dt.Rows(0)(dt.Columns("exceldynamic").Ordinal)
        End If
        'jsonurl        As String
        If dt.Columns.Contains("jsonurl") Then
            ' jsonurl and jsontipster are copied as text with no format check. A malformed address
            ' is stored and saved as it stands.
            importsystemvariables.jsonurl = dt.Rows(0)(dt.Columns("jsonurl").Ordinal)
        End If
        'jsontipster        As String
        If dt.Columns.Contains("jsontipster") Then
            importsystemvariables.jsontipster = dt.Rows(0)(dt.Columns("jsontipster").Ordinal)
        End If
        'jsonrefresh        As Boolean
        If dt.Columns.Contains("jsonrefresh") Then
            ' jsonrefresh and jsondynamic keep their names on the field side.
            importsystemvariables.jsonrefresh = dt.Rows(0)(dt.Columns("jsonrefresh").Ordinal)
        End If
        'jsondynamic        As Boolean
        If dt.Columns.Contains("jsondynamic") Then
            importsystemvariables.jsondynamic = dt.Rows(0)(dt.Columns("jsondynamic").Ordinal)
        End If
        'jsonfavop        As Integer
        If dt.Columns.Contains("jsonfavop") Then
            ' jsonfavop/jsonfavrank and jsonfavop2/jsonfavrank2 are two parallel sets, read like
            ' the u and auto favourite sets above.
            importsystemvariables.jsonfavop = dt.Rows(0)(dt.Columns("jsonfavop").Ordinal)
        End If
        'jsonfavrank        As Integer
        If dt.Columns.Contains("jsonfavrank") Then
            importsystemvariables.jsonfavrank = dt.Rows(0)(dt.Columns("jsonfavrank").Ordinal)
        End If
        'jsonfavop2        As Integer
        If dt.Columns.Contains("jsonfavop2") Then
            importsystemvariables.jsonfavop2 = dt.Rows(0)(dt.Columns("jsonfavop2").Ordinal)
        End If
        'jsonfavrank2        As Integer
        If dt.Columns.Contains("jsonfavrank2") Then
            importsystemvariables.jsonfavrank2 = dt.Rows(0)(dt.Columns("jsonfavrank2").Ordinal)
        End If
        'jsonfavclear        As Boolean
        If dt.Columns.Contains("jsonfavclear") Then
            ' jsonfavclear and jsonfavclearvalue are read separately.
            importsystemvariables.jsonfavclear = dt.Rows(0)(dt.Columns("jsonfavclear").Ordinal)
        End If
        'jsonfavclearvalue        As Integer
        If dt.Columns.Contains("jsonfavclearvalue") Then
            importsystemvariables.jsonfavclearvalue = dt.Rows(0)(dt.Columns("jsonfavclearvalue").Ordinal)
        End If
        'jsonminwin        As Double
        If dt.Columns.Contains("jsonminwin") Then
            ' The json min and max columns for win, place and extra are six independent columns
            ' with matching field names.
            importsystemvariables.jsonminwin = dt.Rows(0)(dt.Columns("jsonminwin").Ordinal)
        End If
        'jsonmaxwin        As Double
        If dt.Columns.Contains("jsonmaxwin") Then
            importsystemvariables.jsonmaxwin = dt.Rows(0)(dt.Columns("jsonmaxwin").Ordinal)
        End If
        'jsonminplace        As Double
        If dt.Columns.Contains("jsonminplace") Then
            importsystemvariables.jsonminplace = dt.Rows(0)(dt.Columns("jsonminplace").Ordinal)
        End If
        'jsonmaxplace        As Double
        If dt.Columns.Contains("jsonmaxplace") Then
            importsystemvariables.jsonmaxplace = dt.Rows(0)(dt.Columns("jsonmaxplace").Ordinal)
        End If
        'jsonminextra        As Double
        If dt.Columns.Contains("jsonminextra") Then
            importsystemvariables.jsonminextra = dt.Rows(0)(dt.Columns("jsonminextra").Ordinal)
        End If
        'jsonmaxextra        As Double
        If dt.Columns.Contains("jsonmaxextra") Then
            importsystemvariables.jsonmaxextra = dt.Rows(0)(dt.Columns("jsonmaxextra").Ordinal)
        End If
        If dt.Columns.Contains("jsonminrunner") Then
            ' jsonminrunner, jsonmaxrunner, jsonamount and jsontick go through CDbl first, so text
            ' cells are parsed with the current culture's number format before assignment.
            importsystemvariables.jsonminrunner = CDbl(dt.Rows(0)(dt.Columns("jsonminrunner").Ordinal))
        End If
        If dt.Columns.Contains("jsonmaxrunner") Then
            importsystemvariables.jsonmaxrunner = CDbl(dt.Rows(0)(dt.Columns("jsonmaxrunner").Ordinal))
        End If
        If dt.Columns.Contains("jsonamountcheck") Then
            ' jsonamountcheck has no CDbl, unlike its value column jsonamount below, so it goes
            ' through the run-time conversion.
            importsystemvariables.jsonamountcheck = dt.Rows(0)(dt.Columns("jsonamountcheck").Ordinal)
        End If
        If dt.Columns.Contains("jsonamount") Then
            importsystemvariables.jsonamount = CDbl(dt.Rows(0)(dt.Columns("jsonamount").Ordinal))
        End If
        If dt.Columns.Contains("jsontick") Then
            importsystemvariables.jsontick = CDbl(dt.Rows(0)(dt.Columns("jsontick").Ordinal))
        End If
        If dt.Columns.Contains("jsonsteamon") Then
            ' The four jsonsteam columns fill the fields of the same name.
            importsystemvariables.jsonsteamon = dt.Rows(0)(dt.Columns("jsonsteamon").Ordinal)
        End If
        If dt.Columns.Contains("jsonsteamop") Then
            importsystemvariables.jsonsteamop = dt.Rows(0)(dt.Columns("jsonsteamop").Ordinal)
        End If
        If dt.Columns.Contains("jsonsteam") Then
            importsystemvariables.jsonsteam = dt.Rows(0)(dt.Columns("jsonsteam").Ordinal)
        End If
        If dt.Columns.Contains("jsonsteamticks") Then
            importsystemvariables.jsonsteamticks = dt.Rows(0)(dt.Columns("jsonsteamticks").Ordinal)
        End If
        If dt.Columns.Contains("jsonusetime") Then
            ' jsonusetime with jsontime1/jsontime2, and jsonusetime2 with jsontime3/jsontime4,
            ' mirror the two auto time windows above.
            importsystemvariables.jsonusetime = dt.Rows(0)(dt.Columns("jsonusetime").Ordinal)
        End If
        If dt.Columns.Contains("jsontime1") Then
            importsystemvariables.jsontime1 = dt.Rows(0)(dt.Columns("jsontime1").Ordinal)
        End If
        If dt.Columns.Contains("jsontime2") Then
            importsystemvariables.jsontime2 = dt.Rows(0)(dt.Columns("jsontime2").Ordinal)
        End If
        If dt.Columns.Contains("jsonusetime2") Then
            importsystemvariables.jsonusetime2 = dt.Rows(0)(dt.Columns("jsonusetime2").Ordinal)
        End If
        If dt.Columns.Contains("jsontime3") Then
            importsystemvariables.jsontime3 = dt.Rows(0)(dt.Columns("jsontime3").Ordinal)
        End If
        If dt.Columns.Contains("jsontime4") Then
            importsystemvariables.jsontime4 = dt.Rows(0)(dt.Columns("jsontime4").Ordinal)
        End If
        If dt.Columns.Contains("day1t") Then
            ' day1t to day7t fill fields separate from day1 to day7, so importing one set does not
            ' affect the other.
            importsystemvariables.day1t = dt.Rows(0)(dt.Columns("day1t").Ordinal)
        End If
        If dt.Columns.Contains("day2t") Then
            importsystemvariables.day2t = dt.Rows(0)(dt.Columns("day2t").Ordinal)
        End If
        If dt.Columns.Contains("day3t") Then
            importsystemvariables.day3t = dt.Rows(0)(dt.Columns("day3t").Ordinal)
        End If
        If dt.Columns.Contains("day4t") Then
            importsystemvariables.day4t = dt.Rows(0)(dt.Columns("day4t").Ordinal)
        End If
        If dt.Columns.Contains("day5t") Then
            importsystemvariables.day5t = dt.Rows(0)(dt.Columns("day5t").Ordinal)
        End If
        If dt.Columns.Contains("day6t") Then
            importsystemvariables.day6t = dt.Rows(0)(dt.Columns("day6t").Ordinal)
        End If
        If dt.Columns.Contains("day7t") Then
            importsystemvariables.day7t = dt.Rows(0)(dt.Columns("day7t").Ordinal)
        End If
        If dt.Columns.Contains("criteria1on") Then
            ' The criteria settings are numbered 1 to 15, but not every number has every part.
            ' Sets 1 to 4 and 7 to 10 have on, market, operator and odds; 5 and 11 have market and
            ' split; 6 and 12 have nobet.
            importsystemvariables.criteria1on = dt.Rows(0)(dt.Columns("criteria1on").Ordinal)
        End If
        If dt.Columns.Contains("criteria1market") Then
            importsystemvariables.criteria1market = dt.Rows(0)(dt.Columns("criteria1market").Ordinal)
        End If
        If dt.Columns.Contains("criteria1operator") Then
            importsystemvariables.criteria1operator = dt.Rows(0)(dt.Columns("criteria1operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria1odds") Then
            importsystemvariables.criteria1odds = dt.Rows(0)(dt.Columns("criteria1odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria2on") Then
            importsystemvariables.criteria2on = dt.Rows(0)(dt.Columns("criteria2on").Ordinal)
        End If
        If dt.Columns.Contains("criteria2market") Then
            importsystemvariables.criteria2market = dt.Rows(0)(dt.Columns("criteria2market").Ordinal)
        End If
        If dt.Columns.Contains("criteria2operator") Then
            importsystemvariables.criteria2operator = dt.Rows(0)(dt.Columns("criteria2operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria2odds") Then
            importsystemvariables.criteria2odds = dt.Rows(0)(dt.Columns("criteria2odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria3on") Then
            importsystemvariables.criteria3on = dt.Rows(0)(dt.Columns("criteria3on").Ordinal)
        End If
        If dt.Columns.Contains("criteria3market") Then
            importsystemvariables.criteria3market = dt.Rows(0)(dt.Columns("criteria3market").Ordinal)
        End If
        If dt.Columns.Contains("criteria3operator") Then
            importsystemvariables.criteria3operator = dt.Rows(0)(dt.Columns("criteria3operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria3odds") Then
            importsystemvariables.criteria3odds = dt.Rows(0)(dt.Columns("criteria3odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria4on") Then
            importsystemvariables.criteria4on = dt.Rows(0)(dt.Columns("criteria4on").Ordinal)
        End If
        If dt.Columns.Contains("criteria4market") Then
            importsystemvariables.criteria4market = dt.Rows(0)(dt.Columns("criteria4market").Ordinal)
        End If
        If dt.Columns.Contains("criteria4operator") Then
            importsystemvariables.criteria4operator = dt.Rows(0)(dt.Columns("criteria4operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria4odds") Then
            importsystemvariables.criteria4odds = dt.Rows(0)(dt.Columns("criteria4odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria5market") Then
            ' criteria5 has only market and split columns, with no on flag, unlike criteria11,
            ' which also reads criteria11on further down.
            importsystemvariables.criteria5market = dt.Rows(0)(dt.Columns("criteria5market").Ordinal)
        End If
        If dt.Columns.Contains("criteria5split") Then
            importsystemvariables.criteria5split = dt.Rows(0)(dt.Columns("criteria5split").Ordinal)
        End If
        If dt.Columns.Contains("criteria6nobet") Then
            ' criteria6nobet is the only criteria6 column read.
            importsystemvariables.criteria6nobet = dt.Rows(0)(dt.Columns("criteria6nobet").Ordinal)
        End If
        If dt.Columns.Contains("criteria7on") Then
            ' Sets 7 to 10 repeat the on, market, operator and odds layout of sets 1 to 4.
            importsystemvariables.criteria7on = dt.Rows(0)(dt.Columns("criteria7on").Ordinal)
        End If
        If dt.Columns.Contains("criteria7market") Then
            importsystemvariables.criteria7market = dt.Rows(0)(dt.Columns("criteria7market").Ordinal)
        End If
        If dt.Columns.Contains("criteria7operator") Then
            importsystemvariables.criteria7operator = dt.Rows(0)(dt.Columns("criteria7operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria7odds") Then
            importsystemvariables.criteria7odds = dt.Rows(0)(dt.Columns("criteria7odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria8on") Then
            importsystemvariables.criteria8on = dt.Rows(0)(dt.Columns("criteria8on").Ordinal)
        End If
        If dt.Columns.Contains("criteria8market") Then
            importsystemvariables.criteria8market = dt.Rows(0)(dt.Columns("criteria8market").Ordinal)
        End If
        If dt.Columns.Contains("criteria8operator") Then
            importsystemvariables.criteria8operator = dt.Rows(0)(dt.Columns("criteria8operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria8odds") Then
            importsystemvariables.criteria8odds = dt.Rows(0)(dt.Columns("criteria8odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria9on") Then
            importsystemvariables.criteria9on = dt.Rows(0)(dt.Columns("criteria9on").Ordinal)
        End If
        If dt.Columns.Contains("criteria9market") Then
            importsystemvariables.criteria9market = dt.Rows(0)(dt.Columns("criteria9market").Ordinal)
        End If
        If dt.Columns.Contains("criteria9operator") Then
            importsystemvariables.criteria9operator = dt.Rows(0)(dt.Columns("criteria9operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria9odds") Then
            importsystemvariables.criteria9odds = dt.Rows(0)(dt.Columns("criteria9odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria10on") Then
            importsystemvariables.criteria10on = dt.Rows(0)(dt.Columns("criteria10on").Ordinal)
        End If
        If dt.Columns.Contains("criteria10market") Then
            importsystemvariables.criteria10market = dt.Rows(0)(dt.Columns("criteria10market").Ordinal)
        End If
        If dt.Columns.Contains("criteria10operator") Then
            importsystemvariables.criteria10operator = dt.Rows(0)(dt.Columns("criteria10operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria10odds") Then
            importsystemvariables.criteria10odds = dt.Rows(0)(dt.Columns("criteria10odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria11market") Then
            ' criteria11market and criteria11split match set 5's layout. criteria11on and
            ' criteria12on are read a few blocks later, and since each block writes its own field,
            ' that order does not change the result.
            importsystemvariables.criteria11market = dt.Rows(0)(dt.Columns("criteria11market").Ordinal)
        End If
        If dt.Columns.Contains("criteria11split") Then
            importsystemvariables.criteria11split = dt.Rows(0)(dt.Columns("criteria11split").Ordinal)
        End If
        If dt.Columns.Contains("criteria12nobet") Then
            importsystemvariables.criteria12nobet = dt.Rows(0)(dt.Columns("criteria12nobet").Ordinal)
        End If
        If dt.Columns.Contains("crtieria13market") Then
            ' Both the check and the field are spelled crtieria13market. A header spelled
            ' criteria13market would not match this check and would be ignored.
            importsystemvariables.crtieria13market = dt.Rows(0)(dt.Columns("crtieria13market").Ordinal)
        End If
        If dt.Columns.Contains("criteria11on") Then
            ' criteria11on is read after criteria12nobet and crtieria13market. Each block writes a
            ' distinct field, so the order has no effect on the outcome.
            importsystemvariables.criteria11on = dt.Rows(0)(dt.Columns("criteria11on").Ordinal)
        End If
        If dt.Columns.Contains("criteria12on") Then
            importsystemvariables.criteria12on = dt.Rows(0)(dt.Columns("criteria12on").Ordinal)
        End If
        If dt.Columns.Contains("criteria14market") Then
            ' Sets 14 and 15 are read as market, market, operator, operator, odds, odds,
            ' alternating between the two sets rather than finishing one before the next.
            importsystemvariables.criteria14market = dt.Rows(0)(dt.Columns("criteria14market").Ordinal)
        End If
        If dt.Columns.Contains("criteria15market") Then
            importsystemvariables.criteria15market = dt.Rows(0)(dt.Columns("criteria15market").Ordinal)
        End If
        If dt.Columns.Contains("criteria14operator") Then
            importsystemvariables.criteria14operator = dt.Rows(0)(dt.Columns("criteria14operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria15operator") Then
            importsystemvariables.criteria15operator = dt.Rows(0)(dt.Columns("criteria15operator").Ordinal)
        End If
        If dt.Columns.Contains("criteria14odds") Then
            importsystemvariables.criteria14odds = dt.Rows(0)(dt.Columns("criteria14odds").Ordinal)
        End If
        If dt.Columns.Contains("criteria15odds") Then
            importsystemvariables.criteria15odds = dt.Rows(0)(dt.Columns("criteria15odds").Ordinal)
        End If
        If dt.Columns.Contains("singlebetcheck") Then
            ' singlebetcheck and multibetscheck are independent columns. Both can be imported as
            ' set, since nothing here makes them exclusive.
            importsystemvariables.singlebetcheck = dt.Rows(0)(dt.Columns("singlebetcheck").Ordinal)
        End If
        If dt.Columns.Contains("multibetscheck") Then
            importsystemvariables.multibetscheck = dt.Rows(0)(dt.Columns("multibetscheck").Ordinal)
        End If
        If dt.Columns.Contains("multicheck1") Then
            ' multicheck1/multicheck2 with multimin, multiminodds, multiminequal and
            ' multiminequalodds form the first multi group. multicheck3/multicheck4 with the
            ' columns ending in 2 form the second.
            importsystemvariables.multicheck1 = dt.Rows(0)(dt.Columns("multicheck1").Ordinal)
        End If
        If dt.Columns.Contains("multicheck2") Then
            importsystemvariables.multicheck2 = dt.Rows(0)(dt.Columns("multicheck2").Ordinal)
        End If
        If dt.Columns.Contains("multimin") Then
            importsystemvariables.multimin = dt.Rows(0)(dt.Columns("multimin").Ordinal)
        End If
        If dt.Columns.Contains("multiminodds") Then
            importsystemvariables.multiminodds = dt.Rows(0)(dt.Columns("multiminodds").Ordinal)
        End If
        If dt.Columns.Contains("multiminequal") Then
            importsystemvariables.multiminequal = dt.Rows(0)(dt.Columns("multiminequal").Ordinal)
        End If
        If dt.Columns.Contains("multiminequalodds") Then
            importsystemvariables.multiminequalodds = dt.Rows(0)(dt.Columns("multiminequalodds").Ordinal)
        End If
        If dt.Columns.Contains("multicheck3") Then
            ' The second multi group uses check numbers 3 and 4 but value suffix 2, so multicheck3
            ' goes with multimin2, not with a multimin3.
            importsystemvariables.multicheck3 = dt.Rows(0)(dt.Columns("multicheck3").Ordinal)
        End If
        If dt.Columns.Contains("multicheck4") Then
            importsystemvariables.multicheck4 = dt.Rows(0)(dt.Columns("multicheck4").Ordinal)
        End If
        If dt.Columns.Contains("multimin2") Then
            importsystemvariables.multimin2 = dt.Rows(0)(dt.Columns("multimin2").Ordinal)
        End If
        If dt.Columns.Contains("multiminodds2") Then
            importsystemvariables.multiminodds2 = dt.Rows(0)(dt.Columns("multiminodds2").Ordinal)
        End If
        If dt.Columns.Contains("multiminequal2") Then
            importsystemvariables.multiminequal2 = dt.Rows(0)(dt.Columns("multiminequal2").Ordinal)
        End If
        If dt.Columns.Contains("multiminequalodds2") Then
            importsystemvariables.multiminequalodds2 = dt.Rows(0)(dt.Columns("multiminequalodds2").Ordinal)
        End If
        If dt.Columns.Contains("multidutch") Then
            ' multidutch, multinobet and multidosingleoptions fill the fields of the same name.
            importsystemvariables.multidutch = dt.Rows(0)(dt.Columns("multidutch").Ordinal)
        End If
        If dt.Columns.Contains("multinobet") Then
            importsystemvariables.multinobet = dt.Rows(0)(dt.Columns("multinobet").Ordinal)
        End If
        If dt.Columns.Contains("multidosingleoptions") Then
            importsystemvariables.multidosingleoptions = dt.Rows(0)(dt.Columns("multidosingleoptions").Ordinal)
        End If
        If dt.Columns.Contains("multisinglecheck1") Then
            ' The multisingle columns come in three blocks. Block 1 uses check, market, op and
            ' odds suffixes 1 and 2 plus domarket1 and nobet1; blocks 2 and 3 use suffixes 3–4 and
            ' 5–6 with domarket and nobet 2 and 3.
            importsystemvariables.multisinglecheck1 = dt.Rows(0)(dt.Columns("multisinglecheck1").Ordinal)
        End If
        If dt.Columns.Contains("multisinglecheck2") Then
            importsystemvariables.multisinglecheck2 = dt.Rows(0)(dt.Columns("multisinglecheck2").Ordinal)
        End If
        If dt.Columns.Contains("multisinglemarket1") Then
            importsystemvariables.multisinglemarket1 = dt.Rows(0)(dt.Columns("multisinglemarket1").Ordinal)
        End If
        If dt.Columns.Contains("multisinglemarket2") Then
            importsystemvariables.multisinglemarket2 = dt.Rows(0)(dt.Columns("multisinglemarket2").Ordinal)
        End If
        If dt.Columns.Contains("multisingleop1") Then
            importsystemvariables.multisingleop1 = dt.Rows(0)(dt.Columns("multisingleop1").Ordinal)
        End If
        If dt.Columns.Contains("multisingleop2") Then
            importsystemvariables.multisingleop2 = dt.Rows(0)(dt.Columns("multisingleop2").Ordinal)
        End If
        If dt.Columns.Contains("multisingleodds1") Then
            importsystemvariables.multisingleodds1 = dt.Rows(0)(dt.Columns("multisingleodds1").Ordinal)
        End If
        If dt.Columns.Contains("multisingleodds2") Then
            importsystemvariables.multisingleodds2 = dt.Rows(0)(dt.Columns("multisingleodds2").Ordinal)
        End If
        If dt.Columns.Contains("multisingledomarket1") Then
            ' multisingledomarket1 and multisinglenobet1 close the first block. Their suffix 1
            ' lines up with the block number, not with the check numbering.
            importsystemvariables.multisingledomarket1 = dt.Rows(0)(dt.Columns("multisingledomarket1").Ordinal)
        End If
        If dt.Columns.Contains("multisinglenobet1") Then
            importsystemvariables.multisinglenobet1 = dt.Rows(0)(dt.Columns("multisinglenobet1").Ordinal)
        End If
        If dt.Columns.Contains("multisinglecheck3") Then
            ' The second block's check, market, op and odds suffixes are 3 and 4, and its domarket
            ' and nobet suffix is 2.
            importsystemvariables.multisinglecheck3 = dt.Rows(0)(dt.Columns("multisinglecheck3").Ordinal)
        End If
        If dt.Columns.Contains("multisinglecheck4") Then
            importsystemvariables.multisinglecheck4 = dt.Rows(0)(dt.Columns("multisinglecheck4").Ordinal)
        End If
        If dt.Columns.Contains("multisinglemarket3") Then
            importsystemvariables.multisinglemarket3 = dt.Rows(0)(dt.Columns("multisinglemarket3").Ordinal)
        End If
        If dt.Columns.Contains("multisinglemarket4") Then
            importsystemvariables.multisinglemarket4 = dt.Rows(0)(dt.Columns("multisinglemarket4").Ordinal)
        End If
        If dt.Columns.Contains("multisingleop3") Then
            importsystemvariables.multisingleop3 = dt.Rows(0)(dt.Columns("multisingleop3").Ordinal)
        End If
        If dt.Columns.Contains("multisingleop4") Then
            importsystemvariables.multisingleop4 = dt.Rows(0)(dt.Columns("multisingleop4").Ordinal)
        End If
        If dt.Columns.Contains("multisingleodds3") Then
            importsystemvariables.multisingleodds3 = dt.Rows(0)(dt.Columns("multisingleodds3").Ordinal)
        End If
        If dt.Columns.Contains("multisingleodds4") Then
            importsystemvariables.multisingleodds4 = dt.Rows(0)(dt.Columns("multisingleodds4").Ordinal)
        End If
        If dt.Columns.Contains("multisingledomarket2") Then
            importsystemvariables.multisingledomarket2 = dt.Rows(0)(dt.Columns("multisingledomarket2").Ordinal)
        End If
        If dt.Columns.Contains("multisinglenobet2") Then
            importsystemvariables.multisinglenobet2 = dt.Rows(0)(dt.Columns("multisinglenobet2").Ordinal)
        End If
        If dt.Columns.Contains("multisinglecheck5") Then
            ' The third block's check, market, op and odds suffixes are 5 and 6, and its domarket
            ' and nobet suffix is 3.
            importsystemvariables.multisinglecheck5 = dt.Rows(0)(dt.Columns("multisinglecheck5").Ordinal)
        End If
        If dt.Columns.Contains("multisinglecheck6") Then
            importsystemvariables.multisinglecheck6 = dt.Rows(0)(dt.Columns("multisinglecheck6").Ordinal)
        End If
        If dt.Columns.Contains("multisinglemarket5") Then
            importsystemvariables.multisinglemarket5 = dt.Rows(0)(dt.Columns("multisinglemarket5").Ordinal)
        End If
        If dt.Columns.Contains("multisinglemarket6") Then
            importsystemvariables.multisinglemarket6 = dt.Rows(0)(dt.Columns("multisinglemarket6").Ordinal)
        End If
        If dt.Columns.Contains("multisingleop5") Then
            importsystemvariables.multisingleop5 = dt.Rows(0)(dt.Columns("multisingleop5").Ordinal)
        End If
        If dt.Columns.Contains("multisingleop6") Then
            importsystemvariables.multisingleop6 = dt.Rows(0)(dt.Columns("multisingleop6").Ordinal)
        End If
        If dt.Columns.Contains("multisingleodds5") Then
            importsystemvariables.multisingleodds5 = dt.Rows(0)(dt.Columns("multisingleodds5").Ordinal)
        End If
        If dt.Columns.Contains("multisingleodds6") Then
            importsystemvariables.multisingleodds6 = dt.Rows(0)(dt.Columns("multisingleodds6").Ordinal)
        End If
        If dt.Columns.Contains("multisingledomarket3") Then
            importsystemvariables.multisingledomarket3 = dt.Rows(0)(dt.Columns("multisingledomarket3").Ordinal)
        End If
        If dt.Columns.Contains("multisinglenobet3") Then
            importsystemvariables.multisinglenobet3 = dt.Rows(0)(dt.Columns("multisinglenobet3").Ordinal)
        End If
        If dt.Columns.Contains("multicheck100") Then
            ' multicheck100 and multicheck101 are read like any other flag. Their numbering is
            ' separate from multicheck1 to multicheck4.
            importsystemvariables.multicheck100 = dt.Rows(0)(dt.Columns("multicheck100").Ordinal)
        End If
        If dt.Columns.Contains("multicheck101") Then
            importsystemvariables.multicheck101 = dt.Rows(0)(dt.Columns("multicheck101").Ordinal)
        End If
        If dt.Columns.Contains("multiselections1") Then
            ' multiselections1/multiselections2 and their v columns are four independent columns.
            importsystemvariables.multiselections1 = dt.Rows(0)(dt.Columns("multiselections1").Ordinal)
        End If
        If dt.Columns.Contains("multiselections2") Then
            importsystemvariables.multiselections2 = dt.Rows(0)(dt.Columns("multiselections2").Ordinal)
        End If
        If dt.Columns.Contains("multiselections1v") Then
            importsystemvariables.multiselections1v = dt.Rows(0)(dt.Columns("multiselections1v").Ordinal)
        End If
        If dt.Columns.Contains("multiselections2v") Then
            importsystemvariables.multiselections2v = dt.Rows(0)(dt.Columns("multiselections2v").Ordinal)
        End If
        If dt.Columns.Contains("sel1on2c") Then
            ' Each of sel1 to sel4 reads the same 17 columns: on2c, market1v–2v, op1v–2v,
            ' odds1v–2v, place1v–2v, on4c, market3v–4v, op3v–4v, odds3v–4v and place3v. Together
            ' with sel5placev, that makes 69 optional columns for this group.
            importsystemvariables.sel1on2c = dt.Rows(0)(dt.Columns("sel1on2c").Ordinal)
        End If
        If dt.Columns.Contains("sel1market1v") Then
            importsystemvariables.sel1market1v = dt.Rows(0)(dt.Columns("sel1market1v").Ordinal)
        End If
        If dt.Columns.Contains("sel1market2v") Then
            importsystemvariables.sel1market2v = dt.Rows(0)(dt.Columns("sel1market2v").Ordinal)
        End If
        If dt.Columns.Contains("sel1op1v") Then
            importsystemvariables.sel1op1v = dt.Rows(0)(dt.Columns("sel1op1v").Ordinal)
        End If
        If dt.Columns.Contains("sel1op2v") Then
            importsystemvariables.sel1op2v = dt.Rows(0)(dt.Columns("sel1op2v").Ordinal)
        End If
        If dt.Columns.Contains("sel1odds1v") Then
            importsystemvariables.sel1odds1v = dt.Rows(0)(dt.Columns("sel1odds1v").Ordinal)
        End If
        If dt.Columns.Contains("sel1odds2v") Then
            importsystemvariables.sel1odds2v = dt.Rows(0)(dt.Columns("sel1odds2v").Ordinal)
        End If
        If dt.Columns.Contains("sel1place1v") Then
            importsystemvariables.sel1place1v = dt.Rows(0)(dt.Columns("sel1place1v").Ordinal)
        End If
        If dt.Columns.Contains("sel1place2v") Then
            importsystemvariables.sel1place2v = dt.Rows(0)(dt.Columns("sel1place2v").Ordinal)
        End If
        If dt.Columns.Contains("sel1on4c") Then
            ' sel1on4c starts the second half of selection 1. Its place column stops at place3v,
            ' with no place4v read for any selection.
            importsystemvariables.sel1on4c = dt.Rows(0)(dt.Columns("sel1on4c").Ordinal)
        End If
        If dt.Columns.Contains("sel1market3v") Then
            importsystemvariables.sel1market3v = dt.Rows(0)(dt.Columns("sel1market3v").Ordinal)
        End If
        If dt.Columns.Contains("sel1market4v") Then
            importsystemvariables.sel1market4v = dt.Rows(0)(dt.Columns("sel1market4v").Ordinal)
        End If
        If dt.Columns.Contains("sel1op3v") Then
            importsystemvariables.sel1op3v = dt.Rows(0)(dt.Columns("sel1op3v").Ordinal)
        End If
        If dt.Columns.Contains("sel1op4v") Then
            importsystemvariables.sel1op4v = dt.Rows(0)(dt.Columns("sel1op4v").Ordinal)
        End If
        If dt.Columns.Contains("sel1odds3v") Then
            importsystemvariables.sel1odds3v = dt.Rows(0)(dt.Columns("sel1odds3v").Ordinal)
        End If
        If dt.Columns.Contains("sel1odds4v") Then
            importsystemvariables.sel1odds4v = dt.Rows(0)(dt.Columns("sel1odds4v").Ordinal)
        End If
        If dt.Columns.Contains("sel1place3v") Then
            importsystemvariables.sel1place3v = dt.Rows(0)(dt.Columns("sel1place3v").Ordinal)
        End If
        If dt.Columns.Contains("sel2on2c") Then
            ' Selection 2 repeats selection 1's 17-column layout with the sel2 prefix.
            importsystemvariables.sel2on2c = dt.Rows(0)(dt.Columns("sel2on2c").Ordinal)
        End If
        If dt.Columns.Contains("sel2market1v") Then
            importsystemvariables.sel2market1v = dt.Rows(0)(dt.Columns("sel2market1v").Ordinal)
        End If
        If dt.Columns.Contains("sel2market2v") Then
            importsystemvariables.sel2market2v = dt.Rows(0)(dt.Columns("sel2market2v").Ordinal)
        End If
        If dt.Columns.Contains("sel2op1v") Then
            importsystemvariables.sel2op1v = dt.Rows(0)(dt.Columns("sel2op1v").Ordinal)
        End If
        If dt.Columns.Contains("sel2op2v") Then
            importsystemvariables.sel2op2v = dt.Rows(0)(dt.Columns("sel2op2v").Ordinal)
        End If
        If dt.Columns.Contains("sel2odds1v") Then
            importsystemvariables.sel2odds1v = dt.Rows(0)(dt.Columns("sel2odds1v").Ordinal)
        End If
        If dt.Columns.Contains("sel2odds2v") Then
            importsystemvariables.sel2odds2v = dt.Rows(0)(dt.Columns("sel2odds2v").Ordinal)
        End If
        If dt.Columns.Contains("sel2place1v") Then
            importsystemvariables.sel2place1v = dt.Rows(0)(dt.Columns("sel2place1v").Ordinal)
        End If
        If dt.Columns.Contains("sel2place2v") Then
            importsystemvariables.sel2place2v = dt.Rows(0)(dt.Columns("sel2place2v").Ordinal)
        End If
        If dt.Columns.Contains("sel2on4c") Then
            importsystemvariables.sel2on4c = dt.Rows(0)(dt.Columns("sel2on4c").Ordinal)
        End If
        If dt.Columns.Contains("sel2market3v") Then
            importsystemvariables.sel2market3v = dt.Rows(0)(dt.Columns("sel2market3v").Ordinal)
        End If
        If dt.Columns.Contains("sel2market4v") Then
            importsystemvariables.sel2market4v = dt.Rows(0)(dt.Columns("sel2market4v").Ordinal)
        End If
        If dt.Columns.Contains("sel2op3v") Then
            importsystemvariables.sel2op3v = dt.Rows(0)(dt.Columns("sel2op3v").Ordinal)
        End If
        If dt.Columns.Contains("sel2op4v") Then
            importsystemvariables.sel2op4v = dt.Rows(0)(dt.Columns("sel2op4v").Ordinal)
        End If
        If dt.Columns.Contains("sel2odds3v") Then
            importsystemvariables.sel2odds3v = dt.Rows(0)(dt.Columns("sel2odds3v").Ordinal)
        End If
        If dt.Columns.Contains("sel2odds4v") Then
            importsystemvariables.sel2odds4v = dt.Rows(0)(dt.Columns("sel2odds4v").Ordinal)
        End If
        If dt.Columns.Contains("sel2place3v") Then
            importsystemvariables.sel2place3v = dt.Rows(0)(dt.Columns("sel2place3v").Ordinal)
        End If
        If dt.Columns.Contains("sel3on2c") Then
            ' Selection 3 repeats the same layout with the sel3 prefix.
            importsystemvariables.sel3on2c = dt.Rows(0)(dt.Columns("sel3on2c").Ordinal)
        End If
        If dt.Columns.Contains("sel3market1v") Then
            importsystemvariables.sel3market1v = dt.Rows(0)(dt.Columns("sel3market1v").Ordinal)
        End If
        If dt.Columns.Contains("sel3market2v") Then
            importsystemvariables.sel3market2v = dt.Rows(0)(dt.Columns("sel3market2v").Ordinal)
        End If
        If dt.Columns.Contains("sel3op1v") Then
            importsystemvariables.sel3op1v = dt.Rows(0)(dt.Columns("sel3op1v").Ordinal)
        End If
        If dt.Columns.Contains("sel3op2v") Then
            importsystemvariables.sel3op2v = dt.Rows(0)(dt.Columns("sel3op2v").Ordinal)
        End If
        If dt.Columns.Contains("sel3odds1v") Then
            importsystemvariables.sel3odds1v = dt.Rows(0)(dt.Columns("sel3odds1v").Ordinal)
        End If
        If dt.Columns.Contains("sel3odds2v") Then
            importsystemvariables.sel3odds2v = dt.Rows(0)(dt.Columns("sel3odds2v").Ordinal)
        End If
        If dt.Columns.Contains("sel3place1v") Then
            importsystemvariables.sel3place1v = dt.Rows(0)(dt.Columns("sel3place1v").Ordinal)
        End If
        If dt.Columns.Contains("sel3place2v") Then
            importsystemvariables.sel3place2v = dt.Rows(0)(dt.Columns("sel3place2v").Ordinal)
        End If
        If dt.Columns.Contains("sel3on4c") Then
            importsystemvariables.sel3on4c = dt.Rows(0)(dt.Columns("sel3on4c").Ordinal)
        End If
        If dt.Columns.Contains("sel3market3v") Then
            importsystemvariables.sel3market3v = dt.Rows(0)(dt.Columns("sel3market3v").Ordinal)
        End If
        If dt.Columns.Contains("sel3market4v") Then
            importsystemvariables.sel3market4v = dt.Rows(0)(dt.Columns("sel3market4v").Ordinal)
        End If
        If dt.Columns.Contains("sel3op3v") Then
            importsystemvariables.sel3op3v = dt.Rows(0)(dt.Columns("sel3op3v").Ordinal)
        End If
        If dt.Columns.Contains("sel3op4v") Then
            importsystemvariables.sel3op4v = dt.Rows(0)(dt.Columns("sel3op4v").Ordinal)
        End If
        If dt.Columns.Contains("sel3odds3v") Then
            importsystemvariables.sel3odds3v = dt.Rows(0)(dt.Columns("sel3odds3v").Ordinal)
        End If
        If dt.Columns.Contains("sel3odds4v") Then
            importsystemvariables.sel3odds4v = dt.Rows(0)(dt.Columns("sel3odds4v").Ordinal)
        End If
        If dt.Columns.Contains("sel3place3v") Then
            importsystemvariables.sel3place3v = dt.Rows(0)(dt.Columns("sel3place3v").Ordinal)
        End If
        If dt.Columns.Contains("sel4on2c") Then
            ' Selection 4 repeats the same layout with the sel4 prefix.
            importsystemvariables.sel4on2c = dt.Rows(0)(dt.Columns("sel4on2c").Ordinal)
        End If
        If dt.Columns.Contains("sel4market1v") Then
            importsystemvariables.sel4market1v = dt.Rows(0)(dt.Columns("sel4market1v").Ordinal)
        End If
        If dt.Columns.Contains("sel4market2v") Then
            importsystemvariables.sel4market2v = dt.Rows(0)(dt.Columns("sel4market2v").Ordinal)
        End If
        If dt.Columns.Contains("sel4op1v") Then
            importsystemvariables.sel4op1v = dt.Rows(0)(dt.Columns("sel4op1v").Ordinal)
        End If
        If dt.Columns.Contains("sel4op2v") Then
            importsystemvariables.sel4op2v = dt.Rows(0)(dt.Columns("sel4op2v").Ordinal)
        End If
        If dt.Columns.Contains("sel4odds1v") Then
            importsystemvariables.sel4odds1v = dt.Rows(0)(dt.Columns("sel4odds1v").Ordinal)
        End If
        If dt.Columns.Contains("sel4odds2v") Then
            importsystemvariables.sel4odds2v = dt.Rows(0)(dt.Columns("sel4odds2v").Ordinal)
        End If
        If dt.Columns.Contains("sel4place1v") Then
            importsystemvariables.sel4place1v = dt.Rows(0)(dt.Columns("sel4place1v").Ordinal)
        End If
        If dt.Columns.Contains("sel4place2v") Then
            importsystemvariables.sel4place2v = dt.Rows(0)(dt.Columns("sel4place2v").Ordinal)
        End If
        If dt.Columns.Contains("sel4on4c") Then
            importsystemvariables.sel4on4c = dt.Rows(0)(dt.Columns("sel4on4c").Ordinal)
        End If
        If dt.Columns.Contains("sel4market3v") Then
            importsystemvariables.sel4market3v = dt.Rows(0)(dt.Columns("sel4market3v").Ordinal)
        End If
        If dt.Columns.Contains("sel4market4v") Then
            importsystemvariables.sel4market4v = dt.Rows(0)(dt.Columns("sel4market4v").Ordinal)
        End If
        If dt.Columns.Contains("sel4op3v") Then
            importsystemvariables.sel4op3v = dt.Rows(0)(dt.Columns("sel4op3v").Ordinal)
        End If
        If dt.Columns.Contains("sel4op4v") Then
            importsystemvariables.sel4op4v = dt.Rows(0)(dt.Columns("sel4op4v").Ordinal)
        End If
        If dt.Columns.Contains("sel4odds3v") Then
            importsystemvariables.sel4odds3v = dt.Rows(0)(dt.Columns("sel4odds3v").Ordinal)
        End If
        If dt.Columns.Contains("sel4odds4v") Then
            importsystemvariables.sel4odds4v = dt.Rows(0)(dt.Columns("sel4odds4v").Ordinal)
        End If
        If dt.Columns.Contains("sel4place3v") Then
            importsystemvariables.sel4place3v = dt.Rows(0)(dt.Columns("sel4place3v").Ordinal)
        End If
        If dt.Columns.Contains("sel5placev") Then
            ' sel5placev is the only sel5 column read.
            importsystemvariables.sel5placev = dt.Rows(0)(dt.Columns("sel5placev").Ordinal)
        End If
        If dt.Columns.Contains("override1") Then
            ' override1 to override10 are ten independent columns with matching field names.
            importsystemvariables.override1 = dt.Rows(0)(dt.Columns("override1").Ordinal)
        End If
        If dt.Columns.Contains("override2") Then
            importsystemvariables.override2 = dt.Rows(0)(dt.Columns("override2").Ordinal)
        End If
        If dt.Columns.Contains("override3") Then
            importsystemvariables.override3 = dt.Rows(0)(dt.Columns("override3").Ordinal)
        End If
        If dt.Columns.Contains("override4") Then
            importsystemvariables.override4 = dt.Rows(0)(dt.Columns("override4").Ordinal)
        End If
        If dt.Columns.Contains("override5") Then
            importsystemvariables.override5 = dt.Rows(0)(dt.Columns("override5").Ordinal)
        End If
        If dt.Columns.Contains("override6") Then
            importsystemvariables.override6 = dt.Rows(0)(dt.Columns("override6").Ordinal)
        End If
        If dt.Columns.Contains("override7") Then
            importsystemvariables.override7 = dt.Rows(0)(dt.Columns("override7").Ordinal)
        End If
        If dt.Columns.Contains("override8") Then
            importsystemvariables.override8 = dt.Rows(0)(dt.Columns("override8").Ordinal)
        End If
        If dt.Columns.Contains("override9") Then
            importsystemvariables.override9 = dt.Rows(0)(dt.Columns("override9").Ordinal)
        End If
        If dt.Columns.Contains("override10") Then
            importsystemvariables.override10 = dt.Rows(0)(dt.Columns("override10").Ordinal)
        End If
        If dt.Columns.Contains("laylevelstart") Then
            ' laylevelstart, laylevelper and laylevelrecalc open the lay settings. From here to
            ' the end of the column blocks, most fields carry a lay prefix even where the column
            ' does not.
            importsystemvariables.laylevelstart = dt.Rows(0)(dt.Columns("laylevelstart").Ordinal)
        End If
        If dt.Columns.Contains("laylevelper") Then
            importsystemvariables.laylevelper = dt.Rows(0)(dt.Columns("laylevelper").Ordinal)
        End If
        If dt.Columns.Contains("laylevelrecalc") Then
            importsystemvariables.laylevelrecalc = dt.Rows(0)(dt.Columns("laylevelrecalc").Ordinal)
        End If
        'laylevelratchet
        If dt.Columns.Contains("laylevelratchet") Then
            ' laylevelratchet, laylevelusenumberbets and laylevelnumberbets keep their names on
            ' both sides.
            importsystemvariables.laylevelratchet = dt.Rows(0)(dt.Columns("laylevelratchet").Ordinal)
        End If
        'laylevelusenumberbets
        If dt.Columns.Contains("laylevelusenumberbets") Then
            importsystemvariables.laylevelusenumberbets = dt.Rows(0)(dt.Columns("laylevelusenumberbets").Ordinal)
        End If
        'laylevelnumberbets
        If dt.Columns.Contains("laylevelnumberbets") Then
            importsystemvariables.laylevelnumberbets = dt.Rows(0)(dt.Columns("laylevelnumberbets").Ordinal)
        End If

        If dt.Columns.Contains("layperliability1") Then
            ' layperliability1 fills layperliabilitypercent.
            importsystemvariables.layperliabilitypercent = dt.Rows(0)(dt.Columns("layperliability1").Ordinal)
        End If

        If dt.Columns.Contains("layperliability2") Then
            ' layperliability2 fills layperliabilitybank.
            importsystemvariables.layperliabilitybank = dt.Rows(0)(dt.Columns("layperliability2").Ordinal)
        End If

        'layperliabratchet
        If dt.Columns.Contains("layperliabratch") Then
            ' The column is spelled layperliabratch and fills layperliabratchet. A header spelled
            ' like the field is still recognised: it does not equal the checked name, but this
            ' check never looks for it, so it is skipped.
            importsystemvariables.layperliabratchet = dt.Rows(0)(dt.Columns("layperliabratch").Ordinal)
        End If

        If dt.Columns.Contains("layperliabrecalc") Then
            ' layperliabrecalc, layperliabusenumberbets and layperliabnumberbets keep their names
            ' on the field side.
            importsystemvariables.layperliabrecalc = dt.Rows(0)(dt.Columns("layperliabrecalc").Ordinal)
        End If
        'layperliabusenumberbets
        If dt.Columns.Contains("layperliabusenumberbets") Then
            importsystemvariables.layperliabusenumberbets = dt.Rows(0)(dt.Columns("layperliabusenumberbets").Ordinal)
        End If
        'layperliabnumberbets
        If dt.Columns.Contains("layperliabnumberbets") Then
            importsystemvariables.layperliabnumberbets = dt.Rows(0)(dt.Columns("layperliabnumberbets").Ordinal)
        End If
        If dt.Columns.Contains("laymixstart") Then
            ' laymixstart has the same name on both sides, while the laymixed columns below map to
            ' differently named fields.
            importsystemvariables.laymixstart = dt.Rows(0)(dt.Columns("laymixstart").Ordinal)
        End If


        If dt.Columns.Contains("laymixed1") Then
            ' laymixed1 fills laymixedstakevalue.
            importsystemvariables.laymixedstakevalue = dt.Rows(0)(dt.Columns("laymixed1").Ordinal)
        End If
        If dt.Columns.Contains("laymixed2") Then
            ' laymixed2 fills laymixedliabvalue.
            importsystemvariables.laymixedliabvalue = dt.Rows(0)(dt.Columns("laymixed2").Ordinal)
        End If
        If dt.Columns.Contains("laymixed3") Then
            ' laymixed3 fills laymixedcutoffvalue.
            importsystemvariables.laymixedcutoffvalue = dt.Rows(0)(dt.Columns("laymixed3").Ordinal)
        End If
        If dt.Columns.Contains("laymixreverse") Then
            ' laymixreverse, without ed, fills laymixedreverse.
            importsystemvariables.laymixedreverse = dt.Rows(0)(dt.Columns("laymixreverse").Ordinal)
        End If
        'laymixedrecalc
        If dt.Columns.Contains("laymixedrecalc") Then
            ' laymixedrecalc, laymixedratchet, laymixedusenumberbets and laymixednumberbets keep
            ' their names on the field side.
            importsystemvariables.laymixedrecalc = dt.Rows(0)(dt.Columns("laymixedrecalc").Ordinal)
        End If
        'laymixedratchet
        If dt.Columns.Contains("laymixedratchet") Then
            importsystemvariables.laymixedratchet = dt.Rows(0)(dt.Columns("laymixedratchet").Ordinal)
        End If
        'laymixedusenumberbets
        If dt.Columns.Contains("laymixedusenumberbets") Then
            importsystemvariables.laymixedusenumberbets = dt.Rows(0)(dt.Columns("laymixedusenumberbets").Ordinal)
        End If
        'laymixednumberbets
        If dt.Columns.Contains("laymixednumberbets") Then
            importsystemvariables.laymixednumberbets = dt.Rows(0)(dt.Columns("laymixednumberbets").Ordinal)
        End If

        If dt.Columns.Contains("mariabands") Then
            ' The maria columns gain a lay prefix on the field side: mariabands fills
            ' laymariabands.
            importsystemvariables.laymariabands = dt.Rows(0)(dt.Columns("mariabands").Ordinal)
        End If
        If dt.Columns.Contains("mariastart") Then
            ' mariastart fills laymariabank.
            importsystemvariables.laymariabank = dt.Rows(0)(dt.Columns("mariastart").Ordinal)
        End If
        If dt.Columns.Contains("mariadays") Then
            ' mariadays fills laymariadaysbets.
            importsystemvariables.laymariadaysbets = dt.Rows(0)(dt.Columns("mariadays").Ordinal)
        End If
        If dt.Columns.Contains("marianewday") Then
            ' marianewday fills laymarianewday.
            importsystemvariables.laymarianewday = dt.Rows(0)(dt.Columns("marianewday").Ordinal)
        End If
        If dt.Columns.Contains("marial1") Then
            ' marial1 to marial6 fill laymarial1 to laymarial6, and mariap1 to mariap6 fill
            ' laymariap1 to laymariap6. They are read as l1–l3, p1–p3, l4–l6, p4–p6.
            importsystemvariables.laymarial1 = dt.Rows(0)(dt.Columns("marial1").Ordinal)
        End If
        If dt.Columns.Contains("marial2") Then
            importsystemvariables.laymarial2 = dt.Rows(0)(dt.Columns("marial2").Ordinal)
        End If
        If dt.Columns.Contains("marial3") Then
            importsystemvariables.laymarial3 = dt.Rows(0)(dt.Columns("marial3").Ordinal)
        End If
        If dt.Columns.Contains("mariap1") Then
            importsystemvariables.laymariap1 = dt.Rows(0)(dt.Columns("mariap1").Ordinal)
        End If
        If dt.Columns.Contains("mariap2") Then
            importsystemvariables.laymariap2 = dt.Rows(0)(dt.Columns("mariap2").Ordinal)
        End If
        If dt.Columns.Contains("mariap3") Then
            importsystemvariables.laymariap3 = dt.Rows(0)(dt.Columns("mariap3").Ordinal)
        End If
        If dt.Columns.Contains("marial4") Then
            importsystemvariables.laymarial4 = dt.Rows(0)(dt.Columns("marial4").Ordinal)
        End If
        If dt.Columns.Contains("marial5") Then
            importsystemvariables.laymarial5 = dt.Rows(0)(dt.Columns("marial5").Ordinal)
        End If
        If dt.Columns.Contains("marial6") Then
            importsystemvariables.laymarial6 = dt.Rows(0)(dt.Columns("marial6").Ordinal)
        End If
        If dt.Columns.Contains("mariap4") Then
            importsystemvariables.laymariap4 = dt.Rows(0)(dt.Columns("mariap4").Ordinal)
        End If
        If dt.Columns.Contains("mariap5") Then
            importsystemvariables.laymariap5 = dt.Rows(0)(dt.Columns("mariap5").Ordinal)
        End If
        If dt.Columns.Contains("mariap6") Then
            importsystemvariables.laymariap6 = dt.Rows(0)(dt.Columns("mariap6").Ordinal)
        End If
        If dt.Columns.Contains("marialiab") Then
            ' marialiab fills laymarialiab.
            importsystemvariables.laymarialiab = dt.Rows(0)(dt.Columns("marialiab").Ordinal)
        End If
        If dt.Columns.Contains("laygoffstart") Then
            ' The six laygoff columns fill the fields of the same name.
            importsystemvariables.laygoffstart = dt.Rows(0)(dt.Columns("laygoffstart").Ordinal)
        End If
        If dt.Columns.Contains("laygoffpercent") Then
            importsystemvariables.laygoffpercent = dt.Rows(0)(dt.Columns("laygoffpercent").Ordinal)
        End If
        If dt.Columns.Contains("laygoffswitch") Then
            importsystemvariables.laygoffswitch = dt.Rows(0)(dt.Columns("laygoffswitch").Ordinal)
        End If
        If dt.Columns.Contains("laygofflarge") Then
            importsystemvariables.laygofflarge = dt.Rows(0)(dt.Columns("laygofflarge").Ordinal)
        End If
        If dt.Columns.Contains("laygoffrecover") Then
            importsystemvariables.laygoffrecover = dt.Rows(0)(dt.Columns("laygoffrecover").Ordinal)
        End If
        If dt.Columns.Contains("laygoffcom") Then
            importsystemvariables.laygoffcom = dt.Rows(0)(dt.Columns("laygoffcom").Ordinal)
        End If


        If dt.Columns.Contains("layladderstart") Then
            ' layladderstart and layladderper keep their names.
            importsystemvariables.layladderstart = dt.Rows(0)(dt.Columns("layladderstart").Ordinal)
        End If

        If dt.Columns.Contains("layladderper") Then
            importsystemvariables.layladderper = dt.Rows(0)(dt.Columns("layladderper").Ordinal)
        End If

        If dt.Columns.Contains("layladder2") Then
            ' layladder2 fills layladdercutoff.
            importsystemvariables.layladdercutoff = dt.Rows(0)(dt.Columns("layladder2").Ordinal)
        End If

        If dt.Columns.Contains("layladderreccom") Then
            ' layladderreccom, layladderratchet and layladdertreatloss keep their names on the
            ' field side.
            importsystemvariables.layladderreccom = dt.Rows(0)(dt.Columns("layladderreccom").Ordinal)
        End If

        If dt.Columns.Contains("layladderratchet") Then
            importsystemvariables.layladderratchet = dt.Rows(0)(dt.Columns("layladderratchet").Ordinal)
        End If

        If dt.Columns.Contains("layladdertreatloss") Then
            importsystemvariables.layladdertreatloss = dt.Rows(0)(dt.Columns("layladdertreatloss").Ordinal)
        End If
        If dt.Columns.Contains("kellyliab") Then
            ' kellyliab fills laykellyliab, which is separate from the back-side kelly fields read
            ' earlier.
            importsystemvariables.laykellyliab = dt.Rows(0)(dt.Columns("kellyliab").Ordinal)
        End If
        If dt.Columns.Contains("laykelly1") Then
            ' laykelly1 fills laykellyexpected.
            importsystemvariables.laykellyexpected = dt.Rows(0)(dt.Columns("laykelly1").Ordinal)
        End If
        If dt.Columns.Contains("laykelly2") Then
            ' laykelly2 fills laykellydivisor.
            importsystemvariables.laykellydivisor = dt.Rows(0)(dt.Columns("laykelly2").Ordinal)
        End If
        If dt.Columns.Contains("laykelly3") Then
            ' laykelly3 fills laykellybank.
            importsystemvariables.laykellybank = dt.Rows(0)(dt.Columns("laykelly3").Ordinal)
        End If
        If dt.Columns.Contains("laykelly4") Then
            ' laykelly4 fills laykellyfixed.
            importsystemvariables.laykellyfixed = dt.Rows(0)(dt.Columns("laykelly4").Ordinal)
        End If
        If dt.Columns.Contains("lay14start") Then
            ' The four lay14 columns fill the fields of the same name.
            importsystemvariables.lay14start = dt.Rows(0)(dt.Columns("lay14start").Ordinal)
        End If
        If dt.Columns.Contains("lay14per") Then
            importsystemvariables.lay14per = dt.Rows(0)(dt.Columns("lay14per").Ordinal)
        End If
        If dt.Columns.Contains("lay14link") Then
            importsystemvariables.lay14link = dt.Rows(0)(dt.Columns("lay14link").Ordinal)
        End If
        If dt.Columns.Contains("lay14treatloss") Then
            importsystemvariables.lay14treatloss = dt.Rows(0)(dt.Columns("lay14treatloss").Ordinal)
        End If
        If dt.Columns.Contains("hipro3") Then
            ' hipro3 fills layhiprostartbank. No hipro1 or hipro2 column is read in this method.
            importsystemvariables.layhiprostartbank = dt.Rows(0)(dt.Columns("hipro3").Ordinal)
        End If
        If dt.Columns.Contains("hipro4") Then
            ' hipro4 fills layhipropercent.
            importsystemvariables.layhipropercent = dt.Rows(0)(dt.Columns("hipro4").Ordinal)
        End If
        If dt.Columns.Contains("hiprolink") Then
            ' hiprolink fills layhiprolink.
            importsystemvariables.layhiprolink = dt.Rows(0)(dt.Columns("hiprolink").Ordinal)
        End If
        If dt.Columns.Contains("hiprotreatloss") Then
            ' hiprotreatloss fills layhiprotreatloss.
            importsystemvariables.layhiprotreatloss = dt.Rows(0)(dt.Columns("hiprotreatloss").Ordinal)
        End If
        If dt.Columns.Contains("perrecstart") Then
            ' The perrec columns gain a lay prefix on the field side. There are two sets of nine
            ' (start, percent, amount, cycle, link, bets, com, initialstake, treatloss), one plain
            ' and one ending in liab, plus perrectype: 19 columns in all.
            importsystemvariables.layperrecstart = dt.Rows(0)(dt.Columns("perrecstart").Ordinal)
        End If
        If dt.Columns.Contains("perrecpercent") Then
            importsystemvariables.layperrecpercent = dt.Rows(0)(dt.Columns("perrecpercent").Ordinal)
        End If
        If dt.Columns.Contains("perrecamount") Then
            importsystemvariables.layperrecamount = dt.Rows(0)(dt.Columns("perrecamount").Ordinal)
        End If
        If dt.Columns.Contains("perreccycle") Then
            importsystemvariables.layperreccycle = dt.Rows(0)(dt.Columns("perreccycle").Ordinal)
        End If
        If dt.Columns.Contains("perreclink") Then
            importsystemvariables.layperreclink = dt.Rows(0)(dt.Columns("perreclink").Ordinal)
        End If
        If dt.Columns.Contains("perrecbets") Then
            importsystemvariables.layperrecbets = dt.Rows(0)(dt.Columns("perrecbets").Ordinal)
        End If
        If dt.Columns.Contains("perreccom") Then
            importsystemvariables.layperreccom = dt.Rows(0)(dt.Columns("perreccom").Ordinal)
        End If

        If dt.Columns.Contains("perrecinitialstake") Then
            ' perrecinitialstake fills layperrecinitialstake.
            importsystemvariables.layperrecinitialstake = dt.Rows(0)(dt.Columns("perrecinitialstake").Ordinal)
        End If
        If dt.Columns.Contains("perrectreatloss") Then
            ' perrectreatloss fills layperrectreatloss and completes the first set of nine.
            importsystemvariables.layperrectreatloss = dt.Rows(0)(dt.Columns("perrectreatloss").Ordinal)
        End If

        If dt.Columns.Contains("perrecstartliab") Then
            ' The liab set starts here. Each column ends in liab and fills the lay-prefixed field
            ' with the same ending, for example perrecstartliab into layperrecstartliab.
            importsystemvariables.layperrecstartliab = dt.Rows(0)(dt.Columns("perrecstartliab").Ordinal)
        End If
        If dt.Columns.Contains("perrecpercentliab") Then
            importsystemvariables.layperrecpercentliab = dt.Rows(0)(dt.Columns("perrecpercentliab").Ordinal)
        End If
        If dt.Columns.Contains("perrecamountliab") Then
            importsystemvariables.layperrecamountliab = dt.Rows(0)(dt.Columns("perrecamountliab").Ordinal)
        End If
        If dt.Columns.Contains("perreccycleliab") Then
            importsystemvariables.layperreccycleliab = dt.Rows(0)(dt.Columns("perreccycleliab").Ordinal)
        End If
        If dt.Columns.Contains("perreclinkliab") Then
            importsystemvariables.layperreclinkliab = dt.Rows(0)(dt.Columns("perreclinkliab").Ordinal)
        End If
        If dt.Columns.Contains("perrecbetsliab") Then
            importsystemvariables.layperrecbetsliab = dt.Rows(0)(dt.Columns("perrecbetsliab").Ordinal)
        End If
        If dt.Columns.Contains("perreccomliab") Then
            importsystemvariables.layperreccomliab = dt.Rows(0)(dt.Columns("perreccomliab").Ordinal)
        End If

        If dt.Columns.Contains("perrecinitialstakeliab") Then
            ' perrecinitialstakeliab fills layperrecinitialstakeliab.
            importsystemvariables.layperrecinitialstakeliab = dt.Rows(0)(dt.Columns("perrecinitialstakeliab").Ordinal)
        End If
        If dt.Columns.Contains("perrectreatlossliab") Then
            ' perrectreatlossliab fills layperrectreatlossliab and completes the second set of
            ' nine.
            importsystemvariables.layperrectreatlossliab = dt.Rows(0)(dt.Columns("perrectreatlossliab").Ordinal)
        End If

        If dt.Columns.Contains("perrectype") Then
            ' perrectype fills layperrectype and is read once for both sets.
            importsystemvariables.layperrectype = dt.Rows(0)(dt.Columns("perrectype").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ1") Then
            ' layxyZ1 to layxyZ20 fill layxyz1 to layxyz20. Like the back-side xyZ columns, they
            ' differ only in case, and the case-insensitive lookup lets a header written in lower
            ' case match.
            importsystemvariables.layxyz1 = dt.Rows(0)(dt.Columns("layxyZ1").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ2") Then
            importsystemvariables.layxyz2 = dt.Rows(0)(dt.Columns("layxyZ2").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ3") Then
            importsystemvariables.layxyz3 = dt.Rows(0)(dt.Columns("layxyZ3").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ4") Then
            importsystemvariables.layxyz4 = dt.Rows(0)(dt.Columns("layxyZ4").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ5") Then
            importsystemvariables.layxyz5 = dt.Rows(0)(dt.Columns("layxyZ5").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ6") Then
            importsystemvariables.layxyz6 = dt.Rows(0)(dt.Columns("layxyZ6").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ7") Then
            importsystemvariables.layxyz7 = dt.Rows(0)(dt.Columns("layxyZ7").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ8") Then
            importsystemvariables.layxyz8 = dt.Rows(0)(dt.Columns("layxyZ8").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ9") Then
            importsystemvariables.layxyz9 = dt.Rows(0)(dt.Columns("layxyZ9").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ10") Then
            importsystemvariables.layxyz10 = dt.Rows(0)(dt.Columns("layxyZ10").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ11") Then
            importsystemvariables.layxyz11 = dt.Rows(0)(dt.Columns("layxyZ11").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ12") Then
            importsystemvariables.layxyz12 = dt.Rows(0)(dt.Columns("layxyZ12").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ13") Then
            importsystemvariables.layxyz13 = dt.Rows(0)(dt.Columns("layxyZ13").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ14") Then
            importsystemvariables.layxyz14 = dt.Rows(0)(dt.Columns("layxyZ14").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ15") Then
            importsystemvariables.layxyz15 = dt.Rows(0)(dt.Columns("layxyZ15").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ16") Then
            importsystemvariables.layxyz16 = dt.Rows(0)(dt.Columns("layxyZ16").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ17") Then
            importsystemvariables.layxyz17 = dt.Rows(0)(dt.Columns("layxyZ17").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ18") Then
            importsystemvariables.layxyz18 = dt.Rows(0)(dt.Columns("layxyZ18").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ19") Then
            importsystemvariables.layxyz19 = dt.Rows(0)(dt.Columns("layxyZ19").Ordinal)
        End If
        If dt.Columns.Contains("layxyZ20") Then
            importsystemvariables.layxyz20 = dt.Rows(0)(dt.Columns("layxyZ20").Ordinal)
        End If
        If dt.Columns.Contains("layxyzstart") Then
            ' layxyzstart and layxyzper keep their names. The layxyZwin, layxyZlose and layxyZseq
            ' columns after them differ from their fields only in case.
            importsystemvariables.layxyzstart = dt.Rows(0)(dt.Columns("layxyzstart").Ordinal)
        End If
        If dt.Columns.Contains("layxyzper") Then
            importsystemvariables.layxyzper = dt.Rows(0)(dt.Columns("layxyzper").Ordinal)
        End If
        If dt.Columns.Contains("layxyZwin") Then
            importsystemvariables.layxyzwin = dt.Rows(0)(dt.Columns("layxyZwin").Ordinal)
        End If
        If dt.Columns.Contains("layxyZlose") Then
            importsystemvariables.layxyzlose = dt.Rows(0)(dt.Columns("layxyZlose").Ordinal)
        End If
        If dt.Columns.Contains("layxyZseq") Then
            importsystemvariables.layxyzseq = dt.Rows(0)(dt.Columns("layxyZseq").Ordinal)
        End If
        If dt.Columns.Contains("layxyzlink") Then
            ' layxyzlink, layxyzresettargetv and layxyztargetv keep their names on both sides.
            importsystemvariables.layxyzlink = dt.Rows(0)(dt.Columns("layxyzlink").Ordinal)
        End If
        If dt.Columns.Contains("layxyzresettargetv") Then
            importsystemvariables.layxyzresettargetv = dt.Rows(0)(dt.Columns("layxyzresettargetv").Ordinal)
        End If
        If dt.Columns.Contains("layxyztargetv") Then
            importsystemvariables.layxyztargetv = dt.Rows(0)(dt.Columns("layxyztargetv").Ordinal)
        End If

        If dt.Columns.Contains("layupdownstart") Then
            ' The four layupdown columns fill the fields of the same name.
            importsystemvariables.layupdownstart = dt.Rows(0)(dt.Columns("layupdownstart").Ordinal)
        End If
        If dt.Columns.Contains("layupdownper") Then
            importsystemvariables.layupdownper = dt.Rows(0)(dt.Columns("layupdownper").Ordinal)
        End If

        If dt.Columns.Contains("layupdownwin") Then
            importsystemvariables.layupdownwin = dt.Rows(0)(dt.Columns("layupdownwin").Ordinal)
        End If
        If dt.Columns.Contains("layupdownlose") Then
            importsystemvariables.layupdownlose = dt.Rows(0)(dt.Columns("layupdownlose").Ordinal)
        End If
        'layonepointbank()        As Single
        If dt.Columns.Contains("layonepointbank") Then
            ' layonepointbank fills layonepointstartbank.
            importsystemvariables.layonepointstartbank = dt.Rows(0)(dt.Columns("layonepointbank").Ordinal)
        End If
        'layonepointpercent()        As Single
        If dt.Columns.Contains("layonepointper") Then
            ' layonepointper fills layonepointpercent.
            importsystemvariables.layonepointpercent = dt.Rows(0)(dt.Columns("layonepointper").Ordinal)
        End If
        'layonepointlinked        As Boolean
        If dt.Columns.Contains("layonepointlink") Then
            ' layonepointlink fills layonepointlinked.
            importsystemvariables.layonepointlinked = dt.Rows(0)(dt.Columns("layonepointlink").Ordinal)
        End If
        'layonepointfixedlink        As Boolean
        If dt.Columns.Contains("layonepointfixedlink") Then
            ' layonepointfixedlink, layonepointfixed, layonepointold and layonepointneg keep their
            ' names, mirroring the back-side onepoint group.
            importsystemvariables.layonepointfixedlink = dt.Rows(0)(dt.Columns("layonepointfixedlink").Ordinal)
        End If
        'layonepointfixed        As Single
        If dt.Columns.Contains("layonepointfixed") Then
            importsystemvariables.layonepointfixed = dt.Rows(0)(dt.Columns("layonepointfixed").Ordinal)
        End If
        'layonepointold        As Boolean
        If dt.Columns.Contains("layonepointold") Then
            importsystemvariables.layonepointold = dt.Rows(0)(dt.Columns("layonepointold").Ordinal)
        End If
        'layonepointneg        As Boolean
        If dt.Columns.Contains("layonepointneg") Then
            importsystemvariables.layonepointneg = dt.Rows(0)(dt.Columns("layonepointneg").Ordinal)
        End If



        'autodrifttickon
        If dt.Columns.Contains("autodrifttickon") Then
            ' The autodrift columns come as two on flags followed by two values. Each is optional,
            ' so a value can be imported while its on flag keeps its reset value.
            importsystemvariables.autodrifttickon = dt.Rows(0)(dt.Columns("autodrifttickon").Ordinal)
        End If
        'autodriftpercenton
        If dt.Columns.Contains("autodriftpercenton") Then
            importsystemvariables.autodriftpercenton = dt.Rows(0)(dt.Columns("autodriftpercenton").Ordinal)
        End If
        'autodrifttick
        If dt.Columns.Contains("autodrifttick") Then
            importsystemvariables.autodrifttick = dt.Rows(0)(dt.Columns("autodrifttick").Ordinal)
        End If
        'autodriftpercent
        If dt.Columns.Contains("autodriftpercent") Then
            importsystemvariables.autodriftpercent = dt.Rows(0)(dt.Columns("autodriftpercent").Ordinal)
        End If
        'autosteamtickon
        If dt.Columns.Contains("autosteamtickon") Then
            ' The autosteam columns mirror the autodrift group: autosteamtickon and
            ' autosteampercenton, then autosteamtick and autosteampercent.
            importsystemvariables.autosteamtickon = dt.Rows(0)(dt.Columns("autosteamtickon").Ordinal)
        End If
        'autosteampercenton
        If dt.Columns.Contains("autosteampercenton") Then
            importsystemvariables.autosteampercenton = dt.Rows(0)(dt.Columns("autosteampercenton").Ordinal)
        End If
        'autosteamtick
        If dt.Columns.Contains("autosteamtick") Then
            importsystemvariables.autosteamtick = dt.Rows(0)(dt.Columns("autosteamtick").Ordinal)
        End If
        'autosteampercent
        If dt.Columns.Contains("autosteampercent") Then
            importsystemvariables.autosteampercent = dt.Rows(0)(dt.Columns("autosteampercent").Ordinal)
        End If
        ' The closing chain uses the same system number as the opening chain, so settings taken
        ' from slot N go back to slot N under the key SystemN. For comefrom: Excel (0) sets
        ' mastersystem to SystemN and keeps 0; database (1) also sets mastersystem but keeps 1;
        ' file or session import (2) keeps the table's mastersystem and drops comefrom to 0.
        If system = 1 Then
            ' comefrom is passed ByVal, so this change affects only the registration check at the
            ' end of this branch. It makes a file or session import trigger the same selection
            ' refresh as an Excel import.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, any mastersystem column was skipped at the top,
                ' so the system is set to point at itself; for system 1 that is the text System1.
                importsystemvariables.mastersystem = "System1"
            End If
            ' The settings go back into the slot they came from before any save runs, so the saves
            ' and refresh calls all see the imported values. If a save throws, this assignment has
            ' already happened, and the remaining saves, screen refreshes and stake calculation
            ' are skipped.
            databasecreates.system1variables = importsystemvariables
            ' Fourteen save calls follow, each given the same key, settings object and profile.
            ' Their return values are not used; they run in this fixed order and stop at the first
            ' exception.
            databasesaves.saveback("System1", importsystemvariables, profile)
            databasesaves.saveback2("System1", importsystemvariables, profile)
            databasesaves.savealias("System1", importsystemvariables, profile)
            databasesaves.saveautoinput("System1", importsystemvariables, profile)
            databasesaves.saveexcel("System1", importsystemvariables, profile)
            databasesaves.savedetect("System1", importsystemvariables, profile)
            databasesaves.savemastersystems("System1", importsystemvariables, profile)
            databasesaves.saveplacement("System1", importsystemvariables, profile)
            databasesaves.savetargets("System1", importsystemvariables, profile)
            databasesaves.saveuserinput("System1", importsystemvariables, profile)
            databasesaves.savexml("System1", importsystemvariables, profile)
            databasesaves.savebettimer("System1", importsystemvariables, profile)
            databasesaves.savegeneral("System1", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System1", importsystemvariables, profile)
            ' The three mainscreen refreshes come after all fourteen saves, so the button titles,
            ' alias names and test-mode indicator are redrawn only once the import has been stored
            ' and saved.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The table returned for System1's next stakes is kept in systembets, which is bound
            ' to the grid after the branches end. The call runs only after slot 1 has been
            ' replaced and saved.
            systembets = updatenextstakes("System1", system1variables, system1variables.selectedplan, system1flag, 0)
            ' loadup runs after the stake calculation and before the optional selection refresh;
            ' this order is the same in all eight branches.
            Call loadup()

            ' Example: on a registered copy, an Excel import (0) or a file import (2, set to 0
            ' above) fetches selections again, while a database import (1) does not because
            ' comefrom stays 1. If isregistered is False, the fetch is skipped for every source.
            If isregistered = True And comefrom = 0 Then
                ' The first argument is always 3, and the eight Boolean flags mark the system by
                ' position. Here only the first flag is True because this is system 1.
                getxmlselections(3, True, False, False, False, False, False, False, False) 'if import function is running A-OK then update 
            End If

        ElseIf system = 2 Then
            ' System 2 handles comefrom exactly as system 1 does: a file import keeps the table's
            ' mastersystem and changes comefrom to 0.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For an Excel or database source, system 2's mastersystem becomes the text
                ' System2.
                importsystemvariables.mastersystem = "System2"
            End If
            ' Slot 2 is replaced before any save, the same slot the opening chain read from when
            ' system is 2.
            databasecreates.system2variables = importsystemvariables
            ' The same fourteen saves as for system 1, in the same order, here keyed by System2.
            databasesaves.saveback("System2", importsystemvariables, profile)
            databasesaves.saveback2("System2", importsystemvariables, profile)
            databasesaves.savealias("System2", importsystemvariables, profile)
            databasesaves.saveautoinput("System2", importsystemvariables, profile)
            databasesaves.saveexcel("System2", importsystemvariables, profile)
            databasesaves.savedetect("System2", importsystemvariables, profile)
            databasesaves.savemastersystems("System2", importsystemvariables, profile)
            databasesaves.saveplacement("System2", importsystemvariables, profile)
            databasesaves.savetargets("System2", importsystemvariables, profile)
            databasesaves.saveuserinput("System2", importsystemvariables, profile)
            databasesaves.savexml("System2", importsystemvariables, profile)
            databasesaves.savebettimer("System2", importsystemvariables, profile)
            databasesaves.savegeneral("System2", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System2", importsystemvariables, profile)
            ' The screen refreshes come after system 2's saves, as in the system 1 branch.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' System 2's next stakes come from system2variables, its selectedplan and system2flag,
            ' and replace systembets for the grid binding below.
            systembets = updatenextstakes("System2", system2variables, system2variables.selectedplan, system2flag, 0)
            ' loadup follows the stake update here too.
            Call loadup()
            ' The same registration and source rule as for system 1 decides whether selections are
            ' fetched for system 2.
            If isregistered = True And comefrom = 0 Then
                ' Only the second of the eight flags is True, matching system number 2.
                getxmlselections(3, False, True, False, False, False, False, False, False) 'if import function is running A - OK then update 
            End If
        ElseIf system = 3 Then
            ' System 3 uses the same comefrom handling: a file import (2) keeps the table's
            ' mastersystem, and then comefrom becomes 0.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, mastersystem becomes System3.
                importsystemvariables.mastersystem = "System3"
            End If
            ' The imported settings replace slot 3 before any of the System3 saves run.
            databasecreates.system3variables = importsystemvariables
            ' System 3 runs the fourteen saves in the same order, with the key System3.
            databasesaves.saveback("System3", importsystemvariables, profile)
            databasesaves.saveback2("System3", importsystemvariables, profile)
            databasesaves.savealias("System3", importsystemvariables, profile)
            databasesaves.saveautoinput("System3", importsystemvariables, profile)
            databasesaves.saveexcel("System3", importsystemvariables, profile)
            databasesaves.savedetect("System3", importsystemvariables, profile)
            databasesaves.savemastersystems("System3", importsystemvariables, profile)
            databasesaves.saveplacement("System3", importsystemvariables, profile)
            databasesaves.savetargets("System3", importsystemvariables, profile)
            databasesaves.saveuserinput("System3", importsystemvariables, profile)
            databasesaves.savexml("System3", importsystemvariables, profile)
            databasesaves.savebettimer("System3", importsystemvariables, profile)
            databasesaves.savegeneral("System3", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System3", importsystemvariables, profile)
            ' System 3's screen refresh runs after its last save.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The System3 stake table comes from system3variables, its selectedplan and
            ' system3flag, and is bound to the grid once the branches end.
            systembets = updatenextstakes("System3", system3variables, system3variables.selectedplan, system3flag, 0)
            ' loadup runs after the System3 stake update.
            Call loadup()
            ' A database import leaves comefrom at 1 here, so system 3 selections are fetched
            ' again only for Excel or file sources on a registered copy.
            If isregistered = True And comefrom = 0 Then
                ' Only the third of the eight flags is True, matching system number 3.
                getxmlselections(3, False, False, True, False, False, False, False, False) 'if import function is running A - OK then update 
            End If
        ElseIf system = 4 Then
            ' System 4 repeats the comefrom handling, so after this test comefrom is 0 for both
            ' Excel and file sources.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, mastersystem becomes System4.
                importsystemvariables.mastersystem = "System4"
            End If
            ' Slot 4 is replaced before the System4 saves.
            databasecreates.system4variables = importsystemvariables
            ' The fourteen saves run in the same order as in the other branches, with the key
            ' System4.
            databasesaves.saveback("System4", importsystemvariables, profile)
            databasesaves.saveback2("System4", importsystemvariables, profile)
            databasesaves.savealias("System4", importsystemvariables, profile)
            databasesaves.saveautoinput("System4", importsystemvariables, profile)
            databasesaves.saveexcel("System4", importsystemvariables, profile)
            databasesaves.savedetect("System4", importsystemvariables, profile)
            databasesaves.savemastersystems("System4", importsystemvariables, profile)
            databasesaves.saveplacement("System4", importsystemvariables, profile)
            databasesaves.savetargets("System4", importsystemvariables, profile)
            databasesaves.saveuserinput("System4", importsystemvariables, profile)
            databasesaves.savexml("System4", importsystemvariables, profile)
            databasesaves.savebettimer("System4", importsystemvariables, profile)
            databasesaves.savegeneral("System4", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System4", importsystemvariables, profile)
            ' System 4's screen refresh follows its saves.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The System4 stake table comes from system4variables, its selectedplan and
            ' system4flag.
            systembets = updatenextstakes("System4", system4variables, system4variables.selectedplan, system4flag, 0)
            ' loadup follows the System4 stake update.
            Call loadup()
            ' The same isregistered and comefrom test gates the system 4 selection fetch.
            If isregistered = True And comefrom = 0 Then
                ' Only the fourth flag is True, matching system number 4.
                getxmlselections(3, False, False, False, True, False, False, False, False) 'if import function is running A - OK then update 
            End If
        ElseIf system = 5 Then
            ' System 5 repeats the comefrom handling.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, mastersystem becomes System5.
                importsystemvariables.mastersystem = "System5"
            End If
            ' Slot 5 is replaced before the System5 saves.
            databasecreates.system5variables = importsystemvariables
            ' The fourteen saves run in the standard order, keyed by System5.
            databasesaves.saveback("System5", importsystemvariables, profile)
            databasesaves.saveback2("System5", importsystemvariables, profile)
            databasesaves.savealias("System5", importsystemvariables, profile)
            databasesaves.saveautoinput("System5", importsystemvariables, profile)
            databasesaves.saveexcel("System5", importsystemvariables, profile)
            databasesaves.savedetect("System5", importsystemvariables, profile)
            databasesaves.savemastersystems("System5", importsystemvariables, profile)
            databasesaves.saveplacement("System5", importsystemvariables, profile)
            databasesaves.savetargets("System5", importsystemvariables, profile)
            databasesaves.saveuserinput("System5", importsystemvariables, profile)
            databasesaves.savexml("System5", importsystemvariables, profile)
            databasesaves.savebettimer("System5", importsystemvariables, profile)
            databasesaves.savegeneral("System5", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System5", importsystemvariables, profile)
            ' System 5's screen refresh follows its saves.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The System5 stake table comes from system5variables, its selectedplan and
            ' system5flag.
            systembets = updatenextstakes("System5", system5variables, system5variables.selectedplan, system5flag, 0)
            ' loadup follows the System5 stake update.
            Call loadup()
            ' The same isregistered and comefrom test gates the system 5 selection fetch.
            If isregistered = True And comefrom = 0 Then
                ' Only the fifth flag is True, matching system number 5.
                getxmlselections(3, False, False, False, False, True, False, False, False) 'if import function is running A - OK then update
            End If
        ElseIf system = 6 Then
            ' System 6 repeats the comefrom handling.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, mastersystem becomes System6.
                importsystemvariables.mastersystem = "System6"
            End If
            ' Slot 6 is replaced before the System6 saves.
            databasecreates.system6variables = importsystemvariables
            ' The fourteen saves run in the standard order, keyed by System6.
            databasesaves.saveback("System6", importsystemvariables, profile)
            databasesaves.saveback2("System6", importsystemvariables, profile)
            databasesaves.savealias("System6", importsystemvariables, profile)
            databasesaves.saveautoinput("System6", importsystemvariables, profile)
            databasesaves.saveexcel("System6", importsystemvariables, profile)
            databasesaves.savedetect("System6", importsystemvariables, profile)
            databasesaves.savemastersystems("System6", importsystemvariables, profile)
            databasesaves.saveplacement("System6", importsystemvariables, profile)
            databasesaves.savetargets("System6", importsystemvariables, profile)
            databasesaves.saveuserinput("System6", importsystemvariables, profile)
            databasesaves.savexml("System6", importsystemvariables, profile)
            databasesaves.savebettimer("System6", importsystemvariables, profile)
            databasesaves.savegeneral("System6", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System6", importsystemvariables, profile)
            ' System 6's screen refresh follows its saves.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The System6 stake table comes from system6variables, its selectedplan and
            ' system6flag.
            systembets = updatenextstakes("System6", system6variables, system6variables.selectedplan, system6flag, 0)
            ' loadup follows the System6 stake update.
            Call loadup()
            ' The same isregistered and comefrom test gates the system 6 selection fetch.
            If isregistered = True And comefrom = 0 Then
                ' Only the sixth flag is True, matching system number 6.
                getxmlselections(3, False, False, False, False, False, True, False, False) 'if import function is running A - OK then update 
            End If
        ElseIf system = 7 Then
            ' System 7 repeats the comefrom handling.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, mastersystem becomes System7.
                importsystemvariables.mastersystem = "System7"
            End If
            ' Slot 7 is replaced before the System7 saves.
            databasecreates.system7variables = importsystemvariables
            ' The fourteen saves run in the standard order, keyed by System7.
            databasesaves.saveback("System7", importsystemvariables, profile)
            databasesaves.saveback2("System7", importsystemvariables, profile)
            databasesaves.savealias("System7", importsystemvariables, profile)
            databasesaves.saveautoinput("System7", importsystemvariables, profile)
            databasesaves.saveexcel("System7", importsystemvariables, profile)
            databasesaves.savedetect("System7", importsystemvariables, profile)
            databasesaves.savemastersystems("System7", importsystemvariables, profile)
            databasesaves.saveplacement("System7", importsystemvariables, profile)
            databasesaves.savetargets("System7", importsystemvariables, profile)
            databasesaves.saveuserinput("System7", importsystemvariables, profile)
            databasesaves.savexml("System7", importsystemvariables, profile)
            databasesaves.savebettimer("System7", importsystemvariables, profile)
            databasesaves.savegeneral("System7", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System7", importsystemvariables, profile)
            ' System 7's screen refresh follows its saves.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The System7 stake table comes from system7variables, its selectedplan and
            ' system7flag.
            systembets = updatenextstakes("System7", system7variables, system7variables.selectedplan, system7flag, 0)
            ' loadup follows the System7 stake update.
            Call loadup()
            ' The same isregistered and comefrom test gates the system 7 selection fetch.
            If isregistered = True And comefrom = 0 Then
                ' Only the seventh flag is True, matching system number 7.
                getxmlselections(3, False, False, False, False, False, False, True, False) 'if import function is running A - OK then update 
            End If
        ElseIf system = 8 Then
            ' System 8, the last branch, repeats the comefrom handling.
            If comefrom = 2 Then
                comefrom = 0
            Else
                ' For Excel and database sources, mastersystem becomes System8.
                importsystemvariables.mastersystem = "System8"
            End If
            ' Slot 8 is replaced before the System8 saves.
            databasecreates.system8variables = importsystemvariables
            ' The fourteen saves run in the standard order, keyed by System8.
            databasesaves.saveback("System8", importsystemvariables, profile)
            databasesaves.saveback2("System8", importsystemvariables, profile)
            databasesaves.savealias("System8", importsystemvariables, profile)
            databasesaves.saveautoinput("System8", importsystemvariables, profile)
            databasesaves.saveexcel("System8", importsystemvariables, profile)
            databasesaves.savedetect("System8", importsystemvariables, profile)
            databasesaves.savemastersystems("System8", importsystemvariables, profile)
            databasesaves.saveplacement("System8", importsystemvariables, profile)
            databasesaves.savetargets("System8", importsystemvariables, profile)
            databasesaves.saveuserinput("System8", importsystemvariables, profile)
            databasesaves.savexml("System8", importsystemvariables, profile)
            databasesaves.savebettimer("System8", importsystemvariables, profile)
            databasesaves.savegeneral("System8", importsystemvariables, profile)
            databasesaves.savedaysrefresh("System8", importsystemvariables, profile)
            ' System 8's screen refresh follows its saves.
            mainscreen.updatebuttontitles()
            mainscreen.updatealiasnames()
            mainscreen.updatetestmodedot()
            ' The System8 stake table comes from system8variables, its selectedplan and
            ' system8flag.
            systembets = updatenextstakes("System8", system8variables, system8variables.selectedplan, system8flag, 0)
            ' loadup follows the System8 stake update.
            Call loadup()
            ' The same isregistered and comefrom test gates the system 8 selection fetch.
            If isregistered = True And comefrom = 0 Then
                ' Only the eighth and last flag is True, matching system number 8.
                getxmlselections(3, False, False, False, False, False, False, False, True) 'if import function is running A - OK then update 
            End If
        End If
        ' A DataView over systembets is bound to the grid, so the grid shows the table that the
        ' branch's updatenextstakes call returned. If no branch ran, systembets still holds the
        ' table it had before this call.
        Dim dv As New DataView(systembets)
        Me.systembetsgrid.DataSource = dv
        ' Fill mode stretches the columns to share the grid's width, which has to be set again
        ' because the data source was just replaced.
        Me.systembetsgrid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        ' The toast appears only after every step above has returned, since any exception stops
        ' the method before this line. The 3000 is the display time in milliseconds.
        Call DevComponents.DotNetBar.ToastNotification.Show(Me, "Import Completed Successfully", Nothing, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.MiddleCenter)
    End Sub

End Class
