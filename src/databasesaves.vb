Imports System.Data.SQLite

''' <summary>
''' Every save routine in this module follows one pattern. It opens a new SQLite connection to a
''' .db3 file in the settings folder under dblink, builds a single UPDATE statement by joining
''' strings, runs it, and shows any SQLiteException in a message box instead of passing it to the
''' caller. No routine inserts rows, so a save only changes data when a row with the matching key
''' already exists.
''' </summary>
Module databasesaves
    ''' <summary>
    ''' Copies three values from appvariables (email, liveuserid and serialid) into the Uuser row
    ''' whose profile column equals the given profile. The caller supplies only the profile, so
    ''' appvariables must already hold the values to store before this is called.
    ''' </summary>
    Sub saveuserstuff(ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        ' This is the only routine that uses usersettings.db3. Every other routine in the module
        ' writes to ustaking.db3 in the same settings folder. Version=3 selects the SQLite 3 file
        ' format.
        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\usersettings.db3;Version=3;")
        sqlString1 = "UPDATE Uuser SET "
        ' Each fragment opens a value's quote, and the next fragment supplies the closing quote.
        ' With profile Main, the finished text reads UPDATE Uuser SET email = 'x', userid = 'y',
        ' serialid = 'z' WHERE profile = 'Main'; where x, y and z are the escaped values. A
        ' fragment added out of this order leaves a literal unclosed.
        sqlString1 += "email = '" & sqltext(appvariables.email)
        sqlString1 += "', userid = '" & sqltext(appvariables.liveuserid)
        sqlString1 += "', serialid = '" & sqltext(appvariables.serialid)
        ' If no row has this profile, the UPDATE changes nothing and raises no error. The method
        ' then returns as if the save had worked.
        sqlString1 += "' WHERE profile = '" & sqltext(profile) & "'"
        sqlString1 += ";"
        ' The command is created before the Try, so cmd1 is always assigned when the Finally block
        ' disposes it.
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            ' Opening, executing and closing all sit inside the Try. A locked file, a missing
            ' table or an unknown column name raises an SQLiteException, which is handled below.
            cnn1.Open()
            ' ExecuteNonQuery returns the number of affected rows, but that count is discarded. A
            ' statement that matched zero rows therefore looks the same as one that updated a row.
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            ' Only SQLiteException is caught, and it is shown with the SQL Error caption. Any
            ' other exception type still reaches the caller, after Finally has run.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally runs on both paths. The Close here covers the error path, where the Close
            ' inside the Try was skipped because the exception was thrown before it.
            cmd1.Dispose()
            cnn1.Close()
            cnn1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the main staking configuration of one system into the Ustaking row matched on both
    ''' profile and system. Values come from temp. Only the few text fields wrapped in sqltext get
    ''' their quotes doubled; every other field is appended as it stands. savegeneral also writes
    ''' teststake, useteststake, betplacement, bsp, comswitchsystem, comsystem and resumerefresh,
    ''' and savelinked also writes mastersystem, so whichever routine runs last decides those
    ''' columns.
    ''' </summary>
    Sub saveback(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        ' The connection targets ustaking.db3. Here rows are keyed by a profile and system pair,
        ' unlike saveuserstuff, which matches on profile alone.
        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "
        ' selectedplan and mastersystem pass through sqltext. A plan name such as Plan 'A' is
        ' therefore written as Plan ''A'' and is read back by SQLite as the original text.
        sqlString1 += "selectedplan = '" & sqltext(temp.selectedplan)
        sqlString1 += "' , mastersystem='" & sqltext(temp.mastersystem)
        ' Non-text fields are converted to strings by the & operator and stored between quotes, so
        ' each column receives a string form such as True rather than a typed value. Column names
        ' do not always match field names. Here percentagebank takes percentagestart and
        ' percentageper takes percentagestakepercent, so code that reads these columns back must
        ' use the column names.
        sqlString1 += "' , percentagebank='" & temp.percentagestart
        sqlString1 += "' , percentageper='" & temp.percentagestakepercent
        sqlString1 += "' , percentratchet='" & temp.percentratchet
        sqlString1 += "' , percentman='" & temp.percentman
        sqlString1 += "' , percentusenumberbets='" & temp.percentusenumberbets
        sqlString1 += "' , percentnumberbets='" & temp.percentnumberbets
        ' perprofitcheck, perprofitvalue and permincheck carry their field names unchanged. Like
        ' the surrounding values, they are written without escaping.
        sqlString1 += "' , perprofitcheck='" & temp.perprofitcheck
        sqlString1 += "' , perprofitvalue='" & temp.perprofitvalue
        sqlString1 += "' , permincheck='" & temp.permincheck
        ' The dalembert columns are renamed on the way in. dalembertstart holds dalembertbank,
        ' dalembertpercent holds dalembertper, dalembert2 holds dalembertresetlevel, and
        ' dalembertlink holds dalembertswitch.
        sqlString1 += "' , dalembertstart='" & temp.dalembertbank
        sqlString1 += "' , dalembertpercent='" & temp.dalembertper
        sqlString1 += "' , dalembert2='" & temp.dalembertresetlevel
        sqlString1 += "' , dalembertlink='" & temp.dalembertswitch
        ' In the parlay group, parlaystartbank holds parlaybank, parlay2 holds parlayresetlevel,
        ' parlaypercent holds parlayper, and parlayswitch holds parlaylinkswitch. The remaining
        ' parlay columns share their field names.
        sqlString1 += "' , parlaystartbank='" & temp.parlaybank
        sqlString1 += "' , parlay2='" & temp.parlayresetlevel
        sqlString1 += "' , parlaypercent='" & temp.parlayper
        sqlString1 += "' , parlayswitch='" & temp.parlaylinkswitch
        sqlString1 += "' , parlayretain='" & temp.parlayretain
        sqlString1 += "' , parlayratchet='" & temp.parlayratchet
        sqlString1 += "' , parlaydaily='" & temp.parlaydaily
        sqlString1 += "' , parlaytargetc='" & temp.parlaytargetc
        sqlString1 += "' , parlaytargetv='" & temp.parlaytargetv
        sqlString1 += "' , parlaystopc='" & temp.parlaystopc
        sqlString1 += "' , parlaystopv='" & temp.parlaystopv
        sqlString1 += "' , parlayignore='" & temp.parlayignore
        sqlString1 += "' , parlaybespokec='" & temp.parlaybespokec
        ' parlaylistv is the only parlay value wrapped in sqltext. Any quote inside it is doubled
        ' before it is placed between the literal's quotes; the flag and number fields around it
        ' are appended unchanged.
        sqlString1 += "' , parlaylistv='" & sqltext(temp.parlaylistv)
        sqlString1 += "' , parlayretainstakec='" & temp.parlayretainstakec
        ' The pro columns are renamed. pro2 holds prodivisor, pro3 holds prostoploss,
        ' proratchetbox holds proratchetmode, and proadvancedstart and proadvancedpercent hold
        ' proadvancedbank and proadvancedper.
        sqlString1 += "' , pro2='" & temp.prodivisor
        sqlString1 += "' , pro3='" & temp.prostoploss
        sqlString1 += "' , proratchetbox='" & temp.proratchetmode
        sqlString1 += "' , proadvancedstart='" & temp.proadvancedbank
        sqlString1 += "' , proadvancedpercent='" & temp.proadvancedper
        sqlString1 += "' , proint='" & temp.proint
        sqlString1 += "' , prostopfixed='" & temp.prostopfixed
        sqlString1 += "' , prostopdynamic='" & temp.prostopdynamic
        sqlString1 += "' , useprotarget='" & temp.useprotarget
        sqlString1 += "' , protargetper='" & temp.protargetper
        ' advfixed2 to advfixed4 are stored under their own names. No advfixed1 column is set by
        ' this statement.
        sqlString1 += "' , advfixed2='" & temp.advfixed2
        sqlString1 += "' , advfixed3='" & temp.advfixed3
        sqlString1 += "' , advfixed4='" & temp.advfixed4
        ' kelly1, kelly2 and kelly3 hold kellypercent, kellydivisor and kellystart, in that order.
        ' kellylink keeps its field name.
        sqlString1 += "' , kelly1='" & temp.kellypercent
        sqlString1 += "' , kelly2='" & temp.kellydivisor
        sqlString1 += "' , kelly3='" & temp.kellystart
        sqlString1 += "' , kellylink='" & temp.kellylink
        ' The thirteen sec columns are spelled out (secone to secthirteen), while the fields are
        ' named one to thirteen. Below them, secper takes secmaxstake, and secstart, seclink and
        ' secrecalc keep their field names.
        sqlString1 += "' , secone='" & temp.one
        sqlString1 += "' , sectwo='" & temp.two
        sqlString1 += "' , secthree='" & temp.three
        sqlString1 += "' , secfour='" & temp.four
        sqlString1 += "' , secfive='" & temp.five
        sqlString1 += "' , secsix='" & temp.six
        sqlString1 += "' , secseven='" & temp.seven
        sqlString1 += "' , seceight='" & temp.eight
        sqlString1 += "' , secnine='" & temp.nine
        sqlString1 += "' , secten='" & temp.ten
        sqlString1 += "' , seceleven='" & temp.eleven
        sqlString1 += "' , sectwelve='" & temp.twelve
        sqlString1 += "' , secthirteen='" & temp.thirteen
        sqlString1 += "' , secper='" & temp.secmaxstake
        sqlString1 += "' , secstart='" & temp.secstart
        sqlString1 += "' , seclink='" & temp.seclink
        sqlString1 += "' , secrecalc='" & temp.secrecalc
        ' Columns s1 to s13 take the fields s1check to s13check, so each column name drops the
        ' check suffix. The so1 to so13 columns that follow take fields of identical names.
        sqlString1 += "' , s1='" & temp.s1check
        sqlString1 += "' , s2='" & temp.s2check
        sqlString1 += "' , s3='" & temp.s3check
        sqlString1 += "' , s4='" & temp.s4check
        sqlString1 += "' , s5='" & temp.s5check
        sqlString1 += "' , s6='" & temp.s6check
        sqlString1 += "' , s7='" & temp.s7check
        sqlString1 += "' , s8='" & temp.s8check
        sqlString1 += "' , s9='" & temp.s9check
        sqlString1 += "' , s10='" & temp.s10check
        sqlString1 += "' , s11='" & temp.s11check
        sqlString1 += "' , s12='" & temp.s12check
        sqlString1 += "' , s13='" & temp.s13check
        sqlString1 += "' , so1='" & temp.so1
        sqlString1 += "' , so2='" & temp.so2
        sqlString1 += "' , so3='" & temp.so3
        sqlString1 += "' , so4='" & temp.so4
        sqlString1 += "' , so5='" & temp.so5
        sqlString1 += "' , so6='" & temp.so6
        sqlString1 += "' , so7='" & temp.so7
        sqlString1 += "' , so8='" & temp.so8
        sqlString1 += "' , so9='" & temp.so9
        sqlString1 += "' , so10='" & temp.so10
        sqlString1 += "' , so11='" & temp.so11
        sqlString1 += "' , so12='" & temp.so12
        sqlString1 += "' , so13='" & temp.so13
        ' rootstart, rootper and squareglobal are written under their field names.
        sqlString1 += "' , rootstart='" & temp.rootstart
        sqlString1 += "' , rootper='" & temp.rootper
        sqlString1 += "' , squareglobal='" & temp.squareglobal
        ' In the lab group, labstartbank holds labstart, labo1 holds labostakevalue, labo2 holds
        ' labohighstakevalue, labo3 holds labostop, and labreversemode holds labreverse.
        sqlString1 += "' , labstartbank='" & temp.labstart
        sqlString1 += "' , labo1='" & temp.labostakevalue
        sqlString1 += "' , labo2='" & temp.labohighstakevalue
        sqlString1 += "' , labo3='" & temp.labostop
        sqlString1 += "' , labreversemode='" & temp.labreverse

        ' retire1, retire2 and retire3 hold retireodds, retirestartbank and retirebankpercent.
        ' retirenormalv and retireminv keep their field names.
        sqlString1 += "' , retire1='" & temp.retireodds
        sqlString1 += "' , retire2='" & temp.retirestartbank
        sqlString1 += "' , retire3='" & temp.retirebankpercent
        sqlString1 += "' , retirenormalv='" & temp.retirenormalv
        sqlString1 += "' , retireminv='" & temp.retireminv

        ' bookie1 holds bookiebank, bookie2 holds bookiebet, and bookielink holds bookielinked.
        ' The bookiev2 columns further down keep their field names.
        sqlString1 += "' , bookie1='" & temp.bookiebank
        sqlString1 += "' , bookie2='" & temp.bookiebet
        sqlString1 += "' , bookielink='" & temp.bookielinked

        ' hightorque1 to hightorque4 take ht1 to ht4 by matching number.
        sqlString1 += "' , hightorque1='" & temp.ht1
        sqlString1 += "' , hightorque2='" & temp.ht2
        sqlString1 += "' , hightorque3='" & temp.ht3
        sqlString1 += "' , hightorque4='" & temp.ht4

        sqlString1 += "' , bookiev2no='" & temp.bookiev2no
        sqlString1 += "' , bookiev2odds='" & temp.bookiev2odds

        ' The columns are written xyZ1 to xyZ20 with a capital Z, while the fields are xyz1 to
        ' xyz20. SQLite matches column names regardless of ASCII letter case, so the capital
        ' letter does not change which column is updated.
        sqlString1 += "' , xyZ1='" & temp.xyz1
        sqlString1 += "' , xyZ2='" & temp.xyz2
        sqlString1 += "' , xyZ3='" & temp.xyz3
        sqlString1 += "' , xyZ4='" & temp.xyz4
        sqlString1 += "' , xyZ5='" & temp.xyz5

        sqlString1 += "' , xyZ6='" & temp.xyz6
        sqlString1 += "' , xyZ7='" & temp.xyz7
        sqlString1 += "' , xyZ8='" & temp.xyz8
        sqlString1 += "' , xyZ9='" & temp.xyz9
        sqlString1 += "' , xyZ10='" & temp.xyz10

        sqlString1 += "' , xyZ11='" & temp.xyz11
        sqlString1 += "' , xyZ12='" & temp.xyz12
        sqlString1 += "' , xyZ13='" & temp.xyz13
        sqlString1 += "' , xyZ14='" & temp.xyz14
        sqlString1 += "' , xyZ15='" & temp.xyz15

        sqlString1 += "' , xyZ16='" & temp.xyz16
        sqlString1 += "' , xyZ17='" & temp.xyz17
        sqlString1 += "' , xyZ18='" & temp.xyz18
        sqlString1 += "' , xyZ19='" & temp.xyz19
        sqlString1 += "' , xyZ20='" & temp.xyz20


        ' The xyz settings outside the numbered run are written under their own names. Case
        ' differences in xyZwin, xyZlose and xyZseq do not matter to SQLite.
        sqlString1 += "' , xyzstart='" & temp.xyzstart
        sqlString1 += "' , xyzper='" & temp.xyzper

        sqlString1 += "' , xyZwin='" & temp.xyzwin
        sqlString1 += "' , xyZlose='" & temp.xyzlose
        sqlString1 += "' , xyZseq='" & temp.xyzseq
        sqlString1 += "' , xyzlink='" & temp.xyzlink

        sqlString1 += "' , xyznormalv='" & temp.xyznormalv
        sqlString1 += "' , xyzodds1v='" & temp.xyzodds1v
        sqlString1 += "' , xyzodds2v='" & temp.xyzodds2v

        sqlString1 += "' , xyzoddsdo1v='" & temp.xyzoddsdo1v
        sqlString1 += "' , xyzoddsdo2v='" & temp.xyzoddsdo2v
        sqlString1 += "' , xyzoddsdo3v='" & temp.xyzoddsdo3v
        sqlString1 += "' , xyzoddsdolosev='" & temp.xyzoddsdolosev
        sqlString1 += "' , xyzresettargetv='" & temp.xyzresettargetv
        sqlString1 += "' , xyztargetv='" & temp.xyztargetv

        ' The inf columns shorten their fields. infstartbank holds infinitestartbank, infpercent
        ' holds infinitepercent, infwin and inflose hold infwindo and inflosedo, the points
        ' columns hold infwindopoints and inflosedopoints, and inflink holds inflinkswitch.
        sqlString1 += "' , infstartbank='" & temp.infinitestartbank
        sqlString1 += "' , infpercent='" & temp.infinitepercent
        sqlString1 += "' , infwin='" & temp.infwindo
        sqlString1 += "' , inflose='" & temp.inflosedo
        sqlString1 += "' , infwinpoints='" & temp.infwindopoints
        sqlString1 += "' , inflosepoints='" & temp.inflosedopoints
        sqlString1 += "' , inflink='" & temp.inflinkswitch
        ' upxinteger, infday and infmax share their field names, although upxinteger sits inside
        ' the inf group.
        sqlString1 += "' , upxinteger='" & temp.upxinteger
        sqlString1 += "' , infday='" & temp.infday
        sqlString1 += "' , infmax='" & temp.infmax

        ' The lp columns take the lp28 fields: lpstart holds lp28startbank, lppercent holds
        ' lp28percent, and lplinkswitch holds lp28linkswitch.
        sqlString1 += "' , lpstart='" & temp.lp28startbank
        sqlString1 += "' , lppercent='" & temp.lp28percent
        sqlString1 += "' , lplinkswitch='" & temp.lp28linkswitch

        ' The eight rec columns take fields of identical names. None of them is escaped.
        sqlString1 += "' , recstart='" & temp.recstart
        sqlString1 += "' , recpercent='" & temp.recpercent
        sqlString1 += "' , recamount='" & temp.recamount
        sqlString1 += "' , reccycle='" & temp.reccycle
        sqlString1 += "' , reclink='" & temp.reclink
        sqlString1 += "' , recbets='" & temp.recbets
        sqlString1 += "' , reccom='" & temp.reccom
        sqlString1 += "' , recinitialstake='" & temp.recinitialstake

        ' The saw columns take fields of identical names. sawstoppercheck and sawstoppervalue are
        ' stored as two separate columns.
        sqlString1 += "' , sawstart='" & temp.sawstart
        sqlString1 += "' , sawtarget='" & temp.sawtarget
        sqlString1 += "' , sawstoploss='" & temp.sawstoploss
        sqlString1 += "' , sawlink='" & temp.sawlink
        sqlString1 += "' , sawreccom='" & temp.sawreccom
        sqlString1 += "' , sawrec='" & temp.sawrec
        sqlString1 += "' , sawstoppercheck='" & temp.sawstoppercheck
        sqlString1 += "' , sawstoppervalue='" & temp.sawstoppervalue

        ' rollbank, rollper and rolllink, followed by rt21 to rt24, are all stored under their
        ' field names.
        sqlString1 += "' , rollbank='" & temp.rollbank
        sqlString1 += "' , rollper='" & temp.rollper
        sqlString1 += "' , rolllink='" & temp.rolllink
        sqlString1 += "' , rt21='" & temp.rt21
        sqlString1 += "' , rt22='" & temp.rt22
        sqlString1 += "' , rt23='" & temp.rt23
        sqlString1 += "' , rt24='" & temp.rt24

        ' recthreestartbank holds recthreestart. The other recthree columns keep their field
        ' names.
        sqlString1 += "' , recthreestartbank='" & temp.recthreestart
        sqlString1 += "' , recthreepercent='" & temp.recthreepercent
        sqlString1 += "' , recthreecycles='" & temp.recthreecycles
        sqlString1 += "' , recthreebets='" & temp.recthreebets
        sqlString1 += "' , recthreerecover='" & temp.recthreerecover
        sqlString1 += "' , recthreestake='" & temp.recthreestake
        sqlString1 += "' , recthreecom='" & temp.recthreecom
        sqlString1 += "' , recthreedynamic='" & temp.recthreedynamic

        ' All eight coup columns take fields of identical names.
        sqlString1 += "' , coupstartbank='" & temp.coupstartbank
        sqlString1 += "' , couppervalue='" & temp.couppervalue
        sqlString1 += "' , coupnovalue='" & temp.coupnovalue
        sqlString1 += "' , coupdivvalue='" & temp.coupdivvalue
        sqlString1 += "' , coupmin2='" & temp.coupmin2
        sqlString1 += "' , coupmin3='" & temp.coupmin3
        sqlString1 += "' , coupstoploss='" & temp.coupstoploss
        sqlString1 += "' , coupstoplossvalue='" & temp.coupstoplossvalue

        ' The onepoint group renames three fields. onepointbank holds onepointstartbank,
        ' onepointper holds onepointpercent, and onepointlink holds onepointlinked; the rest keep
        ' their names.
        sqlString1 += "' , onepointbank='" & temp.onepointstartbank
        sqlString1 += "' , onepointper='" & temp.onepointpercent
        sqlString1 += "' , onepointlink='" & temp.onepointlinked
        sqlString1 += "' , onepointfixedlink='" & temp.onepointfixedlink
        sqlString1 += "' , onepointfixed='" & temp.onepointfixed
        sqlString1 += "' , onepointold='" & temp.onepointold
        sqlString1 += "' , onepointneg='" & temp.onepointneg

        ' iplanstartbank holds iplanstart. iplan1 to iplan10, iplanrate, iplanpercent and
        ' iplanlink match their fields.
        sqlString1 += "' , iplanstartbank='" & temp.iplanstart
        sqlString1 += "' , iplanpercent='" & temp.iplanpercent
        sqlString1 += "' , iplanrate='" & temp.iplanrate
        sqlString1 += "' , iplan1='" & temp.iplan1
        sqlString1 += "' , iplan2='" & temp.iplan2
        sqlString1 += "' , iplan3='" & temp.iplan3
        sqlString1 += "' , iplan4='" & temp.iplan4
        sqlString1 += "' , iplan5='" & temp.iplan5
        sqlString1 += "' , iplan6='" & temp.iplan6
        sqlString1 += "' , iplan7='" & temp.iplan7
        sqlString1 += "' , iplan8='" & temp.iplan8
        sqlString1 += "' , iplan9='" & temp.iplan9
        sqlString1 += "' , iplan10='" & temp.iplan10
        sqlString1 += "' , iplanlink='" & temp.iplanlink


        ' The laylevel columns take fields of identical names.
        sqlString1 += "' , laylevelstart='" & temp.laylevelstart
        sqlString1 += "' , laylevelper='" & temp.laylevelper
        sqlString1 += "' , laylevelrecalc='" & temp.laylevelrecalc
        sqlString1 += "' , laylevelratchet='" & temp.laylevelratchet
        sqlString1 += "' , laylevelusenumberbets='" & temp.laylevelusenumberbets
        sqlString1 += "' , laylevelnumberbets='" & temp.laylevelnumberbets

        ' layperliability1 holds layperliabilitypercent, layperliability2 holds
        ' layperliabilitybank, and layperliabratch holds layperliabratchet. The other layperliab
        ' columns keep their field names.
        sqlString1 += "' , layperliability1='" & temp.layperliabilitypercent
        sqlString1 += "' , layperliability2='" & temp.layperliabilitybank
        sqlString1 += "' , layperliabratch='" & temp.layperliabratchet
        sqlString1 += "' , layperliabrecalc='" & temp.layperliabrecalc
        sqlString1 += "' , layperliabusenumberbets='" & temp.layperliabusenumberbets
        sqlString1 += "' , layperliabnumberbets='" & temp.layperliabnumberbets

        ' laymixed1, laymixed2 and laymixed3 hold laymixedstakevalue, laymixedliabvalue and
        ' laymixedcutoffvalue. laymixreverse holds laymixedreverse.
        sqlString1 += "' , laymixstart='" & temp.laymixstart
        sqlString1 += "' , laymixed1='" & temp.laymixedstakevalue
        sqlString1 += "' , laymixed2='" & temp.laymixedliabvalue
        sqlString1 += "' , laymixed3='" & temp.laymixedcutoffvalue
        sqlString1 += "' , laymixreverse='" & temp.laymixedreverse
        sqlString1 += "' , laymixedrecalc='" & temp.laymixedrecalc
        sqlString1 += "' , laymixedratchet='" & temp.laymixedratchet
        sqlString1 += "' , laymixedusenumberbets='" & temp.laymixedusenumberbets
        sqlString1 += "' , laymixednumberbets='" & temp.laymixednumberbets

        ' The maria columns drop the lay prefix. mariabands holds laymariabands, mariastart holds
        ' laymariabank, and mariadays holds laymariadaysbets. Each marialN and mariapN takes
        ' laymarialN or laymariapN of the same number, written in the order l1 to l3, p1 to p3, l4
        ' to l6, then p4 to p6.
        sqlString1 += "' , mariabands='" & temp.laymariabands
        sqlString1 += "' , mariastart='" & temp.laymariabank
        sqlString1 += "' , mariadays='" & temp.laymariadaysbets
        sqlString1 += "' , marianewday='" & temp.laymarianewday
        sqlString1 += "' , marialiab='" & temp.laymarialiab
        sqlString1 += "' , marial1='" & temp.laymarial1
        sqlString1 += "' , marial2='" & temp.laymarial2
        sqlString1 += "' , marial3='" & temp.laymarial3
        sqlString1 += "' , mariap1='" & temp.laymariap1
        sqlString1 += "' , mariap2='" & temp.laymariap2
        sqlString1 += "' , mariap3='" & temp.laymariap3
        sqlString1 += "' , marial4='" & temp.laymarial4
        sqlString1 += "' , marial5='" & temp.laymarial5
        sqlString1 += "' , marial6='" & temp.laymarial6
        sqlString1 += "' , mariap4='" & temp.laymariap4
        sqlString1 += "' , mariap5='" & temp.laymariap5
        sqlString1 += "' , mariap6='" & temp.laymariap6

        ' The six laygoff columns take fields of identical names.
        sqlString1 += "' , laygoffstart='" & temp.laygoffstart
        sqlString1 += "' , laygoffpercent='" & temp.laygoffpercent
        sqlString1 += "' , laygoffswitch='" & temp.laygoffswitch
        sqlString1 += "' , laygofflarge='" & temp.laygofflarge
        sqlString1 += "' , laygoffrecover='" & temp.laygoffrecover
        sqlString1 += "' , laygoffcom='" & temp.laygoffcom

        ' layladder2 holds layladdercutoff. The other layladder columns keep their field names.
        sqlString1 += "' , layladderstart='" & temp.layladderstart
        sqlString1 += "' , layladderper='" & temp.layladderper
        sqlString1 += "' , layladder2='" & temp.layladdercutoff
        sqlString1 += "' , layladderreccom='" & temp.layladderreccom
        sqlString1 += "' , layladderratchet='" & temp.layladderratchet
        sqlString1 += "' , layladdertreatloss='" & temp.layladdertreatloss

        ' kellyliab holds laykellyliab. laykelly1 to laykelly4 hold laykellyexpected,
        ' laykellydivisor, laykellybank and laykellyfixed, in that order.
        sqlString1 += "' , kellyliab='" & temp.laykellyliab
        sqlString1 += "' , laykelly1='" & temp.laykellyexpected
        sqlString1 += "' , laykelly2='" & temp.laykellydivisor
        sqlString1 += "' , laykelly3='" & temp.laykellybank
        sqlString1 += "' , laykelly4='" & temp.laykellyfixed

        sqlString1 += "' , lay14start='" & temp.lay14start
        sqlString1 += "' , lay14per='" & temp.lay14per
        sqlString1 += "' , lay14link='" & temp.lay14link
        sqlString1 += "' , lay14treatloss='" & temp.lay14treatloss

        ' hipro3 holds layhiprostartbank and hipro4 holds layhipropercent. hiprolink and
        ' hiprotreatloss hold layhiprolink and layhiprotreatloss.
        sqlString1 += "' , hipro3='" & temp.layhiprostartbank
        sqlString1 += "' , hipro4='" & temp.layhipropercent
        sqlString1 += "' , hiprolink='" & temp.layhiprolink
        sqlString1 += "' , hiprotreatloss='" & temp.layhiprotreatloss

        ' The perrec columns drop the lay prefix of their fields. For example, perrecstart holds
        ' layperrecstart.
        sqlString1 += "' , perrecstart='" & temp.layperrecstart
        sqlString1 += "' , perrecpercent='" & temp.layperrecpercent
        sqlString1 += "' , perrecamount='" & temp.layperrecamount
        sqlString1 += "' , perreccycle='" & temp.layperreccycle
        sqlString1 += "' , perreclink='" & temp.layperreclink
        sqlString1 += "' , perrecbets='" & temp.layperrecbets
        sqlString1 += "' , perreccom='" & temp.layperreccom
        sqlString1 += "' , perrecinitialstake='" & temp.layperrecinitialstake
        sqlString1 += "' , perrectreatloss='" & temp.layperrectreatloss

        ' A second perrec set repeats the same nine settings with a liab suffix, again without the
        ' lay prefix. perrectype holds layperrectype and closes the group.
        sqlString1 += "' , perrecstartliab='" & temp.layperrecstartliab
        sqlString1 += "' , perrecpercentliab='" & temp.layperrecpercentliab
        sqlString1 += "' , perrecamountliab='" & temp.layperrecamountliab
        sqlString1 += "' , perreccycleliab='" & temp.layperreccycleliab
        sqlString1 += "' , perreclinkliab='" & temp.layperreclinkliab
        sqlString1 += "' , perrecbetsliab='" & temp.layperrecbetsliab
        sqlString1 += "' , perreccomliab='" & temp.layperreccomliab
        sqlString1 += "' , perrecinitialstakeliab='" & temp.layperrecinitialstakeliab
        sqlString1 += "' , perrectreatlossliab='" & temp.layperrectreatlossliab
        sqlString1 += "' , perrectype='" & temp.layperrectype

        ' The lay counterpart of the xyz block runs layxyZ1 to layxyZ20 from layxyz1 to layxyz20.
        ' The capital Z does not matter to SQLite.
        sqlString1 += "' , layxyZ1='" & temp.layxyz1
        sqlString1 += "' , layxyZ2='" & temp.layxyz2
        sqlString1 += "' , layxyZ3='" & temp.layxyz3
        sqlString1 += "' , layxyZ4='" & temp.layxyz4
        sqlString1 += "' , layxyZ5='" & temp.layxyz5

        sqlString1 += "' , layxyZ6='" & temp.layxyz6
        sqlString1 += "' , layxyZ7='" & temp.layxyz7
        sqlString1 += "' , layxyZ8='" & temp.layxyz8
        sqlString1 += "' , layxyZ9='" & temp.layxyz9
        sqlString1 += "' , layxyZ10='" & temp.layxyz10

        sqlString1 += "' , layxyZ11='" & temp.layxyz11
        sqlString1 += "' , layxyZ12='" & temp.layxyz12
        sqlString1 += "' , layxyZ13='" & temp.layxyz13
        sqlString1 += "' , layxyZ14='" & temp.layxyz14
        sqlString1 += "' , layxyZ15='" & temp.layxyz15

        sqlString1 += "' , layxyZ16='" & temp.layxyz16
        sqlString1 += "' , layxyZ17='" & temp.layxyz17
        sqlString1 += "' , layxyZ18='" & temp.layxyz18
        sqlString1 += "' , layxyZ19='" & temp.layxyz19
        sqlString1 += "' , layxyZ20='" & temp.layxyz20

        sqlString1 += "' , layxyzstart='" & temp.layxyzstart
        sqlString1 += "' , layxyzper='" & temp.layxyzper

        sqlString1 += "' , layxyZwin='" & temp.layxyzwin
        sqlString1 += "' , layxyZlose='" & temp.layxyzlose
        sqlString1 += "' , layxyZseq='" & temp.layxyzseq
        sqlString1 += "' , layxyzlink='" & temp.layxyzlink
        sqlString1 += "' , layxyzresettargetv='" & temp.layxyzresettargetv
        sqlString1 += "' , layxyztargetv='" & temp.layxyztargetv

        ' The layupdown columns take fields of identical names.
        sqlString1 += "' , layupdownstart='" & temp.layupdownstart
        sqlString1 += "' , layupdownper='" & temp.layupdownper
        sqlString1 += "' , layupdownwin='" & temp.layupdownwin
        sqlString1 += "' , layupdownlose='" & temp.layupdownlose

        ' The layonepoint group mirrors the onepoint renames: the bank column holds
        ' layonepointstartbank, the per column holds layonepointpercent, and the link column holds
        ' layonepointlinked. lay1pointtreatloss keeps its field name.
        sqlString1 += "' , layonepointbank='" & temp.layonepointstartbank
        sqlString1 += "' , layonepointper='" & temp.layonepointpercent
        sqlString1 += "' , layonepointlink='" & temp.layonepointlinked
        sqlString1 += "' , layonepointfixedlink='" & temp.layonepointfixedlink
        sqlString1 += "' , layonepointfixed='" & temp.layonepointfixed
        sqlString1 += "' , layonepointold='" & temp.layonepointold
        sqlString1 += "' , layonepointneg='" & temp.layonepointneg
        sqlString1 += "' , lay1pointtreatloss='" & temp.lay1pointtreatloss

        ' These columns, together with betplacement, bsp, comswitchsystem, comsystem and
        ' resumerefresh below, are also written by savegeneral. Calling saveback after savegeneral
        ' replaces whatever savegeneral stored in them.
        sqlString1 += "' , teststake='" & temp.teststake
        sqlString1 += "' , useteststake='" & temp.useteststake

        sqlString1 += "' , betplacement='" & temp.betplacement
        sqlString1 += "' , bsp='" & temp.bsp
        sqlString1 += "' , comswitchsystem='" & temp.comswitchsystem
        sqlString1 += "' , comsystem='" & temp.comsystem

        sqlString1 += "' , includecancel='" & temp.includecancel
        sqlString1 += "' , quickresultsplit='" & temp.quickresultsplit
        ' This is the last value. Its closing quote comes from the start of the WHERE fragment, so
        ' a new column must be inserted before this line and must begin with the same quote-comma
        ' prefix as its neighbours.
        sqlString1 += "', resumerefresh = '" & temp.resumerefresh
        ' Both keys pass through sqltext. If no row matches the pair, nothing is written. If
        ' several rows share the pair, all of them receive these values.
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            ' A failed update shows the error and returns normally. The caller gets no return
            ' value or exception from which to tell that the save did not happen.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves automation settings for one system into Ustaking2. These are the autodrift, autosteam,
    ''' search, usteam, time window, autoglobalsteam, json steam and json time columns, plus day1t
    ''' to day7t. Ustaking2 names its key columns profile2 and system2, so the WHERE clause differs
    ''' from the one used for Ustaking. Only autousesearch and autosearch are escaped.
    ''' </summary>
    Sub saveback2(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        ' Ustaking2 lives in the same ustaking.db3 file as Ustaking. Each routine still opens its
        ' own connection to reach it.
        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking2 SET "
        sqlString1 += "autodrifttickon='" & temp.autodrifttickon
        sqlString1 += "' , autodriftpercenton='" & temp.autodriftpercenton
        sqlString1 += "' , autodrifttick='" & temp.autodrifttick
        ' The space after = in some fragments, as in autodriftpercent= ', is plain whitespace
        ' between tokens and does not change the statement.
        sqlString1 += "' , autodriftpercent= '" & temp.autodriftpercent
        sqlString1 += "' , autosteamtickon='" & temp.autosteamtickon
        sqlString1 += "' , autosteampercenton='" & temp.autosteampercenton
        sqlString1 += "' , autosteamtick='" & temp.autosteamtick
        sqlString1 += "' , autosteampercent='" & temp.autosteampercent
        ' These two values are the only text values in this statement that pass through sqltext.
        ' All the others are appended unchanged.
        sqlString1 += "' , autousesearch='" & sqltext(temp.autousesearch)
        sqlString1 += "' , autosearch='" & sqltext(temp.autosearch)
        sqlString1 += "' , autocheckuser1='" & temp.autocheckuser1
        sqlString1 += "' , autocheckuser2='" & temp.autocheckuser2
        sqlString1 += "' , autochecktipster='" & temp.autochecktipster
        sqlString1 += "' , usteamon= '" & temp.usteamon
        sqlString1 += "' , usteamop='" & temp.usteamop
        sqlString1 += "' , usteam='" & temp.usteam
        sqlString1 += "' , usteamticks='" & temp.usteamticks

        ' Two separate start and end pairs are stored, autotime1 and autotime2, and autotime3 and
        ' autotime4. Each pair is written next to its own autousetime column.
        sqlString1 += "' , autousetime='" & temp.autousetime
        sqlString1 += "' , autotime1='" & temp.autotime1
        sqlString1 += "' , autotime2='" & temp.autotime2
        sqlString1 += "' , autousetime2='" & temp.autousetime2
        sqlString1 += "' , autotime3='" & temp.autotime3
        sqlString1 += "' , autotime4='" & temp.autotime4

        sqlString1 += "' , autoglobalsteamon= '" & temp.autoglobalsteamon
        sqlString1 += "' , autoglobalsteamop='" & temp.autoglobalsteamop
        sqlString1 += "' , autoglobalsteam='" & temp.autoglobalsteam
        sqlString1 += "' , autoglobalsteamticks='" & temp.autoglobalsteamticks

        ' The json steam and json time columns follow the same layout as the auto ones above. They
        ' are stored in Ustaking2, whereas savexml writes the other json settings to Ustaking.
        sqlString1 += "' , jsonsteamon= '" & temp.jsonsteamon
        sqlString1 += "' , jsonsteamop='" & temp.jsonsteamop
        sqlString1 += "' , jsonsteam='" & temp.jsonsteam
        sqlString1 += "' , jsonsteamticks='" & temp.jsonsteamticks

        sqlString1 += "' , jsonusetime='" & temp.jsonusetime
        sqlString1 += "' , jsontime1='" & temp.jsontime1
        sqlString1 += "' , jsontime2='" & temp.jsontime2
        sqlString1 += "' , jsonusetime2='" & temp.jsonusetime2
        sqlString1 += "' , jsontime3='" & temp.jsontime3
        sqlString1 += "' , jsontime4='" & temp.jsontime4

        ' day1t to day7t are separate columns from day1 to day7. savedaysrefresh writes day1 to
        ' day7 in the same Ustaking2 row.
        sqlString1 += "' , day1t='" & temp.day1t
        sqlString1 += "' , day2t='" & temp.day2t
        sqlString1 += "' , day3t= '" & temp.day3t
        sqlString1 += "' , day4t='" & temp.day4t
        sqlString1 += "' , day5t='" & temp.day5t
        sqlString1 += "' , day6t='" & temp.day6t
        sqlString1 += "' , day7t='" & temp.day7t
        ' The row is matched on profile2 and system2. A system that has a Ustaking row but no
        ' Ustaking2 row is left unchanged by this statement, and no error is raised.
        sqlString1 += "' WHERE profile2='" & sqltext(profile) & "' AND system2='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Updates only the user filter columns of the Ustaking row for this profile and system. These
    ''' are the ufav, win, place, extra and runner limits, the matched amount, utick and userclear.
    ''' Every other column keeps what saveback or another routine last wrote. None of these values
    ''' pass through sqltext.
    ''' </summary>
    Sub saveuserinput(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "

        ' ufavop pairs with ufavrank and ufavop2 with ufavrank2. ufavclear and ufavclearvalue
        ' follow as a flag and its value.
        sqlString1 += "ufavop='" & temp.ufavop
        sqlString1 += "' , ufavrank='" & temp.ufavrank
        sqlString1 += "' , ufavop2='" & temp.ufavop2
        sqlString1 += "' , ufavrank2='" & temp.ufavrank2
        sqlString1 += "' , ufavclear='" & temp.ufavclear
        sqlString1 += "' , ufavclearvalue='" & temp.ufavclearvalue

        sqlString1 += "' , uminwin='" & temp.uminwin
        sqlString1 += "' , umaxwin='" & temp.umaxwin
        sqlString1 += "' , uminplace='" & temp.uminplace
        sqlString1 += "' , umaxplace='" & temp.umaxplace
        sqlString1 += "' , uminextra='" & temp.uminextra
        sqlString1 += "' , umaxextra='" & temp.umaxextra
        sqlString1 += "' , uminrunners='" & temp.uminrunners
        sqlString1 += "' , umaxrunners='" & temp.umaxrunners
        sqlString1 += "' , uamountmatchedcheck='" & temp.uamountmatchedcheck
        sqlString1 += "' , uamountmatchedvalue='" & temp.uamountmatchedvalue
        sqlString1 += "' , utick='" & temp.utick
        sqlString1 += "' , userclear='" & temp.userclear
        ' The doubled space before AND is only whitespace. It does not change how the statement
        ' matches rows.
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "'  AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Updates the automatic selection columns of the Ustaking row for this profile and system.
    ''' These are the win, place, extra and runner limits, the favourite operators, four string
    ''' filters, and eight numbered grey and favourite rule slots. Only string1v to string4v pass
    ''' through sqltext.
    ''' </summary>
    Sub saveautoinput(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "

        sqlString1 += "autominwin='" & temp.autominwin
        sqlString1 += "' , automaxwin='" & temp.automaxwin
        sqlString1 += "' , autominplace='" & temp.autominplace
        sqlString1 += "' , automaxplace='" & temp.automaxplace
        sqlString1 += "' , autominextra='" & temp.autominextra
        sqlString1 += "' , automaxextra='" & temp.automaxextra
        sqlString1 += "' , autodynamic='" & temp.autodynamic
        sqlString1 += "' , autominrunners='" & temp.autominrunners
        sqlString1 += "' , automaxrunners='" & temp.automaxrunners
        sqlString1 += "' , autoamountmatchedcheck='" & temp.autoamountmatchedcheck
        sqlString1 += "' , autoamountmatchedvalue='" & temp.autoamountmatchedvalue

        ' autofavrankx2 pairs with autofavop2 here. autofavrank2, written later, is a separate
        ' column in the numbered favourite slots.
        sqlString1 += "' , autofavop='" & temp.autofavop
        sqlString1 += "' , autofavrank='" & temp.autofavrank
        sqlString1 += "' , autofavop2='" & temp.autofavop2
        sqlString1 += "' , autofavrankx2='" & temp.autofavrankx2

        sqlString1 += "' , autotick='" & temp.autotick
        ' The usestring flags are appended unchanged, while their matching string1v to string4v
        ' texts are escaped. A quote in a filter string is therefore stored doubled in the SQL and
        ' read back as one quote.
        sqlString1 += "' , usestring1v='" & temp.usestring1v
        sqlString1 += "' , usestring2v='" & temp.usestring2v
        sqlString1 += "' , usestring3v='" & temp.usestring3v
        sqlString1 += "' , usestring4v='" & temp.usestring4v
        sqlString1 += "' , string1v='" & sqltext(temp.string1v)
        sqlString1 += "' , string2v='" & sqltext(temp.string2v)
        sqlString1 += "' , string3v='" & sqltext(temp.string3v)
        sqlString1 += "' , string4v='" & sqltext(temp.string4v)
        sqlString1 += "' , autotypemaster='" & temp.autotypemaster

        ' The grey rules use eight numbered slots, each spread over six columns: check, op, fav,
        ' min, max and add. They are written one column type at a time, not slot by slot, so
        ' adding a ninth slot means adding one line to each of the six runs.
        sqlString1 += "' , autogreycheck1='" & temp.autogreycheck1
        sqlString1 += "' , autogreycheck2='" & temp.autogreycheck2
        sqlString1 += "' , autogreycheck3='" & temp.autogreycheck3
        sqlString1 += "' , autogreycheck4='" & temp.autogreycheck4
        sqlString1 += "' , autogreycheck5='" & temp.autogreycheck5
        sqlString1 += "' , autogreycheck6='" & temp.autogreycheck6
        sqlString1 += "' , autogreycheck7='" & temp.autogreycheck7
        sqlString1 += "' , autogreycheck8='" & temp.autogreycheck8
        sqlString1 += "' , autogreyop1='" & temp.autogreyop1
        sqlString1 += "' , autogreyop2='" & temp.autogreyop2
        sqlString1 += "' , autogreyop3='" & temp.autogreyop3
        sqlString1 += "' , autogreyop4='" & temp.autogreyop4
        sqlString1 += "' , autogreyop5='" & temp.autogreyop5
        sqlString1 += "' , autogreyop6='" & temp.autogreyop6
        sqlString1 += "' , autogreyop7='" & temp.autogreyop7
        sqlString1 += "' , autogreyop8='" & temp.autogreyop8
        sqlString1 += "' , autogreyfav1='" & temp.autogreyfav1
        sqlString1 += "' , autogreyfav2='" & temp.autogreyfav2
        sqlString1 += "' , autogreyfav3='" & temp.autogreyfav3
        sqlString1 += "' , autogreyfav4='" & temp.autogreyfav4
        sqlString1 += "' , autogreyfav5='" & temp.autogreyfav5
        sqlString1 += "' , autogreyfav6='" & temp.autogreyfav6
        sqlString1 += "' , autogreyfav7='" & temp.autogreyfav7
        sqlString1 += "' , autogreyfav8='" & temp.autogreyfav8

        sqlString1 += "' , autogreymin1='" & temp.autogreymin1
        sqlString1 += "' , autogreymin2='" & temp.autogreymin2
        sqlString1 += "' , autogreymin3='" & temp.autogreymin3
        sqlString1 += "' , autogreymin4='" & temp.autogreymin4
        sqlString1 += "' , autogreymin5='" & temp.autogreymin5
        sqlString1 += "' , autogreymin6='" & temp.autogreymin6
        sqlString1 += "' , autogreymin7='" & temp.autogreymin7
        sqlString1 += "' , autogreymin8='" & temp.autogreymin8
        sqlString1 += "' , autogreymax1='" & temp.autogreymax1
        sqlString1 += "' , autogreymax2='" & temp.autogreymax2
        sqlString1 += "' , autogreymax3='" & temp.autogreymax3
        sqlString1 += "' , autogreymax4='" & temp.autogreymax4
        sqlString1 += "' , autogreymax5='" & temp.autogreymax5
        sqlString1 += "' , autogreymax6='" & temp.autogreymax6
        sqlString1 += "' , autogreymax7='" & temp.autogreymax7
        sqlString1 += "' , autogreymax8='" & temp.autogreymax8
        sqlString1 += "' , autogreyadd1='" & temp.autogreyadd1
        sqlString1 += "' , autogreyadd2='" & temp.autogreyadd2
        sqlString1 += "' , autogreyadd3='" & temp.autogreyadd3
        sqlString1 += "' , autogreyadd4='" & temp.autogreyadd4
        sqlString1 += "' , autogreyadd5='" & temp.autogreyadd5
        sqlString1 += "' , autogreyadd6='" & temp.autogreyadd6
        sqlString1 += "' , autogreyadd7='" & temp.autogreyadd7
        sqlString1 += "' , autogreyadd8='" & temp.autogreyadd8

        ' The favourite rules use the same eight-slot layout with check, rank, min, max and add
        ' columns. The chancecheck and chance columns further on add two more eight-slot runs.
        sqlString1 += "' , autofavcheck1='" & temp.autofavcheck1
        sqlString1 += "' , autofavcheck2='" & temp.autofavcheck2
        sqlString1 += "' , autofavcheck3='" & temp.autofavcheck3
        sqlString1 += "' , autofavcheck4='" & temp.autofavcheck4
        sqlString1 += "' , autofavcheck5='" & temp.autofavcheck5
        sqlString1 += "' , autofavcheck6='" & temp.autofavcheck6
        sqlString1 += "' , autofavcheck7='" & temp.autofavcheck7
        sqlString1 += "' , autofavcheck8='" & temp.autofavcheck8
        sqlString1 += "' , autofavrank1='" & temp.autofavrank1
        sqlString1 += "' , autofavrank2='" & temp.autofavrank2
        sqlString1 += "' , autofavrank3='" & temp.autofavrank3
        sqlString1 += "' , autofavrank4='" & temp.autofavrank4
        sqlString1 += "' , autofavrank5='" & temp.autofavrank5
        sqlString1 += "' , autofavrank6='" & temp.autofavrank6
        sqlString1 += "' , autofavrank7='" & temp.autofavrank7
        sqlString1 += "' , autofavrank8='" & temp.autofavrank8
        sqlString1 += "' , autofavmin1='" & temp.autofavmin1
        sqlString1 += "' , autofavmin2='" & temp.autofavmin2
        sqlString1 += "' , autofavmin3='" & temp.autofavmin3
        sqlString1 += "' , autofavmin4='" & temp.autofavmin4
        sqlString1 += "' , autofavmin5='" & temp.autofavmin5
        sqlString1 += "' , autofavmin6='" & temp.autofavmin6
        sqlString1 += "' , autofavmin7='" & temp.autofavmin7
        sqlString1 += "' , autofavmin8='" & temp.autofavmin8
        sqlString1 += "' , autofavmax1='" & temp.autofavmax1
        sqlString1 += "' , autofavmax2='" & temp.autofavmax2
        sqlString1 += "' , autofavmax3='" & temp.autofavmax3
        sqlString1 += "' , autofavmax4='" & temp.autofavmax4
        sqlString1 += "' , autofavmax5='" & temp.autofavmax5
        sqlString1 += "' , autofavmax6='" & temp.autofavmax6
        sqlString1 += "' , autofavmax7='" & temp.autofavmax7
        sqlString1 += "' , autofavmax8='" & temp.autofavmax8
        sqlString1 += "' , autofavadd1='" & temp.autofavadd1
        sqlString1 += "' , autofavadd2='" & temp.autofavadd2
        sqlString1 += "' , autofavadd3='" & temp.autofavadd3
        sqlString1 += "' , autofavadd4='" & temp.autofavadd4
        sqlString1 += "' , autofavadd5='" & temp.autofavadd5
        sqlString1 += "' , autofavadd6='" & temp.autofavadd6
        sqlString1 += "' , autofavadd7='" & temp.autofavadd7
        sqlString1 += "' , autofavadd8='" & temp.autofavadd8

        sqlString1 += "' , autofavchancecheck1='" & temp.autofavchancecheck1
        sqlString1 += "' , autofavchancecheck2='" & temp.autofavchancecheck2
        sqlString1 += "' , autofavchancecheck3='" & temp.autofavchancecheck3
        sqlString1 += "' , autofavchancecheck4='" & temp.autofavchancecheck4
        sqlString1 += "' , autofavchancecheck5='" & temp.autofavchancecheck5
        sqlString1 += "' , autofavchancecheck6='" & temp.autofavchancecheck6
        sqlString1 += "' , autofavchancecheck7='" & temp.autofavchancecheck7
        sqlString1 += "' , autofavchancecheck8='" & temp.autofavchancecheck8
        sqlString1 += "' , autofavchance1='" & temp.autofavchance1
        sqlString1 += "' , autofavchance2='" & temp.autofavchance2
        sqlString1 += "' , autofavchance3='" & temp.autofavchance3
        sqlString1 += "' , autofavchance4='" & temp.autofavchance4
        sqlString1 += "' , autofavchance5='" & temp.autofavchance5
        sqlString1 += "' , autofavchance6='" & temp.autofavchance6
        sqlString1 += "' , autofavchance7='" & temp.autofavchance7
        sqlString1 += "' , autofavchance8='" & temp.autofavchance8
        ' autofavreverse is a single flag after the slot runs. Its closing quote is supplied by
        ' the WHERE fragment that follows.
        sqlString1 += "' , autofavreverse='" & temp.autofavreverse
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "'  AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the five autosystem columns of one Ustaking row, none of them escaped. Other columns
    ''' of that row are not touched.
    ''' </summary>
    Sub savemastersystems(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "

        sqlString1 += "autosystem1='" & temp.autosystem1
        sqlString1 += "' , autosystem2='" & temp.autosystem2
        sqlString1 += "' , autosystem3='" & temp.autosystem3
        sqlString1 += "' , autosystem4='" & temp.autosystem4
        sqlString1 += "' , autosystem5='" & temp.autosystem5
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the json settings of one system (source, tipster, refresh and filter limits) into the
    ''' Ustaking row for this profile and system. No file is produced. Only jsonurl and jsontipster
    ''' pass through sqltext.
    ''' </summary>
    Sub savexml(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "
        ' A URL or tipster name containing a quote has it doubled by sqltext, so the text is
        ' stored exactly as held in temp.
        sqlString1 += "jsonurl='" & sqltext(temp.jsonurl)
        sqlString1 += "' , jsontipster='" & sqltext(temp.jsontipster)
        sqlString1 += "' , jsonrefresh='" & temp.jsonrefresh
        sqlString1 += "' , jsondynamic='" & temp.jsondynamic
        sqlString1 += "' , jsonfavop='" & temp.jsonfavop
        sqlString1 += "' , jsonfavrank='" & temp.jsonfavrank
        sqlString1 += "' , jsonfavop2='" & temp.jsonfavop2
        sqlString1 += "' , jsonfavrank2='" & temp.jsonfavrank2
        sqlString1 += "' , jsonfavclear='" & temp.jsonfavclear
        sqlString1 += "' , jsonfavclearvalue='" & temp.jsonfavclearvalue

        ' The json limits are stored under their field names. The runner columns here are
        ' jsonminrunner and jsonmaxrunner, not the plural form used by the auto and user filters.
        sqlString1 += "' , jsonminwin='" & temp.jsonminwin
        sqlString1 += "' , jsonmaxwin='" & temp.jsonmaxwin
        sqlString1 += "' , jsonminplace='" & temp.jsonminplace
        sqlString1 += "' , jsonmaxplace='" & temp.jsonmaxplace
        sqlString1 += "' , jsonminextra='" & temp.jsonminextra
        sqlString1 += "' , jsonmaxextra='" & temp.jsonmaxextra
        sqlString1 += "' , jsonminrunner='" & temp.jsonminrunner
        sqlString1 += "' , jsonmaxrunner='" & temp.jsonmaxrunner
        sqlString1 += "' , jsonamountcheck='" & temp.jsonamountcheck
        sqlString1 += "' , jsonamount='" & temp.jsonamount
        sqlString1 += "' , jsontick='" & temp.jsontick
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves target and stop settings for one system with two separate UPDATE statements. The
    ''' series columns go to Ustaking, and the consecutive-result and winning-bet targets go to
    ''' Ustaking2. The two statements use different key column names.
    ''' </summary>
    Sub savetargets(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "
        ' The series settings come in two parallel sets, one for targets and one for stops. Each
        ' set has an on value, a do value, a fixed flag, a fixed amount, a percentage and an x
        ' check with its value.
        sqlString1 += "seriestarget='" & temp.seriestarget
        sqlString1 += "' , seriestargetdo='" & temp.seriestargetdo
        sqlString1 += "' , seriestargetfixed='" & temp.seriestargetfixed
        sqlString1 += "' , seriesfixtarget='" & temp.seriesfixtarget
        sqlString1 += "' , seriespertarget='" & temp.seriespertarget
        sqlString1 += "' , seriesxvaluecheck='" & temp.seriesxvaluecheck
        sqlString1 += "' , seriesxvalue='" & temp.seriesxvalue
        sqlString1 += "' , seriesstop='" & temp.seriesstop
        sqlString1 += "' , seriesstopdo='" & temp.seriesstopdo
        sqlString1 += "' , seriesstopfixed='" & temp.seriesstopfixed
        sqlString1 += "' , seriesfixstop='" & temp.seriesfixstop
        sqlString1 += "' , seriesperstop='" & temp.seriesperstop
        sqlString1 += "' , seriesxstopcheck='" & temp.seriesxstopcheck
        sqlString1 += "' , seriesxstop='" & temp.seriesxstop

        sqlString1 += "' WHERE profile='" & sqltext(profile) & "'  AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try

        ' The second statement opens its own connection to the same file and runs whether or not
        ' the first one succeeded. Nothing places the two in a transaction, so an error in one
        ' still leaves the other's columns saved.
        Dim cnn2 As SQLiteConnection
        Dim sqlString2 As String
        Dim cmd2 As SQLiteCommand

        cnn2 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString2 = "UPDATE Ustaking2 SET "
        sqlString2 += "consectargetc='" & temp.consectargetc
        sqlString2 += "' , consectargetv='" & temp.consectargetv
        sqlString2 += "' , consecstopc='" & temp.consecstopc
        sqlString2 += "' , consecstopv='" & temp.consecstopv
        sqlString2 += "' , winningbetstargetc='" & temp.winningbetstargetc
        sqlString2 += "' , winningbetstargetv='" & temp.winningbetstargetv
        ' Ustaking2 is matched on profile2 and system2. If that row is absent, these six columns
        ' are dropped without any message.
        sqlString2 += "' WHERE profile2='" & sqltext(profile) & "' AND system2='" & sqltext(system) & "'"
        sqlString2 += ";"
        cmd2 = New SQLiteCommand(sqlString2, cnn2)
        Try
            cnn2.Open()
            cmd2.ExecuteNonQuery()
            cnn2.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd2.Dispose()
            cnn2.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves general per-system options into the Ustaking row for this profile and system. These
    ''' are the test stake, bet placement, maximum stakes, bsp, commission, resume options and the
    ''' grusstime hour and minute. It overlaps saveback on seven columns, so the later of the two
    ''' calls decides them.
    ''' </summary>
    Sub savegeneral(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "

        sqlString1 += "teststake='" & temp.teststake
        sqlString1 += "' , useteststake='" & temp.useteststake

        sqlString1 += "' , betplacement='" & temp.betplacement
        ' The maximum stake flags and amounts are written only by this routine. saveback leaves
        ' them untouched.
        sqlString1 += "' , usemaxstakeback='" & temp.usemaxstakeback
        sqlString1 += "' , usemaxstakelay='" & temp.usemaxstakelay
        sqlString1 += "' , maxstakeback='" & temp.maxstakeback
        sqlString1 += "' , maxstakelay='" & temp.maxstakelay

        sqlString1 += "' , bsp='" & temp.bsp
        sqlString1 += "' , comswitchsystem='" & temp.comswitchsystem
        sqlString1 += "' , comsystem='" & temp.comsystem
        sqlString1 += "' , resumerefresh = '" & temp.resumerefresh
        sqlString1 += "' , resumearchive = '" & temp.resumearchive
        sqlString1 += "' , resumeupdate = '" & temp.resumeupdate
        sqlString1 += "' , resumeupdateprofit = '" & temp.resumeupdateprofit
        ' These grusstime columns belong to the system row in Ustaking. savesettings writes
        ' columns with the same names to usettings, which is a different table keyed by profile
        ' alone.
        sqlString1 += "' , grusstimehours = '" & temp.grusstimehours
        sqlString1 += "' , grusstimeminutes = '" & temp.grusstimeminutes

        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes day1 to day7 into the Ustaking2 row for this profile and system. Neither the day1t to
    ''' day7t columns nor any other column is changed.
    ''' </summary>
    Sub savedaysrefresh(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking2 SET "
        sqlString1 += "day1='" & temp.day1
        sqlString1 += "' , day2='" & temp.day2
        sqlString1 += "' , day3= '" & temp.day3
        sqlString1 += "' , day4='" & temp.day4
        sqlString1 += "' , day5='" & temp.day5
        sqlString1 += "' , day6='" & temp.day6
        sqlString1 += "' , day7='" & temp.day7
        sqlString1 += "' WHERE profile2='" & sqltext(profile) & "' AND system2='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Stores cellno, escaped through sqltext, and the exceldynamic flag in the Ustaking row for
    ''' this profile and system.
    ''' </summary>
    Sub saveexcel(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "
        sqlString1 += "cellno='" & sqltext(temp.cellno)

        sqlString1 += "' , exceldynamic='" & temp.exceldynamic
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the three detection columns userdetect, userconddetect and userclearu of one Ustaking
    ''' row, without escaping.
    ''' </summary>
    Sub savedetect(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "
        sqlString1 += "userdetect='" & temp.userdetect
        sqlString1 += "' , userconddetect='" & temp.userconddetect
        sqlString1 += "' , userclearu='" & temp.userclearu
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the bet timer columns, updateodds and systemfastresults of one Ustaking row. All
    ''' values are appended as they stand.
    ''' </summary>
    Sub savebettimer(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "

        sqlString1 += "bettimer='" & temp.bettimer
        sqlString1 += "' , bettimervalue='" & temp.bettimervalue
        sqlString1 += "' , bettimerassumewin='" & temp.bettimerassumewin
        sqlString1 += "' , bettimerupdate='" & temp.bettimerupdate
        sqlString1 += "' , updateodds='" & temp.updateodds
        sqlString1 += "' , systemfastresults='" & temp.systemfastresults
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Renames the display alias of one system by writing systemalias. The system key itself is
    ''' unchanged, so other routines still find the row by its original system value.
    ''' </summary>
    Sub savealias(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "

        ' The alias passes through sqltext. An alias such as Joe's plan is written as Joe''s plan
        ' inside the literal and stored with a single quote.
        sqlString1 += "systemalias = '" & sqltext(temp.systemalias)
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves bet placement rules for one system with two separate UPDATE statements. The criteria,
    ''' multiple-bet, selection and override columns go to Ustaking, and the multicheck100,
    ''' multicheck101 and multiselections columns go to Ustaking2. As in savetargets, the second
    ''' update runs even if the first one showed an error.
    ''' </summary>
    Sub saveplacement(ByVal system As String, ByVal temp As stakingvar, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand


        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE Ustaking SET "
        ' Criteria 1 to 4 and 7 to 10 each take four columns: on, market, operator and odds.
        ' Criteria 5 and 11 take a market and a split, and criteria 6 and 12 take a nobet value.
        sqlString1 += "criteria1on='" & temp.criteria1on
        sqlString1 += "' , criteria1market='" & temp.criteria1market
        sqlString1 += "' , criteria1operator='" & temp.criteria1operator
        sqlString1 += "' , criteria1odds='" & temp.criteria1odds

        sqlString1 += "' , criteria2on='" & temp.criteria2on
        sqlString1 += "' , criteria2market='" & temp.criteria2market
        sqlString1 += "' , criteria2operator='" & temp.criteria2operator
        sqlString1 += "' , criteria2odds='" & temp.criteria2odds

        sqlString1 += "' , criteria3on='" & temp.criteria3on
        sqlString1 += "' , criteria3market='" & temp.criteria3market
        sqlString1 += "' , criteria3operator='" & temp.criteria3operator
        sqlString1 += "' , criteria3odds='" & temp.criteria3odds

        sqlString1 += "' , criteria4on='" & temp.criteria4on
        sqlString1 += "' , criteria4market='" & temp.criteria4market
        sqlString1 += "' , criteria4operator='" & temp.criteria4operator
        sqlString1 += "' , criteria4odds='" & temp.criteria4odds

        sqlString1 += "' , criteria5market='" & temp.criteria5market
        sqlString1 += "' , criteria5split='" & temp.criteria5split
        sqlString1 += "' , criteria6nobet='" & temp.criteria6nobet

        sqlString1 += "' , criteria7on='" & temp.criteria7on
        sqlString1 += "' , criteria7market='" & temp.criteria7market
        sqlString1 += "' , criteria7operator='" & temp.criteria7operator
        sqlString1 += "' , criteria7odds='" & temp.criteria7odds

        sqlString1 += "' , criteria8on='" & temp.criteria8on
        sqlString1 += "' , criteria8market='" & temp.criteria8market
        sqlString1 += "' , criteria8operator='" & temp.criteria8operator
        sqlString1 += "' , criteria8odds='" & temp.criteria8odds

        sqlString1 += "' , criteria9on='" & temp.criteria9on
        sqlString1 += "' , criteria9market='" & temp.criteria9market
        sqlString1 += "' , criteria9operator='" & temp.criteria9operator
        sqlString1 += "' , criteria9odds='" & temp.criteria9odds

        sqlString1 += "' , criteria10on='" & temp.criteria10on
        sqlString1 += "' , criteria10market='" & temp.criteria10market
        sqlString1 += "' , criteria10operator='" & temp.criteria10operator
        sqlString1 += "' , criteria10odds='" & temp.criteria10odds

        sqlString1 += "' , criteria11market='" & temp.criteria11market
        sqlString1 += "' , criteria11split='" & temp.criteria11split
        sqlString1 += "' , criteria12nobet='" & temp.criteria12nobet

        ' The field and the column are both spelled crtieria13market, so a rename has to change
        ' both sides together. criteria14 and criteria15 have market, operator and odds columns
        ' but no on column.
        sqlString1 += "' , crtieria13market='" & temp.crtieria13market
        sqlString1 += "' , criteria11on='" & temp.criteria11on
        sqlString1 += "' , criteria12on='" & temp.criteria12on

        sqlString1 += "' , criteria14market='" & temp.criteria14market
        sqlString1 += "' , criteria15market='" & temp.criteria15market
        sqlString1 += "' , criteria14operator='" & temp.criteria14operator
        sqlString1 += "' , criteria15operator='" & temp.criteria15operator
        sqlString1 += "' , criteria14odds='" & temp.criteria14odds
        sqlString1 += "' , criteria15odds='" & temp.criteria15odds

        sqlString1 += "' , singlebetcheck='" & temp.singlebetcheck
        sqlString1 += "' , multibetscheck='" & temp.multibetscheck

        ' multicheck1 to multicheck4 come first. The two multimin sets that follow each hold a
        ' minimum, its odds, an equal value and the equal odds.
        sqlString1 += "' , multicheck1='" & temp.multicheck1
        sqlString1 += "' , multicheck2='" & temp.multicheck2
        sqlString1 += "' , multicheck3='" & temp.multicheck3
        sqlString1 += "' , multicheck4='" & temp.multicheck4

        sqlString1 += "' , multimin='" & temp.multimin
        sqlString1 += "' , multiminodds='" & temp.multiminodds
        sqlString1 += "' , multiminequal='" & temp.multiminequal
        sqlString1 += "' , multiminequalodds='" & temp.multiminequalodds

        sqlString1 += "' , multimin2='" & temp.multimin2
        sqlString1 += "' , multiminodds2='" & temp.multiminodds2
        sqlString1 += "' , multiminequal2='" & temp.multiminequal2
        sqlString1 += "' , multiminequalodds2='" & temp.multiminequalodds2

        sqlString1 += "' , multidutch='" & temp.multidutch
        sqlString1 += "' , multinobet='" & temp.multinobet
        sqlString1 += "' , multidosingleoptions='" & temp.multidosingleoptions

        ' The multisingle rules come in three groups. Each group holds two checks, two markets,
        ' two operators and two odds, and ends with one domarket and one nobet column numbered 1,
        ' 2 and 3.
        sqlString1 += "' , multisinglecheck1='" & temp.multisinglecheck1
        sqlString1 += "' , multisinglecheck2='" & temp.multisinglecheck2

        sqlString1 += "' , multisinglemarket1='" & temp.multisinglemarket1
        sqlString1 += "' , multisinglemarket2='" & temp.multisinglemarket2

        sqlString1 += "' , multisingleop1='" & temp.multisingleop1
        sqlString1 += "' , multisingleop2='" & temp.multisingleop2

        sqlString1 += "' , multisingleodds1='" & temp.multisingleodds1
        sqlString1 += "' , multisingleodds2='" & temp.multisingleodds2

        sqlString1 += "' , multisingledomarket1='" & temp.multisingledomarket1
        sqlString1 += "' , multisinglenobet1='" & temp.multisinglenobet1

        sqlString1 += "' , multisinglecheck3='" & temp.multisinglecheck3
        sqlString1 += "' , multisinglecheck4='" & temp.multisinglecheck4

        sqlString1 += "' , multisinglemarket3='" & temp.multisinglemarket3
        sqlString1 += "' , multisinglemarket4='" & temp.multisinglemarket4

        sqlString1 += "' , multisingleop3='" & temp.multisingleop3
        sqlString1 += "' , multisingleop4='" & temp.multisingleop4

        sqlString1 += "' , multisingleodds3='" & temp.multisingleodds3
        sqlString1 += "' , multisingleodds4='" & temp.multisingleodds4

        sqlString1 += "' , multisingledomarket2='" & temp.multisingledomarket2
        sqlString1 += "' , multisinglenobet2='" & temp.multisinglenobet2

        sqlString1 += "' , multisinglecheck5='" & temp.multisinglecheck5
        sqlString1 += "' , multisinglecheck6='" & temp.multisinglecheck6

        sqlString1 += "' , multisinglemarket5='" & temp.multisinglemarket5
        sqlString1 += "' , multisinglemarket6='" & temp.multisinglemarket6

        sqlString1 += "' , multisingleop5='" & temp.multisingleop5
        sqlString1 += "' , multisingleop6='" & temp.multisingleop6

        sqlString1 += "' , multisingleodds5='" & temp.multisingleodds5
        sqlString1 += "' , multisingleodds6='" & temp.multisingleodds6

        sqlString1 += "' , multisingledomarket3='" & temp.multisingledomarket3
        sqlString1 += "' , multisinglenobet3='" & temp.multisinglenobet3


        ' sel1 to sel4 each write the same seventeen columns: on2c, market1v and market2v, op1v
        ' and op2v, odds1v and odds2v, place1v and place2v, on4c, market3v and market4v, op3v and
        ' op4v, odds3v and odds4v, and place3v. sel5 writes only sel5placev. The extra spaces
        ' after each comma are plain whitespace.
        sqlString1 += "' ,  sel1on2c='" & temp.sel1on2c
        sqlString1 += "' ,  sel1market1v='" & temp.sel1market1v
        sqlString1 += "' ,  sel1market2v='" & temp.sel1market2v
        sqlString1 += "' ,  sel1op1v='" & temp.sel1op1v
        sqlString1 += "' ,  sel1op2v='" & temp.sel1op2v
        sqlString1 += "' ,  sel1odds1v='" & temp.sel1odds1v
        sqlString1 += "' ,  sel1odds2v='" & temp.sel1odds2v
        sqlString1 += "' ,  sel1place1v='" & temp.sel1place1v
        sqlString1 += "' ,  sel1place2v='" & temp.sel1place2v
        sqlString1 += "' ,  sel1on4c='" & temp.sel1on4c
        sqlString1 += "' ,  sel1market3v='" & temp.sel1market3v
        sqlString1 += "' ,  sel1market4v='" & temp.sel1market4v
        sqlString1 += "' ,  sel1op3v='" & temp.sel1op3v
        sqlString1 += "' ,  sel1op4v='" & temp.sel1op4v
        sqlString1 += "' ,  sel1odds3v='" & temp.sel1odds3v
        sqlString1 += "' ,  sel1odds4v='" & temp.sel1odds4v
        sqlString1 += "' ,  sel1place3v='" & temp.sel1place3v

        sqlString1 += "' ,  sel2on2c='" & temp.sel2on2c
        sqlString1 += "' ,  sel2market1v='" & temp.sel2market1v
        sqlString1 += "' ,  sel2market2v='" & temp.sel2market2v
        sqlString1 += "' ,  sel2op1v='" & temp.sel2op1v
        sqlString1 += "' ,  sel2op2v='" & temp.sel2op2v
        sqlString1 += "' ,  sel2odds1v='" & temp.sel2odds1v
        sqlString1 += "' ,  sel2odds2v='" & temp.sel2odds2v
        sqlString1 += "' ,  sel2place1v='" & temp.sel2place1v
        sqlString1 += "' ,  sel2place2v='" & temp.sel2place2v
        sqlString1 += "' ,  sel2on4c='" & temp.sel2on4c
        sqlString1 += "' ,  sel2market3v='" & temp.sel2market3v
        sqlString1 += "' ,  sel2market4v='" & temp.sel2market4v
        sqlString1 += "' ,  sel2op3v='" & temp.sel2op3v
        sqlString1 += "' ,  sel2op4v='" & temp.sel2op4v
        sqlString1 += "' ,  sel2odds3v='" & temp.sel2odds3v
        sqlString1 += "' ,  sel2odds4v='" & temp.sel2odds4v
        sqlString1 += "' ,  sel2place3v='" & temp.sel2place3v

        sqlString1 += "' ,  sel3on2c='" & temp.sel3on2c
        sqlString1 += "' ,  sel3market1v='" & temp.sel3market1v
        sqlString1 += "' ,  sel3market2v='" & temp.sel3market2v
        sqlString1 += "' ,  sel3op1v='" & temp.sel3op1v
        sqlString1 += "' ,  sel3op2v='" & temp.sel3op2v
        sqlString1 += "' ,  sel3odds1v='" & temp.sel3odds1v
        sqlString1 += "' ,  sel3odds2v='" & temp.sel3odds2v
        sqlString1 += "' ,  sel3place1v='" & temp.sel3place1v
        sqlString1 += "' ,  sel3place2v='" & temp.sel3place2v
        sqlString1 += "' ,  sel3on4c='" & temp.sel3on4c
        sqlString1 += "' ,  sel3market3v='" & temp.sel3market3v
        sqlString1 += "' ,  sel3market4v='" & temp.sel3market4v
        sqlString1 += "' ,  sel3op3v='" & temp.sel3op3v
        sqlString1 += "' ,  sel3op4v='" & temp.sel3op4v
        sqlString1 += "' ,  sel3odds3v='" & temp.sel3odds3v
        sqlString1 += "' ,  sel3odds4v='" & temp.sel3odds4v
        sqlString1 += "' ,  sel3place3v='" & temp.sel3place3v

        sqlString1 += "' ,  sel4on2c='" & temp.sel4on2c
        sqlString1 += "' ,  sel4market1v='" & temp.sel4market1v
        sqlString1 += "' ,  sel4market2v='" & temp.sel4market2v
        sqlString1 += "' ,  sel4op1v='" & temp.sel4op1v
        sqlString1 += "' ,  sel4op2v='" & temp.sel4op2v
        sqlString1 += "' ,  sel4odds1v='" & temp.sel4odds1v
        sqlString1 += "' ,  sel4odds2v='" & temp.sel4odds2v
        sqlString1 += "' ,  sel4place1v='" & temp.sel4place1v
        sqlString1 += "' ,  sel4place2v='" & temp.sel4place2v
        sqlString1 += "' ,  sel4on4c='" & temp.sel4on4c
        sqlString1 += "' ,  sel4market3v='" & temp.sel4market3v
        sqlString1 += "' ,  sel4market4v='" & temp.sel4market4v
        sqlString1 += "' ,  sel4op3v='" & temp.sel4op3v
        sqlString1 += "' ,  sel4op4v='" & temp.sel4op4v
        sqlString1 += "' ,  sel4odds3v='" & temp.sel4odds3v
        sqlString1 += "' ,  sel4odds4v='" & temp.sel4odds4v
        sqlString1 += "' ,  sel4place3v='" & temp.sel4place3v

        sqlString1 += "' ,  sel5placev='" & temp.sel5placev

        ' override1 to override10 end the Ustaking statement. The quote closing override10 comes
        ' from the WHERE fragment.
        sqlString1 += "' , override1='" & temp.override1
        sqlString1 += "' , override2='" & temp.override2
        sqlString1 += "' , override3='" & temp.override3
        sqlString1 += "' , override4='" & temp.override4
        sqlString1 += "' , override5='" & temp.override5
        sqlString1 += "' , override6='" & temp.override6
        sqlString1 += "' , override7='" & temp.override7
        sqlString1 += "' , override8='" & temp.override8
        sqlString1 += "' , override9='" & temp.override9
        sqlString1 += "' , override10='" & temp.override10

        sqlString1 += "' WHERE profile='" & sqltext(profile) & "' AND system='" & sqltext(system) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try


        Dim cnn2 As SQLiteConnection
        Dim sqlString2 As String
        Dim cmd2 As SQLiteCommand

        ' The second connection targets the same file, this time the Ustaking2 table keyed by
        ' profile2 and system2.
        cnn2 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString2 = "UPDATE Ustaking2 SET "
        sqlString2 += "multicheck100='" & temp.multicheck100
        sqlString2 += "' , multicheck101='" & temp.multicheck101
        sqlString2 += "' , multiselections1='" & temp.multiselections1
        sqlString2 += "' , multiselections2='" & temp.multiselections2

        sqlString2 += "' , multiselections1v='" & temp.multiselections1v
        sqlString2 += "' , multiselections2v='" & temp.multiselections2v
        sqlString2 += "' WHERE profile2='" & sqltext(profile) & "' AND system2='" & sqltext(system) & "'"
        sqlString2 += ";"
        cmd2 = New SQLiteCommand(sqlString2, cnn2)
        Try
            cnn2.Open()
            cmd2.ExecuteNonQuery()
            cnn2.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd2.Dispose()
            cnn2.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Saves profile-wide settings into the usettings table of ustaking.db3. These are commission
    ''' history, grusstime schedule, colours, connection endpoints, global targets and stop losses,
    ''' daily limits, and many country and sport lists. The row is matched on profile alone, so
    ''' there is no system parameter, and values come from a profilevariables object rather than a
    ''' stakingvar.
    ''' </summary>
    Sub savesettings(ByVal temp As profilevariables, ByVal profile As String)
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        sqlString1 = "UPDATE usettings SET "
        ' Some columns are renamed here. comlevelhistory holds temp.comhistory, while
        ' comswitchhistory and comdaily share their field names.
        sqlString1 += "comswitchhistory = '" & temp.comswitchhistory
        sqlString1 += "', comlevelhistory = '" & temp.comhistory
        sqlString1 += "', comdaily = '" & temp.comdaily

        ' This set includes a second hour and minute pair and grussgmt, none of which appear in
        ' the per-system copy of grusstime written by savegeneral.
        sqlString1 += "', grussrefresh = '" & temp.grussrefresh
        sqlString1 += "', grusstimehours = '" & temp.grusstimehours
        sqlString1 += "', grusstimeminutes = '" & temp.grusstimeminutes
        sqlString1 += "', grusstimehours2 = '" & temp.grusstimehours2
        sqlString1 += "', grusstimeminutes2 = '" & temp.grusstimeminutes2
        sqlString1 += "', grussgmt = '" & temp.grussgmt

        sqlString1 += "', sparesetting = '" & temp.sparesetting
        sqlString1 += "', targetimage = '" & temp.targetimage
        sqlString1 += "', pendingcolour = '" & temp.pendingcolour
        sqlString1 += "', targetcolour = '" & temp.targetcolour
        sqlString1 += "', stoplosscolour = '" & temp.stoplosscolour
        ' The ip and port values for both endpoints pass through sqltext, so they are treated as
        ' text rather than appended unchanged like the colour and flag values above.
        sqlString1 += "', ip = '" & sqltext(temp.ip)
        sqlString1 += "', port = '" & sqltext(temp.port)
        sqlString1 += "', ipbetdaq = '" & sqltext(temp.ipbetdaq)
        sqlString1 += "', portbetdaq = '" & sqltext(temp.portbetdaq)

        ' globaluse1 to globaluse8 are eight separate flags. They are followed by the global
        ' target and loss percentages and their update flags and times.
        sqlString1 += "', globaluse1 = '" & temp.globaluse1
        sqlString1 += "', globaluse2 = '" & temp.globaluse2
        sqlString1 += "', globaluse3 = '" & temp.globaluse3
        sqlString1 += "', globaluse4 = '" & temp.globaluse4
        sqlString1 += "', globaluse5 = '" & temp.globaluse5
        sqlString1 += "', globaluse6 = '" & temp.globaluse6
        sqlString1 += "', globaluse7 = '" & temp.globaluse7
        sqlString1 += "', globaluse8 = '" & temp.globaluse8
        sqlString1 += "', globalpercent = '" & temp.globalpercent
        sqlString1 += "', globalpercentloss = '" & temp.globalpercentloss
        sqlString1 += "', useupdateglobaltarget = '" & temp.useupdateglobaltarget
        sqlString1 += "', useupdateglobalstoploss = '" & temp.useupdateglobalstoploss
        sqlString1 += "', updateglobalhours = '" & temp.updateglobalhours
        sqlString1 += "', updateglobalminutes = '" & temp.updateglobalminutes

        ' The daily columns are renamed. usedaysprofit holds checkdaysprofit, usedaysstoploss
        ' holds checkdaysstoploss, daystargetvalue holds daystarget, and daysstoplossvalue holds
        ' daysstoploss. dailyqplchecked is escaped.
        sqlString1 += "', usedaysprofit = '" & temp.checkdaysprofit
        sqlString1 += "', usedaysstoploss = '" & temp.checkdaysstoploss
        sqlString1 += "', daystargetvalue = '" & temp.daystarget
        sqlString1 += "', dailyqplchecked = '" & sqltext(temp.dailyqplchecked)
        sqlString1 += "', daysstoplossvalue = '" & temp.daysstoploss

        ' Every list column from here to the distance lists passes through sqltext. A list
        ' containing an apostrophe is therefore stored intact rather than ending its literal.
        sqlString1 += "', ukhorselist = '" & sqltext(temp.ukhorselist)
        sqlString1 += "', usahorselist = '" & sqltext(temp.usahorselist)
        sqlString1 += "', aushorselist = '" & sqltext(temp.aushorselist)
        sqlString1 += "', nzlhorselist = '" & sqltext(temp.nzlhorselist)
        sqlString1 += "', rsahorselist = '" & sqltext(temp.rsahorselist)
        sqlString1 += "', ukdogslist = '" & sqltext(temp.ukdogslist)
        sqlString1 += "', ausdogslist = '" & sqltext(temp.ausdogslist)
        sqlString1 += "', tennislist = '" & sqltext(temp.tennislist)

        ' The x-suffixed lists are separate columns that run parallel to the plain lists above.
        ' Each one is escaped in the same way.
        sqlString1 += "', ukhorselistx = '" & sqltext(temp.ukhorselistx)
        sqlString1 += "', usahorselistx = '" & sqltext(temp.usahorselistx)
        sqlString1 += "', aushorselistx = '" & sqltext(temp.aushorselistx)
        sqlString1 += "', nzlhorselistx = '" & sqltext(temp.nzlhorselistx)
        sqlString1 += "', rsahorselistx = '" & sqltext(temp.rsahorselistx)
        sqlString1 += "', ukdogslistx = '" & sqltext(temp.ukdogslistx)
        sqlString1 += "', tennislistx = '" & sqltext(temp.tennislistx)

        sqlString1 += "', ukcourselist = '" & sqltext(temp.ukcourselist)
        sqlString1 += "', irecourselist = '" & sqltext(temp.irecourselist)
        sqlString1 += "', usacourselist = '" & sqltext(temp.usacourselist)
        sqlString1 += "', auscourselist = '" & sqltext(temp.auscourselist)
        sqlString1 += "', nzlcourselist = '" & sqltext(temp.nzlcourselist)
        sqlString1 += "', rsacourselist = '" & sqltext(temp.rsacourselist)
        sqlString1 += "', ukdogscourselist = '" & sqltext(temp.ukdogscourselist)
        sqlString1 += "', ausdogscourselist = '" & sqltext(temp.ausdogscourselist)
        sqlString1 += "', soccercourselist = '" & sqltext(temp.soccercourselist)

        sqlString1 += "', ukcourselistx = '" & sqltext(temp.ukcourselistx)
        sqlString1 += "', irecourselistx = '" & sqltext(temp.irecourselistx)
        sqlString1 += "', usacourselistx = '" & sqltext(temp.usacourselistx)
        sqlString1 += "', auscourselistx = '" & sqltext(temp.auscourselistx)
        sqlString1 += "', nzlcourselistx = '" & sqltext(temp.nzlcourselistx)
        sqlString1 += "', rsacourselistx = '" & sqltext(temp.rsacourselistx)
        sqlString1 += "', ukdogscourselistx = '" & sqltext(temp.ukdogscourselistx)
        sqlString1 += "', ausdogscourselistx = '" & sqltext(temp.ausdogscourselistx)
        sqlString1 += "', soccercourselistx = '" & sqltext(temp.soccercourselistx)

        sqlString1 += "', ukdistancelist = '" & sqltext(temp.ukdistancelist)
        sqlString1 += "', usadistancelist = '" & sqltext(temp.usadistancelist)
        sqlString1 += "', ausdistancelist = '" & sqltext(temp.ausdistancelist)
        sqlString1 += "', nzldistancelist = '" & sqltext(temp.nzldistancelist)
        sqlString1 += "', rsadistancelist = '" & sqltext(temp.rsadistancelist)
        sqlString1 += "', ukdogsdistancelist = '" & sqltext(temp.ukdogsdistancelist)
        sqlString1 += "', ausdogsdistancelist = '" & sqltext(temp.ausdogsdistancelist)

        sqlString1 += "', ukdistancelistx = '" & sqltext(temp.ukdistancelistx)
        sqlString1 += "', usadistancelistx = '" & sqltext(temp.usadistancelistx)
        sqlString1 += "', ausdistancelistx = '" & sqltext(temp.ausdistancelistx)
        sqlString1 += "', nzldistancelistx = '" & sqltext(temp.nzldistancelistx)
        sqlString1 += "', rsadistancelistx = '" & sqltext(temp.rsadistancelistx)
        sqlString1 += "', ukdogsdistancelistx = '" & sqltext(temp.ukdogsdistancelistx)
        sqlString1 += "', ausdogsdistancelistx = '" & sqltext(temp.ausdogsdistancelistx)

        ' The remaining flags and values are appended without escaping. fastresults is the last
        ' column, and its quote is closed by the WHERE fragment.
        sqlString1 += "', altrace = '" & temp.altrace
        sqlString1 += "', looptime = '" & temp.looptime
        sqlString1 += "', remrunner = '" & temp.remrunner
        sqlString1 += "', currency = '" & temp.currency
        sqlString1 += "', truebsp = '" & temp.truebsp
        sqlString1 += "', oneclick1 = '" & temp.oneclick1
        sqlString1 += "', autorefresh = '" & temp.autorefresh
        sqlString1 += "', autoearly = '" & temp.autoearly
        sqlString1 += "', fastresults = '" & temp.fastresults
        ' Only profile is matched here. Every usettings row with this profile receives the same
        ' values.
        sqlString1 += "' WHERE profile='" & sqltext(profile) & "'"
        sqlString1 += ";"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the mastersystem column of one system's Ustaking row to the given master name. It
    ''' returns True after the update and the log entry, and False when an SQLiteException was
    ''' shown. The profile comes from othervariables.profile rather than a parameter, so that value
    ''' must already name the active profile.
    ''' </summary>
    Function savelinked(ByVal system As String, ByVal mastersystem As String) As Boolean
        Dim cnn1 As SQLiteConnection
        Dim sqlString1 As String
        Dim cmd1 As SQLiteCommand

        cnn1 = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' This statement is built in a single line but follows the same quoting as the others,
        ' with all three values escaped. saveback also writes mastersystem, from
        ' temp.mastersystem, so a later saveback call replaces this link.
        sqlString1 = "UPDATE Ustaking SET mastersystem = '" & sqltext(mastersystem) & "' WHERE profile='" & sqltext(othervariables.profile) & "' AND system='" & sqltext(system) & "';"
        cmd1 = New SQLiteCommand(sqlString1, cnn1)
        Try
            cnn1.Open()
            cmd1.ExecuteNonQuery()
            cnn1.Close()
            ' The log entry is written only after the update has run and the connection has
            ' closed. For example, savelinked("S2", "S1") logs System Link Created - S2 linked to
            ' S1. An exception thrown by savelog is not an SQLiteException, so it passes to the
            ' caller.
            logging.savelog("System Link Created - " & system & " linked to " & mastersystem)
            ' Return inside a Try still runs the Finally block first, so the command is disposed
            ' before True reaches the caller.
            Return True
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cmd1.Dispose()
            cnn1.Close()
        End Try
        ' This line is reached only after the Catch block has shown an SQLiteException, so False
        ' means the update did not complete.
        Return False
    End Function

    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal by doubling each single quote.
    ''' For example, O'Hara becomes O''Hara, and SQLite reads that back as O'Hara. Only quotes are
    ''' changed, and the caller still adds the surrounding quotes.
    ''' </summary>
    Private Function sqltext(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

End Module
