Imports System.Data.SQLite



''' <summary>
''' Loads saved settings from three SQLite files under dblink. usersettings.db3 holds account
''' details, history\data.db3 holds the eight system flags, and ustaking.db3 holds per-system
''' staking options and per-profile automation settings. Each routine opens its own connection per
''' call and closes it in Finally, so no file stays open between calls. Only SQLiteException is
''' caught. A failed type conversion or an unknown column name goes straight to the caller, with no
''' message box.
''' </summary>
Module databasegets
    ''' <summary>
    ''' Fills the module-level email, userid and serialid for the shared profile variable; it takes
    ''' no parameter. When no row matches, the three values keep what they held before the call, so
    ''' a missing profile looks the same as an unchanged one. When several rows match, each
    ''' overwrites the last and the final row read wins. Nothing is returned to say whether the load
    ''' worked.
    ''' </summary>
    Sub getuserstuff()
        ' The relative part starts with a backslash, so dblink is joined without adding a
        ' separator. By default System.Data.SQLite creates an empty database file when the path
        ' does not exist. The SELECT then fails on the missing table and reaches the
        ' SQLiteException handler, not Open.
        Dim con As New SQLiteConnection("Data Source=" & dblink & "\settings\usersettings.db3;Version=3;")
        ' The query selects every column, but only email, userid and serialid are read, and each
        ' is looked up by name. The column order in Uuser can therefore change, and extra columns
        ' are ignored. A row matches when its profile column equals the bound value. With SQLite's
        ' default binary collation that comparison is case-sensitive, so under that default "Main"
        ' would not match "main" unless the column was declared with another collation.
        Dim strsql = "SELECT * FROM Uuser WHERE profile= @profile"
        ' After this line the text is "SELECT * FROM Uuser WHERE profile= @profile;". The trailing
        ' semicolon ends the one statement, and SQLite runs it the same way as without one. The
        ' space after the equals sign has no effect either.
        strsql = strsql & ";"
        ' The command is built against a connection that is not open yet. That is allowed because
        ' the connection is needed only when ExecuteReader runs, and that happens after Open
        ' inside the Try block below.
        Dim cmd As New SQLiteCommand(strsql, con)
        ' The profile is bound as a parameter, not spliced into the SQL text, so quotes in a
        ' profile name cannot change the query. The name here must match @profile in strsql
        ' exactly.
        cmd.Parameters.AddWithValue("@profile", profile)
        ' The connection, the command and the parameter are all built before this point, outside
        ' the Try. An exception raised there gets neither the message box nor the Finally block.
        ' From here on, a SQLiteException is reported and the connection is closed on every path.
        Try
            ' Open sits inside Try so that a failure to open the file is reported through the same
            ' SQL error message box.
            con.Open()
            Dim myReader1 As SQLiteDataReader
            ' ExecuteReader sends the query and returns a forward-only reader positioned before
            ' the first row. Nothing reaches the globals until the first Read below succeeds. The
            ' reader can only be used while the connection is open, which is why every read
            ' happens inside the same Try that opened it.
            myReader1 = cmd.ExecuteReader
            ' When no row matches, the loop body never runs and the globals are left untouched.
            Do While myReader1.Read()
                ' GetValue returns Object, and assigning it straight to these variables relies on
                ' Option Strict Off. The conversion happens at run time. Depending on each
                ' variable's declared type, a NULL column (DBNull.Value) or a value of the wrong
                ' kind can raise InvalidCastException, which the SQLiteException handler does not
                ' catch.
                email = myReader1.GetValue(myReader1.GetOrdinal("email"))
                ' The three globals are set one after another from the same row. If the userid or
                ' serialid conversion throws partway, the globals already written hold this row's
                ' values and the rest keep their old ones. For example, a NULL serialid (where
                ' serialid cannot hold DBNull.Value) leaves email and userid from this row and
                ' serialid from an earlier load.
                userid = myReader1.GetValue(myReader1.GetOrdinal("userid"))
                serialid = myReader1.GetValue(myReader1.GetOrdinal("serialid"))
            Loop
            ' On the success path the reader is closed before Finally closes the connection, so
            ' they are released in reader-then-connection order. The next call to getuserstuff
            ' builds a fresh connection, command and reader, so nothing carries over between
            ' calls.
            myReader1.Close()
        Catch myerror As SQLiteException
            ' MessageBox.Show is modal, so the routine waits here until the user dismisses the
            ' box. Afterwards the three globals keep their earlier values, and the caller gets no
            ' signal that the load failed.
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on every path, both after a successful read and after the handled SQL error, so
            ' the file is released even when the message box was shown.
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns False only when a SQLiteException is raised. An empty result still returns True and
    ''' leaves all eight system flags at their previous values, so True means no database error, not
    ''' that flags were found. The profile parameter hides the module-level profile that
    ''' getuserstuff reads, so this routine loads whichever profile the caller passes.
    ''' </summary>
    Function getflags(profile As String) As Boolean
        ' GetFlags and getflags are the same function name because Visual Basic identifiers are
        ' case-insensitive. This line sets the return value, and it stands unless the handler
        ' below replaces it.
        GetFlags = True
        ' Flags come from history\data.db3, a separate file from the settings databases. A profile
        ' can therefore have staking settings but no flag row, or a flag row but no staking
        ' settings.
        Dim con As New SQLiteConnection("Data Source=" & dblink & "\history\data.db3;Version=3;")
        ' This query has the same shape as the Uuser query but targets Uflags. Every column is
        ' selected, and only the eight systemNflag columns are read by name. Any other columns in
        ' Uflags come back in the row but are never touched here.
        Dim strsql = "SELECT * FROM Uflags WHERE profile=@profile"
        ' This gives "SELECT * FROM Uflags WHERE profile=@profile;", a single statement whose
        ' trailing semicolon SQLite accepts.
        strsql = strsql & ";"
        Dim cmd As New SQLiteCommand(strsql, con)
        ' The bound value is this function's own profile argument. Two calls with different
        ' profiles therefore read different rows of the same table, and no shared variable changes
        ' apart from the eight flags.
        cmd.Parameters.AddWithValue("@profile", profile)
        Try
            ' Open is inside the Try, so a failure to open data.db3 shows the same message box and
            ' makes the function return False, just as a failing query would.
            con.Open()
            Dim myReader1 As SQLiteDataReader
            myReader1 = cmd.ExecuteReader
            ' Read returns False once the rows run out. With zero matching rows it returns False
            ' at once and the loop body never runs. The function then still returns True with
            ' every flag untouched.
            Do While myReader1.Read()
                ' Each systemNflag column fills the global of the same name. There are exactly
                ' eight, numbered 1 to 8. A ninth system would need a column, a global and a line
                ' here. With several matching rows, the last row read supplies all eight.
                system1flag = myReader1.GetValue(myReader1.GetOrdinal("system1flag"))
                ' The eight assignments run in order within one row. Suppose one throws, for
                ' instance because system5flag holds a NULL that the global's type cannot take.
                ' Flags 1 to 4 then already hold this row's values and flags 5 to 8 keep their
                ' earlier ones. The exception is not a SQLiteException, so it leaves the function,
                ' though Finally still closes the connection.
                system2flag = myReader1.GetValue(myReader1.GetOrdinal("system2flag"))
                system3flag = myReader1.GetValue(myReader1.GetOrdinal("system3flag"))
                system4flag = myReader1.GetValue(myReader1.GetOrdinal("system4flag"))
                system5flag = myReader1.GetValue(myReader1.GetOrdinal("system5flag"))
                system6flag = myReader1.GetValue(myReader1.GetOrdinal("system6flag"))
                system7flag = myReader1.GetValue(myReader1.GetOrdinal("system7flag"))
                system8flag = myReader1.GetValue(myReader1.GetOrdinal("system8flag"))
            Loop
            ' This line is reached only when every row was read without an exception. The result
            ' is still the True set at the start.
            myReader1.Close()
        Catch myerror As SQLiteException
            ' The box shows only the provider's message text under the "SQL Error" caption. The
            ' profile being loaded is not part of the text, so with several profiles the box alone
            ' does not show which one failed.
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' This is set only after the message box closes, so the caller sees False once the
            ' user has acknowledged the error.
            GetFlags = False
        Finally
            ' Closes the connection on every path, including after the handler has set the result
            ' to False.
            con.Close()
        End Try


    End Function

    ''' <summary>
    ''' Builds one stakingvar for one profile and one system. The object is created before the
    ''' query, so the caller always gets an instance. When no row matches, or a SQLiteException is
    ''' raised, its fields keep the stakingvar defaults, and the caller cannot tell these two cases
    ''' apart. If a SQLiteException is raised partway through a row, the fields already assigned
    ''' stay set in the returned object.
    ''' </summary>
    Function getsettings(prof As String, system As String) As stakingvar
        ' Inside a Function, the function's own name used without arguments is its return
        ' variable. So getsettings.selectedplan and every line like it set members of this new
        ' object; they do not call the function again. Because the object is created before Open,
        ' the handler path and the no-row path have something to return.
        getsettings = New stakingvar
        ' Each call opens its own connection to ustaking.db3, the same file getautosettings opens.
        ' Loading settings for several systems therefore opens and closes the file once per
        ' system, one call after another.
        Dim con As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' The INNER JOIN needs a row in both tables with the same profile and system values.
        ' Ustaking2 names these columns Profile2 and System2. A row present in only one table
        ' gives an empty result and an all-default stakingvar. The unqualified profile and system
        ' in WHERE resolve to Ustaking's columns only because Ustaking2 uses the suffixed names. A
        ' column named profile or system added to Ustaking2 would make them ambiguous, and SQLite
        ' would reject the query. SELECT * returns the columns of both tables in one row, which is
        ' why fields from both tables are read from the same reader.
        Dim strsql = "SELECT * FROM Ustaking INNER Join Ustaking2 on Ustaking.Profile = Ustaking2.Profile2 AND Ustaking.System = Ustaking2.System2 WHERE profile=@prof AND system=@system"
        ' The query has two named placeholders, @prof and @system. Because of SELECT *, each row
        ' holds every column of both tables, including Profile2 and System2. The reader's column
        ' count is therefore the two tables' column counts added together.
        Dim cmd As New SQLiteCommand(strsql, con)
        ' Both values are bound as parameters, and @prof and @system must match the placeholders
        ' in strsql. Unlike the other routines, no trailing semicolon is appended here. SQLite
        ' runs a single statement the same with or without one.
        cmd.Parameters.AddWithValue("@prof", prof)
        ' Named parameters are matched to placeholders by name, so the two AddWithValue calls can
        ' be in either order. Both values come straight from the caller, and nothing here checks
        ' that the profile or system exists before the query runs.
        cmd.Parameters.AddWithValue("@system", system)
        Try
            con.Open()
            Dim myReader As SQLiteDataReader
            ' ExecuteReader runs the join at this point. SQLite applies both the key match and the
            ' profile and system filter, so every row the reader returns already meets all of
            ' them.
            myReader = cmd.ExecuteReader
            ' Normally this loop sees one row. Duplicate profile and system rows in either table
            ' are multiplied by the join, and the last row read overwrites every field.
            Do While myReader.Read()
                ' Each line looks its column up by name through GetOrdinal, so the order of these
                ' lines does not matter and lines can be regrouped freely. Where the field and
                ' column names differ, the name passed to GetOrdinal is the one the table holds,
                ' and it must not be changed to match the field. A name missing from the result
                ' set makes GetOrdinal throw IndexOutOfRangeException. That exception is not a
                ' SQLiteException, so the whole call fails instead of skipping one field.
                getsettings.selectedplan = myReader.GetValue(myReader.GetOrdinal("selectedplan"))
                ' Like every GetValue line here, this assigns an Object to a typed member, so the
                ' conversion is chosen at run time from the stored value. If systemalias is a
                ' String, a stored number 7 becomes "7". A NULL raises InvalidCastException
                ' instead of giving an empty string.
                getsettings.systemalias = myReader.GetValue(myReader.GetOrdinal("systemalias"))
                getsettings.mastersystem = myReader.GetValue(myReader.GetOrdinal("mastersystem"))

                ' The column and field names differ here. percentageper fills
                ' percentagestakepercent, and percentagebank fills percentagestart.
                getsettings.percentagestakepercent = myReader.GetValue(myReader.GetOrdinal("percentageper"))
                getsettings.percentagestart = myReader.GetValue(myReader.GetOrdinal("percentagebank"))
                ' Suppose a member such as percentratchet is an Integer and the column holds the
                ' REAL 2.5. The run-time conversion rounds half to even, so 2.5 gives 2 and 3.5
                ' gives 4. A stored value beyond Integer's range, such as 3000000000, raises
                ' OverflowException, which the SQLiteException handler does not catch.
                getsettings.percentratchet = myReader.GetValue(myReader.GetOrdinal("percentratchet"))
                getsettings.percentman = myReader.GetValue(myReader.GetOrdinal("percentman"))
                getsettings.percentusenumberbets = myReader.GetValue(myReader.GetOrdinal("percentusenumberbets"))
                getsettings.percentnumberbets = myReader.GetValue(myReader.GetOrdinal("percentnumberbets"))
                ' perprofitcheck and perprofitvalue are read as a pair, while permincheck has no
                ' value column read beside it. If a check member is Boolean, a stored 0 reads as
                ' False and any other whole number as True. Stored text "True" or "False" is
                ' parsed, and other text such as "yes" raises InvalidCastException.
                getsettings.perprofitcheck = myReader.GetValue(myReader.GetOrdinal("perprofitcheck"))
                getsettings.perprofitvalue = myReader.GetValue(myReader.GetOrdinal("perprofitvalue"))
                getsettings.permincheck = myReader.GetValue(myReader.GetOrdinal("permincheck"))
                ' dalembert2 fills the reset level, dalembertstart the bank, dalembertpercent the
                ' percent and dalembertlink the switch.
                getsettings.dalembertresetlevel = myReader.GetValue(myReader.GetOrdinal("dalembert2"))
                getsettings.dalembertbank = myReader.GetValue(myReader.GetOrdinal("dalembertstart"))
                getsettings.dalembertper = myReader.GetValue(myReader.GetOrdinal("dalembertpercent"))
                getsettings.dalembertswitch = myReader.GetValue(myReader.GetOrdinal("dalembertlink"))
                ' parlaystartbank fills parlaybank, parlaypercent fills parlayper, parlayswitch
                ' fills parlaylinkswitch and parlay2 fills parlayresetlevel. The remaining parlay
                ' columns match their field names.
                getsettings.parlaybank = myReader.GetValue(myReader.GetOrdinal("parlaystartbank"))
                getsettings.parlayper = myReader.GetValue(myReader.GetOrdinal("parlaypercent"))
                getsettings.parlaylinkswitch = myReader.GetValue(myReader.GetOrdinal("parlayswitch"))
                getsettings.parlayresetlevel = myReader.GetValue(myReader.GetOrdinal("parlay2"))
                ' parlayretain through parlayretainstakec share their names with their fields.
                ' Renaming one means changing the table column, the stakingvar member and this
                ' lookup string together, or GetOrdinal fails for the whole load.
                getsettings.parlayretain = myReader.GetValue(myReader.GetOrdinal("parlayretain"))
                getsettings.parlayratchet = myReader.GetValue(myReader.GetOrdinal("parlayratchet"))
                getsettings.parlaydaily = myReader.GetValue(myReader.GetOrdinal("parlaydaily"))
                getsettings.parlaytargetc = myReader.GetValue(myReader.GetOrdinal("parlaytargetc"))
                getsettings.parlaytargetv = myReader.GetValue(myReader.GetOrdinal("parlaytargetv"))
                getsettings.parlaystopc = myReader.GetValue(myReader.GetOrdinal("parlaystopc"))
                getsettings.parlaystopv = myReader.GetValue(myReader.GetOrdinal("parlaystopv"))
                getsettings.parlayignore = myReader.GetValue(myReader.GetOrdinal("parlayignore"))
                getsettings.parlaybespokec = myReader.GetValue(myReader.GetOrdinal("parlaybespokec"))
                getsettings.parlaylistv = myReader.GetValue(myReader.GetOrdinal("parlaylistv"))
                getsettings.parlayretainstakec = myReader.GetValue(myReader.GetOrdinal("parlayretainstakec"))
                ' pro2 fills prodivisor and pro3 fills prostoploss. proratchetbox,
                ' proadvancedstart and proadvancedpercent also fill fields with different names.
                getsettings.prodivisor = myReader.GetValue(myReader.GetOrdinal("pro2"))
                getsettings.prostoploss = myReader.GetValue(myReader.GetOrdinal("pro3"))
                getsettings.proratchetmode = myReader.GetValue(myReader.GetOrdinal("proratchetbox"))
                getsettings.proadvancedbank = myReader.GetValue(myReader.GetOrdinal("proadvancedstart"))
                getsettings.proadvancedper = myReader.GetValue(myReader.GetOrdinal("proadvancedpercent"))
                getsettings.proint = myReader.GetValue(myReader.GetOrdinal("proint"))
                getsettings.prostopfixed = myReader.GetValue(myReader.GetOrdinal("prostopfixed"))
                getsettings.prostopdynamic = myReader.GetValue(myReader.GetOrdinal("prostopdynamic"))
                getsettings.useprotarget = myReader.GetValue(myReader.GetOrdinal("useprotarget"))
                getsettings.protargetper = myReader.GetValue(myReader.GetOrdinal("protargetper"))
                ' Only advfixed2, advfixed3 and advfixed4 are read. No advfixed1 column is looked
                ' up, so a value for a first slot would need its own column, member and line
                ' before it could load.
                getsettings.advfixed2 = myReader.GetValue(myReader.GetOrdinal("advfixed2"))
                getsettings.advfixed3 = myReader.GetValue(myReader.GetOrdinal("advfixed3"))
                getsettings.advfixed4 = myReader.GetValue(myReader.GetOrdinal("advfixed4"))
                ' kelly1, kelly2 and kelly3 fill kellypercent, kellydivisor and kellystart, in
                ' that order.
                getsettings.kellypercent = myReader.GetValue(myReader.GetOrdinal("kelly1"))
                getsettings.kellydivisor = myReader.GetValue(myReader.GetOrdinal("kelly2"))
                getsettings.kellystart = myReader.GetValue(myReader.GetOrdinal("kelly3"))
                getsettings.kellylink = myReader.GetValue(myReader.GetOrdinal("kellylink"))
                ' rootstart, rootper and squareglobal keep the same name as column and member, so
                ' they can be found by searching for one spelling.
                getsettings.rootstart = myReader.GetValue(myReader.GetOrdinal("rootstart"))
                getsettings.rootper = myReader.GetValue(myReader.GetOrdinal("rootper"))
                getsettings.squareglobal = myReader.GetValue(myReader.GetOrdinal("squareglobal"))
                ' labstartbank fills labstart. labo1 to labo3 fill the stake value, the high stake
                ' value and the stop, in that order. labreversemode fills labreverse.
                getsettings.labstart = myReader.GetValue(myReader.GetOrdinal("labstartbank"))
                getsettings.labostakevalue = myReader.GetValue(myReader.GetOrdinal("labo1"))
                getsettings.labohighstakevalue = myReader.GetValue(myReader.GetOrdinal("labo2"))
                getsettings.labostop = myReader.GetValue(myReader.GetOrdinal("labo3"))
                getsettings.labreverse = myReader.GetValue(myReader.GetOrdinal("labreversemode"))
                ' retire1 to retire3 fill retireodds, retirestartbank and retirebankpercent, in
                ' that order.
                getsettings.retireodds = myReader.GetValue(myReader.GetOrdinal("retire1"))
                getsettings.retirestartbank = myReader.GetValue(myReader.GetOrdinal("retire2"))
                getsettings.retirebankpercent = myReader.GetValue(myReader.GetOrdinal("retire3"))
                ' retirenormalv and retireminv keep their column names as field names, unlike the
                ' numbered retire1 to retire3 above. A search for retire2 finds only the lookup,
                ' not the field it fills.
                getsettings.retirenormalv = myReader.GetValue(myReader.GetOrdinal("retirenormalv"))
                getsettings.retireminv = myReader.GetValue(myReader.GetOrdinal("retireminv"))
                ' bookie1 fills bookiebank, bookie2 fills bookiebet and bookielink fills
                ' bookielinked.
                getsettings.bookiebank = myReader.GetValue(myReader.GetOrdinal("bookie1"))
                getsettings.bookiebet = myReader.GetValue(myReader.GetOrdinal("bookie2"))
                getsettings.bookielinked = myReader.GetValue(myReader.GetOrdinal("bookielink"))
                ' The twenty xyZ columns fill xyz1 to xyz20 one for one. A 21st value would need a
                ' column in the table as well as a field and a line here.
                getsettings.xyz1 = myReader.GetValue(myReader.GetOrdinal("xyZ1"))
                getsettings.xyz2 = myReader.GetValue(myReader.GetOrdinal("xyZ2"))
                getsettings.xyz3 = myReader.GetValue(myReader.GetOrdinal("xyZ3"))
                getsettings.xyz4 = myReader.GetValue(myReader.GetOrdinal("xyZ4"))
                getsettings.xyz5 = myReader.GetValue(myReader.GetOrdinal("xyZ5"))
                getsettings.xyz6 = myReader.GetValue(myReader.GetOrdinal("xyZ6"))
                getsettings.xyz7 = myReader.GetValue(myReader.GetOrdinal("xyZ7"))
                getsettings.xyz8 = myReader.GetValue(myReader.GetOrdinal("xyZ8"))
                getsettings.xyz9 = myReader.GetValue(myReader.GetOrdinal("xyZ9"))
                getsettings.xyz10 = myReader.GetValue(myReader.GetOrdinal("xyZ10"))
                getsettings.xyz11 = myReader.GetValue(myReader.GetOrdinal("xyZ11"))
                getsettings.xyz12 = myReader.GetValue(myReader.GetOrdinal("xyZ12"))
                getsettings.xyz13 = myReader.GetValue(myReader.GetOrdinal("xyZ13"))
                getsettings.xyz14 = myReader.GetValue(myReader.GetOrdinal("xyZ14"))
                getsettings.xyz15 = myReader.GetValue(myReader.GetOrdinal("xyZ15"))
                getsettings.xyz16 = myReader.GetValue(myReader.GetOrdinal("xyZ16"))
                getsettings.xyz17 = myReader.GetValue(myReader.GetOrdinal("xyZ17"))
                getsettings.xyz18 = myReader.GetValue(myReader.GetOrdinal("xyZ18"))
                getsettings.xyz19 = myReader.GetValue(myReader.GetOrdinal("xyZ19"))
                getsettings.xyz20 = myReader.GetValue(myReader.GetOrdinal("xyZ20"))
                ' xyzstart and xyzper are separate columns from the twenty numbered slots. Adding
                ' a slot does not shift them, because each read finds its column by name, not by
                ' position.
                getsettings.xyzstart = myReader.GetValue(myReader.GetOrdinal("xyzstart"))
                getsettings.xyzper = myReader.GetValue(myReader.GetOrdinal("xyzper"))
                ' xyZwin, xyZlose and xyZseq are written with a capital Z, while their neighbours
                ' xyzstart, xyzper and xyzlink are all lower case. When adding a column to this
                ' group, copy the exact spelling used for the table column rather than following
                ' the field name.
                getsettings.xyzwin = myReader.GetValue(myReader.GetOrdinal("xyZwin"))
                getsettings.xyzlose = myReader.GetValue(myReader.GetOrdinal("xyZlose"))
                getsettings.xyzseq = myReader.GetValue(myReader.GetOrdinal("xyZseq"))
                getsettings.xyzlink = myReader.GetValue(myReader.GetOrdinal("xyzlink"))
                ' The normalv, the two odds values, the three oddsdo values and oddsdolosev are
                ' read only for this group. The layxyz group further down reads none of them and
                ' goes straight from its link value to its reset-target and target values.
                getsettings.xyznormalv = myReader.GetValue(myReader.GetOrdinal("xyznormalv"))
                getsettings.xyzodds1v = myReader.GetValue(myReader.GetOrdinal("xyzodds1v"))
                getsettings.xyzodds2v = myReader.GetValue(myReader.GetOrdinal("xyzodds2v"))
                getsettings.xyzoddsdo1v = myReader.GetValue(myReader.GetOrdinal("xyzoddsdo1v"))
                getsettings.xyzoddsdo2v = myReader.GetValue(myReader.GetOrdinal("xyzoddsdo2v"))
                getsettings.xyzoddsdo3v = myReader.GetValue(myReader.GetOrdinal("xyzoddsdo3v"))
                getsettings.xyzoddsdolosev = myReader.GetValue(myReader.GetOrdinal("xyzoddsdolosev"))
                getsettings.xyzresettargetv = myReader.GetValue(myReader.GetOrdinal("xyzresettargetv"))
                getsettings.xyztargetv = myReader.GetValue(myReader.GetOrdinal("xyztargetv"))
                ' The inf columns fill fields with longer names. infstartbank fills
                ' infinitestartbank, infpercent fills infinitepercent, infwin fills infwindo,
                ' inflose fills inflosedo, and inflink fills inflinkswitch.
                getsettings.infinitestartbank = myReader.GetValue(myReader.GetOrdinal("infstartbank"))
                getsettings.infinitepercent = myReader.GetValue(myReader.GetOrdinal("infpercent"))
                getsettings.infwindo = myReader.GetValue(myReader.GetOrdinal("infwin"))
                getsettings.inflosedo = myReader.GetValue(myReader.GetOrdinal("inflose"))
                getsettings.infwindopoints = myReader.GetValue(myReader.GetOrdinal("infwinpoints"))
                getsettings.inflosedopoints = myReader.GetValue(myReader.GetOrdinal("inflosepoints"))
                getsettings.inflinkswitch = myReader.GetValue(myReader.GetOrdinal("inflink"))
                getsettings.upxinteger = myReader.GetValue(myReader.GetOrdinal("upxinteger"))
                getsettings.infday = myReader.GetValue(myReader.GetOrdinal("infday"))
                ' CDbl converts whatever the column holds to Double, so a stored integer 3 becomes
                ' 3.0. A NULL makes CDbl throw InvalidCastException, which is not caught here.
                getsettings.infmax = CDbl(myReader.GetValue(myReader.GetOrdinal("infmax")))
                ' lpstart, lppercent and lplinkswitch fill the lp28 fields.
                getsettings.lp28startbank = myReader.GetValue(myReader.GetOrdinal("lpstart"))
                getsettings.lp28percent = myReader.GetValue(myReader.GetOrdinal("lppercent"))
                getsettings.lp28linkswitch = myReader.GetValue(myReader.GetOrdinal("lplinkswitch"))
                ' The rec columns fill members of the same names. The recthree set read further
                ' down uses different columns throughout, so the two sets load independently and
                ' share no value.
                getsettings.recstart = myReader.GetValue(myReader.GetOrdinal("recstart"))
                getsettings.recpercent = myReader.GetValue(myReader.GetOrdinal("recpercent"))
                getsettings.recamount = myReader.GetValue(myReader.GetOrdinal("recamount"))
                getsettings.reccycle = myReader.GetValue(myReader.GetOrdinal("reccycle"))
                getsettings.reclink = myReader.GetValue(myReader.GetOrdinal("reclink"))
                getsettings.recbets = myReader.GetValue(myReader.GetOrdinal("recbets"))
                getsettings.reccom = myReader.GetValue(myReader.GetOrdinal("reccom"))
                getsettings.recinitialstake = myReader.GetValue(myReader.GetOrdinal("recinitialstake"))
                ' All eight saw columns map one for one to members of the same name.
                ' sawstoppercheck and sawstoppervalue are a switch and value pair, and both always
                ' load whatever the switch holds.
                getsettings.sawstart = myReader.GetValue(myReader.GetOrdinal("sawstart"))
                getsettings.sawtarget = myReader.GetValue(myReader.GetOrdinal("sawtarget"))
                getsettings.sawstoploss = myReader.GetValue(myReader.GetOrdinal("sawstoploss"))
                getsettings.sawlink = myReader.GetValue(myReader.GetOrdinal("sawlink"))
                getsettings.sawreccom = myReader.GetValue(myReader.GetOrdinal("sawreccom"))
                getsettings.sawrec = myReader.GetValue(myReader.GetOrdinal("sawrec"))
                getsettings.sawstoppercheck = myReader.GetValue(myReader.GetOrdinal("sawstoppercheck"))
                getsettings.sawstoppervalue = myReader.GetValue(myReader.GetOrdinal("sawstoppervalue"))
                getsettings.rollbank = myReader.GetValue(myReader.GetOrdinal("rollbank"))
                getsettings.rollper = myReader.GetValue(myReader.GetOrdinal("rollper"))
                getsettings.rolllink = myReader.GetValue(myReader.GetOrdinal("rolllink"))
                ' The rt columns are numbered 21 to 24, and no lower numbers are read here. The
                ' members take exactly the same names, so rt21 in the table lands in rt21 of
                ' stakingvar.
                getsettings.rt21 = myReader.GetValue(myReader.GetOrdinal("rt21"))
                getsettings.rt22 = myReader.GetValue(myReader.GetOrdinal("rt22"))
                getsettings.rt23 = myReader.GetValue(myReader.GetOrdinal("rt23"))
                getsettings.rt24 = myReader.GetValue(myReader.GetOrdinal("rt24"))
                ' hightorque1 to hightorque5 fill ht1 to ht5, in order.
                getsettings.ht1 = myReader.GetValue(myReader.GetOrdinal("hightorque1"))
                getsettings.ht2 = myReader.GetValue(myReader.GetOrdinal("hightorque2"))
                getsettings.ht3 = myReader.GetValue(myReader.GetOrdinal("hightorque3"))
                getsettings.ht4 = myReader.GetValue(myReader.GetOrdinal("hightorque4"))
                getsettings.ht5 = myReader.GetValue(myReader.GetOrdinal("hightorque5"))
                ' bookiev2no and bookiev2odds are separate columns from bookie1, bookie2 and
                ' bookielink read earlier. Loading one set never fills the other.
                getsettings.bookiev2no = myReader.GetValue(myReader.GetOrdinal("bookiev2no"))
                getsettings.bookiev2odds = myReader.GetValue(myReader.GetOrdinal("bookiev2odds"))
                ' recthreestartbank fills recthreestart. The other recthree columns match their
                ' field names.
                getsettings.recthreestart = myReader.GetValue(myReader.GetOrdinal("recthreestartbank"))
                getsettings.recthreepercent = myReader.GetValue(myReader.GetOrdinal("recthreepercent"))
                getsettings.recthreecycles = myReader.GetValue(myReader.GetOrdinal("recthreecycles"))
                getsettings.recthreebets = myReader.GetValue(myReader.GetOrdinal("recthreebets"))
                getsettings.recthreerecover = myReader.GetValue(myReader.GetOrdinal("recthreerecover"))
                getsettings.recthreestake = myReader.GetValue(myReader.GetOrdinal("recthreestake"))
                getsettings.recthreecom = myReader.GetValue(myReader.GetOrdinal("recthreecom"))
                getsettings.recthreedynamic = myReader.GetValue(myReader.GetOrdinal("recthreedynamic"))
                ' The coup columns match their member names. coupmin2 and coupmin3 start at 2,
                ' with no coupmin1 looked up. coupstoploss and coupstoplossvalue form a switch and
                ' value pair that always load together.
                getsettings.coupstartbank = myReader.GetValue(myReader.GetOrdinal("coupstartbank"))
                getsettings.couppervalue = myReader.GetValue(myReader.GetOrdinal("couppervalue"))
                getsettings.coupnovalue = myReader.GetValue(myReader.GetOrdinal("coupnovalue"))
                getsettings.coupdivvalue = myReader.GetValue(myReader.GetOrdinal("coupdivvalue"))
                getsettings.coupmin2 = myReader.GetValue(myReader.GetOrdinal("coupmin2"))
                getsettings.coupmin3 = myReader.GetValue(myReader.GetOrdinal("coupmin3"))
                getsettings.coupstoploss = myReader.GetValue(myReader.GetOrdinal("coupstoploss"))
                getsettings.coupstoplossvalue = myReader.GetValue(myReader.GetOrdinal("coupstoplossvalue"))
                ' onepointbank, onepointper and onepointlink fill onepointstartbank,
                ' onepointpercent and onepointlinked. The rest match their field names.
                getsettings.onepointstartbank = myReader.GetValue(myReader.GetOrdinal("onepointbank"))
                getsettings.onepointpercent = myReader.GetValue(myReader.GetOrdinal("onepointper"))
                getsettings.onepointlinked = myReader.GetValue(myReader.GetOrdinal("onepointlink"))
                getsettings.onepointfixedlink = myReader.GetValue(myReader.GetOrdinal("onepointfixedlink"))
                getsettings.onepointfixed = myReader.GetValue(myReader.GetOrdinal("onepointfixed"))
                getsettings.onepointold = myReader.GetValue(myReader.GetOrdinal("onepointold"))
                getsettings.onepointneg = myReader.GetValue(myReader.GetOrdinal("onepointneg"))
                ' iplanstartbank fills iplanstart, and iplan1 to iplan10 map one for one.
                getsettings.iplanstart = myReader.GetValue(myReader.GetOrdinal("iplanstartbank"))
                ' iplanpercent and iplanrate sit between the start bank and the ten numbered iplan
                ' values, and iplanlink closes the group. These are thirteen reads in all from
                ' this family.
                getsettings.iplanpercent = myReader.GetValue(myReader.GetOrdinal("iplanpercent"))
                getsettings.iplanrate = myReader.GetValue(myReader.GetOrdinal("iplanrate"))
                getsettings.iplan1 = myReader.GetValue(myReader.GetOrdinal("iplan1"))
                getsettings.iplan2 = myReader.GetValue(myReader.GetOrdinal("iplan2"))
                getsettings.iplan3 = myReader.GetValue(myReader.GetOrdinal("iplan3"))
                getsettings.iplan4 = myReader.GetValue(myReader.GetOrdinal("iplan4"))
                getsettings.iplan5 = myReader.GetValue(myReader.GetOrdinal("iplan5"))
                getsettings.iplan6 = myReader.GetValue(myReader.GetOrdinal("iplan6"))
                getsettings.iplan7 = myReader.GetValue(myReader.GetOrdinal("iplan7"))
                getsettings.iplan8 = myReader.GetValue(myReader.GetOrdinal("iplan8"))
                getsettings.iplan9 = myReader.GetValue(myReader.GetOrdinal("iplan9"))
                getsettings.iplan10 = myReader.GetValue(myReader.GetOrdinal("iplan10"))
                getsettings.iplanlink = myReader.GetValue(myReader.GetOrdinal("iplanlink"))
                ' secone to secthirteen fill the fields one to thirteen, one for one.
                getsettings.one = myReader.GetValue(myReader.GetOrdinal("secone"))
                getsettings.two = myReader.GetValue(myReader.GetOrdinal("sectwo"))
                getsettings.three = myReader.GetValue(myReader.GetOrdinal("secthree"))
                getsettings.four = myReader.GetValue(myReader.GetOrdinal("secfour"))
                getsettings.five = myReader.GetValue(myReader.GetOrdinal("secfive"))
                getsettings.six = myReader.GetValue(myReader.GetOrdinal("secsix"))
                getsettings.seven = myReader.GetValue(myReader.GetOrdinal("secseven"))
                getsettings.eight = myReader.GetValue(myReader.GetOrdinal("seceight"))
                getsettings.nine = myReader.GetValue(myReader.GetOrdinal("secnine"))
                getsettings.ten = myReader.GetValue(myReader.GetOrdinal("secten"))
                getsettings.eleven = myReader.GetValue(myReader.GetOrdinal("seceleven"))
                getsettings.twelve = myReader.GetValue(myReader.GetOrdinal("sectwelve"))
                getsettings.thirteen = myReader.GetValue(myReader.GetOrdinal("secthirteen"))
                ' secper fills secmaxstake.
                getsettings.secmaxstake = myReader.GetValue(myReader.GetOrdinal("secper"))
                ' secstart, seclink and secrecalc keep their column names, unlike secper above,
                ' which fills secmaxstake.
                getsettings.secstart = myReader.GetValue(myReader.GetOrdinal("secstart"))
                getsettings.seclink = myReader.GetValue(myReader.GetOrdinal("seclink"))
                getsettings.secrecalc = myReader.GetValue(myReader.GetOrdinal("secrecalc"))

                ' s1 to s13 fill s1check to s13check, and so1 to so13 fill so1 to so13. Both sets
                ' run 1 to 13, the same count as the sec values above.
                getsettings.s1check = myReader.GetValue(myReader.GetOrdinal("s1"))
                getsettings.s2check = myReader.GetValue(myReader.GetOrdinal("s2"))
                getsettings.s3check = myReader.GetValue(myReader.GetOrdinal("s3"))
                getsettings.s4check = myReader.GetValue(myReader.GetOrdinal("s4"))
                getsettings.s5check = myReader.GetValue(myReader.GetOrdinal("s5"))
                getsettings.s6check = myReader.GetValue(myReader.GetOrdinal("s6"))
                getsettings.s7check = myReader.GetValue(myReader.GetOrdinal("s7"))
                getsettings.s8check = myReader.GetValue(myReader.GetOrdinal("s8"))
                getsettings.s9check = myReader.GetValue(myReader.GetOrdinal("s9"))
                getsettings.s10check = myReader.GetValue(myReader.GetOrdinal("s10"))
                getsettings.s11check = myReader.GetValue(myReader.GetOrdinal("s11"))
                getsettings.s12check = myReader.GetValue(myReader.GetOrdinal("s12"))
                getsettings.s13check = myReader.GetValue(myReader.GetOrdinal("s13"))
                getsettings.so1 = myReader.GetValue(myReader.GetOrdinal("so1"))
                getsettings.so2 = myReader.GetValue(myReader.GetOrdinal("so2"))
                getsettings.so3 = myReader.GetValue(myReader.GetOrdinal("so3"))
                getsettings.so4 = myReader.GetValue(myReader.GetOrdinal("so4"))
                getsettings.so5 = myReader.GetValue(myReader.GetOrdinal("so5"))
                getsettings.so6 = myReader.GetValue(myReader.GetOrdinal("so6"))
                getsettings.so7 = myReader.GetValue(myReader.GetOrdinal("so7"))
                getsettings.so8 = myReader.GetValue(myReader.GetOrdinal("so8"))
                getsettings.so9 = myReader.GetValue(myReader.GetOrdinal("so9"))
                getsettings.so10 = myReader.GetValue(myReader.GetOrdinal("so10"))
                getsettings.so11 = myReader.GetValue(myReader.GetOrdinal("so11"))
                getsettings.so12 = myReader.GetValue(myReader.GetOrdinal("so12"))
                getsettings.so13 = myReader.GetValue(myReader.GetOrdinal("so13"))
                ' useteststake and teststake load as a pair. The stake value is read even when the
                ' switch column is off, so a later check of the switch decides whether it matters,
                ' not this loader.
                getsettings.useteststake = myReader.GetValue(myReader.GetOrdinal("useteststake"))
                getsettings.teststake = myReader.GetValue(myReader.GetOrdinal("teststake"))
                getsettings.betplacement = myReader.GetValue(myReader.GetOrdinal("betplacement"))
                getsettings.bsp = myReader.GetValue(myReader.GetOrdinal("bsp"))
                ' The two use flags are read before the two values, but lookup by name makes that
                ' order irrelevant. Back and lay each have their own flag and value, so four
                ' columns must exist for this block to load.
                getsettings.usemaxstakeback = myReader.GetValue(myReader.GetOrdinal("usemaxstakeback"))
                getsettings.usemaxstakelay = myReader.GetValue(myReader.GetOrdinal("usemaxstakelay"))
                getsettings.maxstakeback = myReader.GetValue(myReader.GetOrdinal("maxstakeback"))
                getsettings.maxstakelay = myReader.GetValue(myReader.GetOrdinal("maxstakelay"))
                ' comswitchsystem and comsystem are per-system values from the joined row.
                ' getautosettings reads comswitchhistory, comhistory and comdaily from usettings,
                ' which are different columns in a different table.
                getsettings.comswitchsystem = myReader.GetValue(myReader.GetOrdinal("comswitchsystem"))
                getsettings.comsystem = myReader.GetValue(myReader.GetOrdinal("comsystem"))
                getsettings.includecancel = myReader.GetValue(myReader.GetOrdinal("includecancel"))

                getsettings.quickresultsplit = myReader.GetValue(myReader.GetOrdinal("quickresultsplit"))
                ' bettimer, its value, the assume-win setting and the update setting are four
                ' separate columns read in a row. The two settings after them, updateodds and the
                ' fast-results setting, are not part of this timer group.
                getsettings.bettimer = myReader.GetValue(myReader.GetOrdinal("bettimer"))
                getsettings.bettimervalue = myReader.GetValue(myReader.GetOrdinal("bettimervalue"))
                getsettings.bettimerassumewin = myReader.GetValue(myReader.GetOrdinal("bettimerassumewin"))
                getsettings.bettimerupdate = myReader.GetValue(myReader.GetOrdinal("bettimerupdate"))
                getsettings.updateodds = myReader.GetValue(myReader.GetOrdinal("updateodds"))

                ' systemfastresults comes from the per-system join. getautosettings separately
                ' reads fastresults from usettings, and the two are independent values with
                ' different column names.
                getsettings.systemfastresults = myReader.GetValue(myReader.GetOrdinal("systemfastresults"))
                ' The series target columns are mirrored by the series stop columns below.
                ' seriestarget pairs with seriesstop, seriestargetdo with seriesstopdo,
                ' seriestargetfixed with seriesstopfixed, seriesfixtarget with seriesfixstop,
                ' seriespertarget with seriesperstop, and the x-value check and value with the
                ' x-stop check and value.
                getsettings.seriestarget = myReader.GetValue(myReader.GetOrdinal("seriestarget"))
                getsettings.seriestargetdo = myReader.GetValue(myReader.GetOrdinal("seriestargetdo"))
                getsettings.seriestargetfixed = myReader.GetValue(myReader.GetOrdinal("seriestargetfixed"))
                getsettings.seriesfixtarget = myReader.GetValue(myReader.GetOrdinal("seriesfixtarget"))
                getsettings.seriespertarget = myReader.GetValue(myReader.GetOrdinal("seriespertarget"))
                getsettings.seriesxvaluecheck = myReader.GetValue(myReader.GetOrdinal("seriesxvaluecheck"))
                getsettings.seriesxvalue = myReader.GetValue(myReader.GetOrdinal("seriesxvalue"))
                ' consectargetc and consectargetv have stop counterparts, consecstopc and
                ' consecstopv, read below. The winningbetstarget pair has no matching stop pair
                ' read here.
                getsettings.consectargetc = myReader.GetValue(myReader.GetOrdinal("consectargetc"))
                getsettings.consectargetv = myReader.GetValue(myReader.GetOrdinal("consectargetv"))
                getsettings.winningbetstargetc = myReader.GetValue(myReader.GetOrdinal("winningbetstargetc"))
                getsettings.winningbetstargetv = myReader.GetValue(myReader.GetOrdinal("winningbetstargetv"))
                getsettings.seriesstop = myReader.GetValue(myReader.GetOrdinal("seriesstop"))
                getsettings.seriesstopdo = myReader.GetValue(myReader.GetOrdinal("seriesstopdo"))
                getsettings.seriesstopfixed = myReader.GetValue(myReader.GetOrdinal("seriesstopfixed"))
                getsettings.seriesfixstop = myReader.GetValue(myReader.GetOrdinal("seriesfixstop"))
                getsettings.seriesperstop = myReader.GetValue(myReader.GetOrdinal("seriesperstop"))
                getsettings.seriesxstopcheck = myReader.GetValue(myReader.GetOrdinal("seriesxstopcheck"))
                getsettings.seriesxstop = myReader.GetValue(myReader.GetOrdinal("seriesxstop"))


                getsettings.consecstopc = myReader.GetValue(myReader.GetOrdinal("consecstopc"))
                getsettings.consecstopv = myReader.GetValue(myReader.GetOrdinal("consecstopv"))


                ' The four resume columns map one for one to members with the same names.
                getsettings.resumerefresh = myReader.GetValue(myReader.GetOrdinal("resumerefresh"))
                getsettings.resumearchive = myReader.GetValue(myReader.GetOrdinal("resumearchive"))
                getsettings.resumeupdate = myReader.GetValue(myReader.GetOrdinal("resumeupdate"))
                getsettings.resumeupdateprofit = myReader.GetValue(myReader.GetOrdinal("resumeupdateprofit"))


                getsettings.grusstimehours = myReader.GetValue(myReader.GetOrdinal("grusstimehours"))
                getsettings.grusstimeminutes = myReader.GetValue(myReader.GetOrdinal("grusstimeminutes"))
                ' day1 to day7 are seven columns, one per number from 1 to 7. A second set, day1t
                ' to day7t, is read later from different columns, and neither set fills the other.
                getsettings.day1 = myReader.GetValue(myReader.GetOrdinal("day1"))
                getsettings.day2 = myReader.GetValue(myReader.GetOrdinal("day2"))
                getsettings.day3 = myReader.GetValue(myReader.GetOrdinal("day3"))
                getsettings.day4 = myReader.GetValue(myReader.GetOrdinal("day4"))
                getsettings.day5 = myReader.GetValue(myReader.GetOrdinal("day5"))
                getsettings.day6 = myReader.GetValue(myReader.GetOrdinal("day6"))
                getsettings.day7 = myReader.GetValue(myReader.GetOrdinal("day7"))
                ' autosystem1 to autosystem5 are five columns, fewer than the eight system flags
                ' getflags reads. The two numberings come from separate tables and are not tied
                ' together here.
                getsettings.autosystem1 = myReader.GetValue(myReader.GetOrdinal("autosystem1"))
                getsettings.autosystem2 = myReader.GetValue(myReader.GetOrdinal("autosystem2"))
                getsettings.autosystem3 = myReader.GetValue(myReader.GetOrdinal("autosystem3"))
                getsettings.autosystem4 = myReader.GetValue(myReader.GetOrdinal("autosystem4"))
                getsettings.autosystem5 = myReader.GetValue(myReader.GetOrdinal("autosystem5"))
                ' The four user detection and clearing columns keep their names as member names.
                getsettings.userdetect = myReader.GetValue(myReader.GetOrdinal("userdetect"))
                getsettings.userconddetect = myReader.GetValue(myReader.GetOrdinal("userconddetect"))
                getsettings.userclear = myReader.GetValue(myReader.GetOrdinal("userclear"))
                getsettings.userclearu = myReader.GetValue(myReader.GetOrdinal("userclearu"))

                ' The ufav block reads op, rank, op2, rank2, clear and clearvalue. The json block
                ' further down has the same six, with a fav infix in each name.
                getsettings.ufavop = myReader.GetValue(myReader.GetOrdinal("ufavop"))
                getsettings.ufavrank = myReader.GetValue(myReader.GetOrdinal("ufavrank"))
                getsettings.ufavop2 = myReader.GetValue(myReader.GetOrdinal("ufavop2"))
                getsettings.ufavrank2 = myReader.GetValue(myReader.GetOrdinal("ufavrank2"))
                getsettings.ufavclear = myReader.GetValue(myReader.GetOrdinal("ufavclear"))
                getsettings.ufavclearvalue = myReader.GetValue(myReader.GetOrdinal("ufavclearvalue"))
                ' The u minimum and maximum pairs cover win, place, extra and runners, eight
                ' columns in all. The json block spells its runner pair jsonminrunner and
                ' jsonmaxrunner in the singular, while this block and the auto block use runners.
                getsettings.uminwin = myReader.GetValue(myReader.GetOrdinal("uminwin"))
                getsettings.umaxwin = myReader.GetValue(myReader.GetOrdinal("umaxwin"))
                getsettings.uminplace = myReader.GetValue(myReader.GetOrdinal("uminplace"))
                getsettings.umaxplace = myReader.GetValue(myReader.GetOrdinal("umaxplace"))
                getsettings.uminextra = myReader.GetValue(myReader.GetOrdinal("uminextra"))
                getsettings.umaxextra = myReader.GetValue(myReader.GetOrdinal("umaxextra"))
                getsettings.uminrunners = myReader.GetValue(myReader.GetOrdinal("uminrunners"))
                getsettings.umaxrunners = myReader.GetValue(myReader.GetOrdinal("umaxrunners"))
                ' uamountmatchedcheck and uamountmatchedvalue correspond to autoamountmatchedcheck
                ' and autoamountmatchedvalue below. The json block shortens these to
                ' jsonamountcheck and jsonamount.
                getsettings.uamountmatchedcheck = myReader.GetValue(myReader.GetOrdinal("uamountmatchedcheck"))
                getsettings.uamountmatchedvalue = myReader.GetValue(myReader.GetOrdinal("uamountmatchedvalue"))
                getsettings.utick = myReader.GetValue(myReader.GetOrdinal("utick"))


                ' This auto block reads the same minimum and maximum pairs as the u block.
                ' autodynamic sits between the extra pair and the runners pair, and lookup by name
                ' makes that position harmless.
                getsettings.autominwin = myReader.GetValue(myReader.GetOrdinal("autominwin"))
                getsettings.automaxwin = myReader.GetValue(myReader.GetOrdinal("automaxwin"))
                getsettings.autominplace = myReader.GetValue(myReader.GetOrdinal("autominplace"))
                getsettings.automaxplace = myReader.GetValue(myReader.GetOrdinal("automaxplace"))
                getsettings.autominextra = myReader.GetValue(myReader.GetOrdinal("autominextra"))
                getsettings.automaxextra = myReader.GetValue(myReader.GetOrdinal("automaxextra"))
                getsettings.autodynamic = myReader.GetValue(myReader.GetOrdinal("autodynamic"))
                getsettings.autominrunners = myReader.GetValue(myReader.GetOrdinal("autominrunners"))
                getsettings.automaxrunners = myReader.GetValue(myReader.GetOrdinal("automaxrunners"))
                getsettings.autoamountmatchedcheck = myReader.GetValue(myReader.GetOrdinal("autoamountmatchedcheck"))
                getsettings.autoamountmatchedvalue = myReader.GetValue(myReader.GetOrdinal("autoamountmatchedvalue"))
                getsettings.autofavop = myReader.GetValue(myReader.GetOrdinal("autofavop"))
                getsettings.autofavrank = myReader.GetValue(myReader.GetOrdinal("autofavrank"))
                getsettings.autofavop2 = myReader.GetValue(myReader.GetOrdinal("autofavop2"))
                ' The second rank here is autofavrankx2, not autofavrank2. autofavrank2 is a
                ' different column, read with the eight numbered autofav slots below, so editing
                ' the wrong one changes a different member.
                getsettings.autofavrankx2 = myReader.GetValue(myReader.GetOrdinal("autofavrankx2"))
                getsettings.autotick = myReader.GetValue(myReader.GetOrdinal("autotick"))
                ' There are four usestring switches and four string values, numbered 1 to 4 with a
                ' v suffix. Every value loads whatever its switch holds.
                getsettings.usestring1v = myReader.GetValue(myReader.GetOrdinal("usestring1v"))
                getsettings.usestring2v = myReader.GetValue(myReader.GetOrdinal("usestring2v"))
                getsettings.usestring3v = myReader.GetValue(myReader.GetOrdinal("usestring3v"))
                getsettings.usestring4v = myReader.GetValue(myReader.GetOrdinal("usestring4v"))
                getsettings.string1v = myReader.GetValue(myReader.GetOrdinal("string1v"))
                getsettings.string2v = myReader.GetValue(myReader.GetOrdinal("string2v"))
                getsettings.string3v = myReader.GetValue(myReader.GetOrdinal("string3v"))
                getsettings.string4v = myReader.GetValue(myReader.GetOrdinal("string4v"))
                getsettings.autotypemaster = myReader.GetValue(myReader.GetOrdinal("autotypemaster"))
                ' The autogrey family has six kinds of value (check, op, fav, min, max and add),
                ' and each has eight numbered slots. That makes 6 × 8 = 48 reads from
                ' autogreycheck1 to autogreyadd8, all looked up by name.
                getsettings.autogreycheck1 = myReader.GetValue(myReader.GetOrdinal("autogreycheck1"))
                getsettings.autogreycheck2 = myReader.GetValue(myReader.GetOrdinal("autogreycheck2"))
                getsettings.autogreycheck3 = myReader.GetValue(myReader.GetOrdinal("autogreycheck3"))
                getsettings.autogreycheck4 = myReader.GetValue(myReader.GetOrdinal("autogreycheck4"))
                getsettings.autogreycheck5 = myReader.GetValue(myReader.GetOrdinal("autogreycheck5"))
                getsettings.autogreycheck6 = myReader.GetValue(myReader.GetOrdinal("autogreycheck6"))
                getsettings.autogreycheck7 = myReader.GetValue(myReader.GetOrdinal("autogreycheck7"))
                getsettings.autogreycheck8 = myReader.GetValue(myReader.GetOrdinal("autogreycheck8"))
                getsettings.autogreyop1 = myReader.GetValue(myReader.GetOrdinal("autogreyop1"))
                getsettings.autogreyop2 = myReader.GetValue(myReader.GetOrdinal("autogreyop2"))
                getsettings.autogreyop3 = myReader.GetValue(myReader.GetOrdinal("autogreyop3"))
                getsettings.autogreyop4 = myReader.GetValue(myReader.GetOrdinal("autogreyop4"))
                getsettings.autogreyop5 = myReader.GetValue(myReader.GetOrdinal("autogreyop5"))
                getsettings.autogreyop6 = myReader.GetValue(myReader.GetOrdinal("autogreyop6"))
                getsettings.autogreyop7 = myReader.GetValue(myReader.GetOrdinal("autogreyop7"))
                getsettings.autogreyop8 = myReader.GetValue(myReader.GetOrdinal("autogreyop8"))
                getsettings.autogreyfav1 = myReader.GetValue(myReader.GetOrdinal("autogreyfav1"))
                getsettings.autogreyfav2 = myReader.GetValue(myReader.GetOrdinal("autogreyfav2"))
                getsettings.autogreyfav3 = myReader.GetValue(myReader.GetOrdinal("autogreyfav3"))
                getsettings.autogreyfav4 = myReader.GetValue(myReader.GetOrdinal("autogreyfav4"))
                getsettings.autogreyfav5 = myReader.GetValue(myReader.GetOrdinal("autogreyfav5"))
                getsettings.autogreyfav6 = myReader.GetValue(myReader.GetOrdinal("autogreyfav6"))
                getsettings.autogreyfav7 = myReader.GetValue(myReader.GetOrdinal("autogreyfav7"))
                getsettings.autogreyfav8 = myReader.GetValue(myReader.GetOrdinal("autogreyfav8"))
                getsettings.autogreymin1 = myReader.GetValue(myReader.GetOrdinal("autogreymin1"))
                getsettings.autogreymin2 = myReader.GetValue(myReader.GetOrdinal("autogreymin2"))
                getsettings.autogreymin3 = myReader.GetValue(myReader.GetOrdinal("autogreymin3"))
                getsettings.autogreymin4 = myReader.GetValue(myReader.GetOrdinal("autogreymin4"))
                getsettings.autogreymin5 = myReader.GetValue(myReader.GetOrdinal("autogreymin5"))
                getsettings.autogreymin6 = myReader.GetValue(myReader.GetOrdinal("autogreymin6"))
                getsettings.autogreymin7 = myReader.GetValue(myReader.GetOrdinal("autogreymin7"))
                getsettings.autogreymin8 = myReader.GetValue(myReader.GetOrdinal("autogreymin8"))
                getsettings.autogreymax1 = myReader.GetValue(myReader.GetOrdinal("autogreymax1"))
                getsettings.autogreymax2 = myReader.GetValue(myReader.GetOrdinal("autogreymax2"))
                getsettings.autogreymax3 = myReader.GetValue(myReader.GetOrdinal("autogreymax3"))
                getsettings.autogreymax4 = myReader.GetValue(myReader.GetOrdinal("autogreymax4"))
                getsettings.autogreymax5 = myReader.GetValue(myReader.GetOrdinal("autogreymax5"))
                getsettings.autogreymax6 = myReader.GetValue(myReader.GetOrdinal("autogreymax6"))
                getsettings.autogreymax7 = myReader.GetValue(myReader.GetOrdinal("autogreymax7"))
                getsettings.autogreymax8 = myReader.GetValue(myReader.GetOrdinal("autogreymax8"))
                getsettings.autogreyadd1 = myReader.GetValue(myReader.GetOrdinal("autogreyadd1"))
                getsettings.autogreyadd2 = myReader.GetValue(myReader.GetOrdinal("autogreyadd2"))
                getsettings.autogreyadd3 = myReader.GetValue(myReader.GetOrdinal("autogreyadd3"))
                getsettings.autogreyadd4 = myReader.GetValue(myReader.GetOrdinal("autogreyadd4"))
                getsettings.autogreyadd5 = myReader.GetValue(myReader.GetOrdinal("autogreyadd5"))
                getsettings.autogreyadd6 = myReader.GetValue(myReader.GetOrdinal("autogreyadd6"))
                getsettings.autogreyadd7 = myReader.GetValue(myReader.GetOrdinal("autogreyadd7"))
                getsettings.autogreyadd8 = myReader.GetValue(myReader.GetOrdinal("autogreyadd8"))
                ' The autogrey and autofav families each have eight numbered slots per kind of
                ' value. A ninth slot would need a column, a field and a line for every kind.
                getsettings.autofavcheck1 = myReader.GetValue(myReader.GetOrdinal("autofavcheck1"))
                getsettings.autofavcheck2 = myReader.GetValue(myReader.GetOrdinal("autofavcheck2"))
                getsettings.autofavcheck3 = myReader.GetValue(myReader.GetOrdinal("autofavcheck3"))
                getsettings.autofavcheck4 = myReader.GetValue(myReader.GetOrdinal("autofavcheck4"))
                getsettings.autofavcheck5 = myReader.GetValue(myReader.GetOrdinal("autofavcheck5"))
                getsettings.autofavcheck6 = myReader.GetValue(myReader.GetOrdinal("autofavcheck6"))
                getsettings.autofavcheck7 = myReader.GetValue(myReader.GetOrdinal("autofavcheck7"))
                getsettings.autofavcheck8 = myReader.GetValue(myReader.GetOrdinal("autofavcheck8"))
                ' autofavrank1 to autofavrank8 are the numbered slots. The unnumbered autofavrank
                ' read earlier is another column, so autofavrank and autofavrank1 are two separate
                ' settings.
                getsettings.autofavrank1 = myReader.GetValue(myReader.GetOrdinal("autofavrank1"))
                getsettings.autofavrank2 = myReader.GetValue(myReader.GetOrdinal("autofavrank2"))
                getsettings.autofavrank3 = myReader.GetValue(myReader.GetOrdinal("autofavrank3"))
                getsettings.autofavrank4 = myReader.GetValue(myReader.GetOrdinal("autofavrank4"))
                getsettings.autofavrank5 = myReader.GetValue(myReader.GetOrdinal("autofavrank5"))
                getsettings.autofavrank6 = myReader.GetValue(myReader.GetOrdinal("autofavrank6"))
                getsettings.autofavrank7 = myReader.GetValue(myReader.GetOrdinal("autofavrank7"))
                getsettings.autofavrank8 = myReader.GetValue(myReader.GetOrdinal("autofavrank8"))
                getsettings.autofavmin1 = myReader.GetValue(myReader.GetOrdinal("autofavmin1"))
                getsettings.autofavmin2 = myReader.GetValue(myReader.GetOrdinal("autofavmin2"))
                getsettings.autofavmin3 = myReader.GetValue(myReader.GetOrdinal("autofavmin3"))
                getsettings.autofavmin4 = myReader.GetValue(myReader.GetOrdinal("autofavmin4"))
                getsettings.autofavmin5 = myReader.GetValue(myReader.GetOrdinal("autofavmin5"))
                getsettings.autofavmin6 = myReader.GetValue(myReader.GetOrdinal("autofavmin6"))
                getsettings.autofavmin7 = myReader.GetValue(myReader.GetOrdinal("autofavmin7"))
                getsettings.autofavmin8 = myReader.GetValue(myReader.GetOrdinal("autofavmin8"))
                getsettings.autofavmax1 = myReader.GetValue(myReader.GetOrdinal("autofavmax1"))
                getsettings.autofavmax2 = myReader.GetValue(myReader.GetOrdinal("autofavmax2"))
                getsettings.autofavmax3 = myReader.GetValue(myReader.GetOrdinal("autofavmax3"))
                getsettings.autofavmax4 = myReader.GetValue(myReader.GetOrdinal("autofavmax4"))
                getsettings.autofavmax5 = myReader.GetValue(myReader.GetOrdinal("autofavmax5"))
                getsettings.autofavmax6 = myReader.GetValue(myReader.GetOrdinal("autofavmax6"))
                getsettings.autofavmax7 = myReader.GetValue(myReader.GetOrdinal("autofavmax7"))
                getsettings.autofavmax8 = myReader.GetValue(myReader.GetOrdinal("autofavmax8"))
                ' The chance-check switches are read with GetValue and go through the late-bound
                ' conversion. The chance values themselves are read with GetDouble, so switch and
                ' value react differently to the same stored content.
                getsettings.autofavchancecheck1 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck1"))
                getsettings.autofavchancecheck2 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck2"))
                getsettings.autofavchancecheck3 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck3"))
                getsettings.autofavchancecheck4 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck4"))
                getsettings.autofavchancecheck5 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck5"))
                getsettings.autofavchancecheck6 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck6"))
                getsettings.autofavchancecheck7 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck7"))
                getsettings.autofavchancecheck8 = myReader.GetValue(myReader.GetOrdinal("autofavchancecheck8"))
                ' Unlike the GetValue lines around it, GetDouble is a typed read. The column must
                ' hold a value the provider can return as Double. A NULL raises
                ' InvalidCastException instead of coming back as DBNull.Value. That exception is
                ' not caught here, so one NULL chance value fails the whole load.
                getsettings.autofavchance1 = myReader.GetDouble(myReader.GetOrdinal("autofavchance1"))
                getsettings.autofavchance2 = myReader.GetDouble(myReader.GetOrdinal("autofavchance2"))
                getsettings.autofavchance3 = myReader.GetDouble(myReader.GetOrdinal("autofavchance3"))
                getsettings.autofavchance4 = myReader.GetDouble(myReader.GetOrdinal("autofavchance4"))
                getsettings.autofavchance5 = myReader.GetDouble(myReader.GetOrdinal("autofavchance5"))
                getsettings.autofavchance6 = myReader.GetDouble(myReader.GetOrdinal("autofavchance6"))
                getsettings.autofavchance7 = myReader.GetDouble(myReader.GetOrdinal("autofavchance7"))
                getsettings.autofavchance8 = myReader.GetDouble(myReader.GetOrdinal("autofavchance8"))
                ' autofavadd1 to autofavadd8 close the autofav family. autofavreverse is a single
                ' column that applies to no numbered slot.
                getsettings.autofavadd1 = myReader.GetValue(myReader.GetOrdinal("autofavadd1"))
                getsettings.autofavadd2 = myReader.GetValue(myReader.GetOrdinal("autofavadd2"))
                getsettings.autofavadd3 = myReader.GetValue(myReader.GetOrdinal("autofavadd3"))
                getsettings.autofavadd4 = myReader.GetValue(myReader.GetOrdinal("autofavadd4"))
                getsettings.autofavadd5 = myReader.GetValue(myReader.GetOrdinal("autofavadd5"))
                getsettings.autofavadd6 = myReader.GetValue(myReader.GetOrdinal("autofavadd6"))
                getsettings.autofavadd7 = myReader.GetValue(myReader.GetOrdinal("autofavadd7"))
                getsettings.autofavadd8 = myReader.GetValue(myReader.GetOrdinal("autofavadd8"))
                getsettings.autofavreverse = myReader.GetValue(myReader.GetOrdinal("autofavreverse"))
                ' cellno and the dynamic value after it are two standalone columns with member
                ' names matching the column names.
                getsettings.cellno = myReader.GetValue(myReader.GetOrdinal("cellno"))
                getsettings.exceldynamic = myReader.GetValue(myReader.GetOrdinal("exceldynamic"))

                ' jsonurl and jsontipster are read as stored. If either member is a String, a
                ' stored number converts to its text form and a NULL raises InvalidCastException.
                ' jsonrefresh and jsondynamic follow them in the same group.
                getsettings.jsonurl = myReader.GetValue(myReader.GetOrdinal("jsonurl"))
                getsettings.jsontipster = myReader.GetValue(myReader.GetOrdinal("jsontipster"))
                getsettings.jsonrefresh = myReader.GetValue(myReader.GetOrdinal("jsonrefresh"))
                getsettings.jsondynamic = myReader.GetValue(myReader.GetOrdinal("jsondynamic"))
                getsettings.jsonfavop = myReader.GetValue(myReader.GetOrdinal("jsonfavop"))
                getsettings.jsonfavrank = myReader.GetValue(myReader.GetOrdinal("jsonfavrank"))
                getsettings.jsonfavop2 = myReader.GetValue(myReader.GetOrdinal("jsonfavop2"))
                getsettings.jsonfavrank2 = myReader.GetValue(myReader.GetOrdinal("jsonfavrank2"))
                getsettings.jsonfavclear = myReader.GetValue(myReader.GetOrdinal("jsonfavclear"))
                getsettings.jsonfavclearvalue = myReader.GetValue(myReader.GetOrdinal("jsonfavclearvalue"))
                getsettings.jsonminwin = myReader.GetValue(myReader.GetOrdinal("jsonminwin"))
                getsettings.jsonmaxwin = myReader.GetValue(myReader.GetOrdinal("jsonmaxwin"))
                getsettings.jsonminplace = myReader.GetValue(myReader.GetOrdinal("jsonminplace"))
                getsettings.jsonmaxplace = myReader.GetValue(myReader.GetOrdinal("jsonmaxplace"))
                getsettings.jsonminextra = myReader.GetValue(myReader.GetOrdinal("jsonminextra"))
                getsettings.jsonmaxextra = myReader.GetValue(myReader.GetOrdinal("jsonmaxextra"))
                getsettings.jsonminrunner = myReader.GetValue(myReader.GetOrdinal("jsonminrunner"))
                getsettings.jsonmaxrunner = myReader.GetValue(myReader.GetOrdinal("jsonmaxrunner"))
                getsettings.jsonamountcheck = myReader.GetValue(myReader.GetOrdinal("jsonamountcheck"))
                getsettings.jsonamount = myReader.GetValue(myReader.GetOrdinal("jsonamount"))
                getsettings.jsontick = myReader.GetValue(myReader.GetOrdinal("jsontick"))

                ' day1t to day7t are a second set of seven day columns, read independently of day1
                ' to day7 above.
                getsettings.day1t = myReader.GetValue(myReader.GetOrdinal("day1t"))
                getsettings.day2t = myReader.GetValue(myReader.GetOrdinal("day2t"))
                getsettings.day3t = myReader.GetValue(myReader.GetOrdinal("day3t"))
                getsettings.day4t = myReader.GetValue(myReader.GetOrdinal("day4t"))
                getsettings.day5t = myReader.GetValue(myReader.GetOrdinal("day5t"))
                getsettings.day6t = myReader.GetValue(myReader.GetOrdinal("day6t"))
                getsettings.day7t = myReader.GetValue(myReader.GetOrdinal("day7t"))

                ' criteria1 to criteria4 each read on, market, operator and odds. A full criterion
                ' therefore needs all four columns in the table, or GetOrdinal fails for the whole
                ' load.
                getsettings.criteria1on = myReader.GetValue(myReader.GetOrdinal("criteria1on"))
                getsettings.criteria1market = myReader.GetValue(myReader.GetOrdinal("criteria1market"))
                getsettings.criteria1operator = myReader.GetValue(myReader.GetOrdinal("criteria1operator"))
                getsettings.criteria1odds = myReader.GetValue(myReader.GetOrdinal("criteria1odds"))

                getsettings.criteria2on = myReader.GetValue(myReader.GetOrdinal("criteria2on"))
                getsettings.criteria2market = myReader.GetValue(myReader.GetOrdinal("criteria2market"))
                getsettings.criteria2operator = myReader.GetValue(myReader.GetOrdinal("criteria2operator"))
                getsettings.criteria2odds = myReader.GetValue(myReader.GetOrdinal("criteria2odds"))

                getsettings.criteria3on = myReader.GetValue(myReader.GetOrdinal("criteria3on"))
                getsettings.criteria3market = myReader.GetValue(myReader.GetOrdinal("criteria3market"))
                getsettings.criteria3operator = myReader.GetValue(myReader.GetOrdinal("criteria3operator"))
                getsettings.criteria3odds = myReader.GetValue(myReader.GetOrdinal("criteria3odds"))

                getsettings.criteria4on = myReader.GetValue(myReader.GetOrdinal("criteria4on"))
                getsettings.criteria4market = myReader.GetValue(myReader.GetOrdinal("criteria4market"))
                getsettings.criteria4operator = myReader.GetValue(myReader.GetOrdinal("criteria4operator"))
                getsettings.criteria4odds = myReader.GetValue(myReader.GetOrdinal("criteria4odds"))

                ' criteria5 and criteria11 have market and split columns, criteria6 and criteria12
                ' have only nobet, and criteria13 has only a market. The other criteria have on,
                ' market, operator and odds.
                getsettings.criteria5market = myReader.GetValue(myReader.GetOrdinal("criteria5market"))
                ' criteria5 reads a market and a split with no on, operator or odds column.
                ' criteria11 has the same two-column shape.
                getsettings.criteria5split = myReader.GetValue(myReader.GetOrdinal("criteria5split"))

                getsettings.criteria6nobet = myReader.GetValue(myReader.GetOrdinal("criteria6nobet"))

                ' criteria7 to criteria10 return to the four-column shape of criteria1 to
                ' criteria4: on, market, operator and odds.
                getsettings.criteria7on = myReader.GetValue(myReader.GetOrdinal("criteria7on"))
                getsettings.criteria7market = myReader.GetValue(myReader.GetOrdinal("criteria7market"))
                getsettings.criteria7operator = myReader.GetValue(myReader.GetOrdinal("criteria7operator"))
                getsettings.criteria7odds = myReader.GetValue(myReader.GetOrdinal("criteria7odds"))

                getsettings.criteria8on = myReader.GetValue(myReader.GetOrdinal("criteria8on"))
                getsettings.criteria8market = myReader.GetValue(myReader.GetOrdinal("criteria8market"))
                getsettings.criteria8operator = myReader.GetValue(myReader.GetOrdinal("criteria8operator"))
                getsettings.criteria8odds = myReader.GetValue(myReader.GetOrdinal("criteria8odds"))

                getsettings.criteria9on = myReader.GetValue(myReader.GetOrdinal("criteria9on"))
                getsettings.criteria9market = myReader.GetValue(myReader.GetOrdinal("criteria9market"))
                getsettings.criteria9operator = myReader.GetValue(myReader.GetOrdinal("criteria9operator"))
                getsettings.criteria9odds = myReader.GetValue(myReader.GetOrdinal("criteria9odds"))

                getsettings.criteria10on = myReader.GetValue(myReader.GetOrdinal("criteria10on"))
                getsettings.criteria10market = myReader.GetValue(myReader.GetOrdinal("criteria10market"))
                getsettings.criteria10operator = myReader.GetValue(myReader.GetOrdinal("criteria10operator"))
                getsettings.criteria10odds = myReader.GetValue(myReader.GetOrdinal("criteria10odds"))

                getsettings.criteria11market = myReader.GetValue(myReader.GetOrdinal("criteria11market"))
                getsettings.criteria11split = myReader.GetValue(myReader.GetOrdinal("criteria11split"))

                getsettings.criteria12nobet = myReader.GetValue(myReader.GetOrdinal("criteria12nobet"))

                ' The column and field share this exact spelling. Renaming either one needs the
                ' other side and this lookup updated together.
                getsettings.crtieria13market = myReader.GetValue(myReader.GetOrdinal("crtieria13market"))

                ' These are read after the other criteria11 and criteria12 values. The position is
                ' harmless because each lookup is by name.
                getsettings.criteria11on = myReader.GetValue(myReader.GetOrdinal("criteria11on"))
                getsettings.criteria12on = myReader.GetValue(myReader.GetOrdinal("criteria12on"))

                ' criteria14 and criteria15 are read without an on column. Their market, operator
                ' and odds reads alternate between 14 and 15 for each kind instead of finishing
                ' one criterion before the next.
                getsettings.criteria14market = myReader.GetValue(myReader.GetOrdinal("criteria14market"))
                getsettings.criteria15market = myReader.GetValue(myReader.GetOrdinal("criteria15market"))
                getsettings.criteria14operator = myReader.GetValue(myReader.GetOrdinal("criteria14operator"))
                getsettings.criteria15operator = myReader.GetValue(myReader.GetOrdinal("criteria15operator"))
                getsettings.criteria14odds = myReader.GetValue(myReader.GetOrdinal("criteria14odds"))
                getsettings.criteria15odds = myReader.GetValue(myReader.GetOrdinal("criteria15odds"))


                ' singlebetcheck and multibetscheck are two separate switches, and both always
                ' load.
                getsettings.singlebetcheck = myReader.GetValue(myReader.GetOrdinal("singlebetcheck"))

                getsettings.multibetscheck = myReader.GetValue(myReader.GetOrdinal("multibetscheck"))

                ' multicheck1 to multicheck4 are read here. multicheck100 and multicheck101 are
                ' read further down, so the numbering jumps from 4 to 100 with nothing in between.
                getsettings.multicheck1 = myReader.GetValue(myReader.GetOrdinal("multicheck1"))
                getsettings.multicheck2 = myReader.GetValue(myReader.GetOrdinal("multicheck2"))
                getsettings.multicheck3 = myReader.GetValue(myReader.GetOrdinal("multicheck3"))
                getsettings.multicheck4 = myReader.GetValue(myReader.GetOrdinal("multicheck4"))
                ' The multimin columns come in two sets of four. multimin, multiminodds,
                ' multiminequal and multiminequalodds form the first set, and the same names with
                ' a trailing 2 form the second set.
                getsettings.multimin = myReader.GetValue(myReader.GetOrdinal("multimin"))
                getsettings.multiminodds = myReader.GetValue(myReader.GetOrdinal("multiminodds"))
                getsettings.multiminequal = myReader.GetValue(myReader.GetOrdinal("multiminequal"))
                getsettings.multiminequalodds = myReader.GetValue(myReader.GetOrdinal("multiminequalodds"))
                getsettings.multimin2 = myReader.GetValue(myReader.GetOrdinal("multimin2"))
                getsettings.multiminodds2 = myReader.GetValue(myReader.GetOrdinal("multiminodds2"))
                getsettings.multiminequal2 = myReader.GetValue(myReader.GetOrdinal("multiminequal2"))
                getsettings.multiminequalodds2 = myReader.GetValue(myReader.GetOrdinal("multiminequalodds2"))
                getsettings.multidutch = myReader.GetValue(myReader.GetOrdinal("multidutch"))
                getsettings.multinobet = myReader.GetValue(myReader.GetOrdinal("multinobet"))


                ' After multidosingleoptions, the multisingle columns form three blocks. Block k
                ' reads check, market, op and odds numbered 2k−1 and 2k, then domarket and nobet
                ' numbered k. For example, block 2 reads multisinglecheck3 and multisinglecheck4
                ' and ends with multisingledomarket2 and multisinglenobet2.
                getsettings.multidosingleoptions = myReader.GetValue(myReader.GetOrdinal("multidosingleoptions"))
                getsettings.multisinglecheck1 = myReader.GetValue(myReader.GetOrdinal("multisinglecheck1"))
                getsettings.multisinglecheck2 = myReader.GetValue(myReader.GetOrdinal("multisinglecheck2"))
                getsettings.multisinglemarket1 = myReader.GetValue(myReader.GetOrdinal("multisinglemarket1"))
                getsettings.multisinglemarket2 = myReader.GetValue(myReader.GetOrdinal("multisinglemarket2"))
                getsettings.multisingleop1 = myReader.GetValue(myReader.GetOrdinal("multisingleop1"))
                getsettings.multisingleop2 = myReader.GetValue(myReader.GetOrdinal("multisingleop2"))
                getsettings.multisingleodds1 = myReader.GetValue(myReader.GetOrdinal("multisingleodds1"))
                getsettings.multisingleodds2 = myReader.GetValue(myReader.GetOrdinal("multisingleodds2"))
                getsettings.multisingledomarket1 = myReader.GetValue(myReader.GetOrdinal("multisingledomarket1"))
                getsettings.multisinglenobet1 = myReader.GetValue(myReader.GetOrdinal("multisinglenobet1"))
                getsettings.multisinglecheck3 = myReader.GetValue(myReader.GetOrdinal("multisinglecheck3"))
                getsettings.multisinglecheck4 = myReader.GetValue(myReader.GetOrdinal("multisinglecheck4"))
                getsettings.multisinglemarket3 = myReader.GetValue(myReader.GetOrdinal("multisinglemarket3"))
                getsettings.multisinglemarket4 = myReader.GetValue(myReader.GetOrdinal("multisinglemarket4"))
                getsettings.multisingleop3 = myReader.GetValue(myReader.GetOrdinal("multisingleop3"))
                getsettings.multisingleop4 = myReader.GetValue(myReader.GetOrdinal("multisingleop4"))
                getsettings.multisingleodds3 = myReader.GetValue(myReader.GetOrdinal("multisingleodds3"))
                getsettings.multisingleodds4 = myReader.GetValue(myReader.GetOrdinal("multisingleodds4"))
                getsettings.multisingledomarket2 = myReader.GetValue(myReader.GetOrdinal("multisingledomarket2"))
                getsettings.multisinglenobet2 = myReader.GetValue(myReader.GetOrdinal("multisinglenobet2"))
                getsettings.multisinglecheck5 = myReader.GetValue(myReader.GetOrdinal("multisinglecheck5"))
                getsettings.multisinglecheck6 = myReader.GetValue(myReader.GetOrdinal("multisinglecheck6"))
                getsettings.multisinglemarket5 = myReader.GetValue(myReader.GetOrdinal("multisinglemarket5"))
                getsettings.multisinglemarket6 = myReader.GetValue(myReader.GetOrdinal("multisinglemarket6"))
                getsettings.multisingleop5 = myReader.GetValue(myReader.GetOrdinal("multisingleop5"))
                getsettings.multisingleop6 = myReader.GetValue(myReader.GetOrdinal("multisingleop6"))
                getsettings.multisingleodds5 = myReader.GetValue(myReader.GetOrdinal("multisingleodds5"))
                getsettings.multisingleodds6 = myReader.GetValue(myReader.GetOrdinal("multisingleodds6"))
                getsettings.multisingledomarket3 = myReader.GetValue(myReader.GetOrdinal("multisingledomarket3"))
                getsettings.multisinglenobet3 = myReader.GetValue(myReader.GetOrdinal("multisinglenobet3"))


                getsettings.multicheck100 = myReader.GetValue(myReader.GetOrdinal("multicheck100"))
                getsettings.multicheck101 = myReader.GetValue(myReader.GetOrdinal("multicheck101"))

                ' multiselections1 and multiselections2 each have a v-suffixed partner, so there
                ' are four columns.
                getsettings.multiselections1 = myReader.GetValue(myReader.GetOrdinal("multiselections1"))
                getsettings.multiselections2 = myReader.GetValue(myReader.GetOrdinal("multiselections2"))
                getsettings.multiselections1v = myReader.GetValue(myReader.GetOrdinal("multiselections1v"))
                getsettings.multiselections2v = myReader.GetValue(myReader.GetOrdinal("multiselections2v"))
                ' Each sel block makes seventeen reads: on2c, market1v and 2v, op1v and 2v, odds1v
                ' and 2v, place1v and 2v, on4c, market3v and 4v, op3v and 4v, odds3v and 4v, and
                ' place3v. There is no place4v column. sel2 to sel4 repeat this shape exactly.
                getsettings.sel1on2c = myReader.GetValue(myReader.GetOrdinal("sel1on2c"))
                getsettings.sel1market1v = myReader.GetValue(myReader.GetOrdinal("sel1market1v"))
                getsettings.sel1market2v = myReader.GetValue(myReader.GetOrdinal("sel1market2v"))
                getsettings.sel1op1v = myReader.GetValue(myReader.GetOrdinal("sel1op1v"))
                getsettings.sel1op2v = myReader.GetValue(myReader.GetOrdinal("sel1op2v"))
                getsettings.sel1odds1v = myReader.GetValue(myReader.GetOrdinal("sel1odds1v"))
                getsettings.sel1odds2v = myReader.GetValue(myReader.GetOrdinal("sel1odds2v"))
                getsettings.sel1place1v = myReader.GetValue(myReader.GetOrdinal("sel1place1v"))
                getsettings.sel1place2v = myReader.GetValue(myReader.GetOrdinal("sel1place2v"))
                getsettings.sel1on4c = myReader.GetValue(myReader.GetOrdinal("sel1on4c"))
                getsettings.sel1market3v = myReader.GetValue(myReader.GetOrdinal("sel1market3v"))
                getsettings.sel1market4v = myReader.GetValue(myReader.GetOrdinal("sel1market4v"))
                getsettings.sel1op3v = myReader.GetValue(myReader.GetOrdinal("sel1op3v"))
                getsettings.sel1op4v = myReader.GetValue(myReader.GetOrdinal("sel1op4v"))
                getsettings.sel1odds3v = myReader.GetValue(myReader.GetOrdinal("sel1odds3v"))
                getsettings.sel1odds4v = myReader.GetValue(myReader.GetOrdinal("sel1odds4v"))
                getsettings.sel1place3v = myReader.GetValue(myReader.GetOrdinal("sel1place3v"))

                getsettings.sel2on2c = myReader.GetValue(myReader.GetOrdinal("sel2on2c"))
                getsettings.sel2market1v = myReader.GetValue(myReader.GetOrdinal("sel2market1v"))
                getsettings.sel2market2v = myReader.GetValue(myReader.GetOrdinal("sel2market2v"))
                getsettings.sel2op1v = myReader.GetValue(myReader.GetOrdinal("sel2op1v"))
                getsettings.sel2op2v = myReader.GetValue(myReader.GetOrdinal("sel2op2v"))
                getsettings.sel2odds1v = myReader.GetValue(myReader.GetOrdinal("sel2odds1v"))
                getsettings.sel2odds2v = myReader.GetValue(myReader.GetOrdinal("sel2odds2v"))
                getsettings.sel2place1v = myReader.GetValue(myReader.GetOrdinal("sel2place1v"))
                getsettings.sel2place2v = myReader.GetValue(myReader.GetOrdinal("sel2place2v"))
                getsettings.sel2on4c = myReader.GetValue(myReader.GetOrdinal("sel2on4c"))
                getsettings.sel2market3v = myReader.GetValue(myReader.GetOrdinal("sel2market3v"))
                getsettings.sel2market4v = myReader.GetValue(myReader.GetOrdinal("sel2market4v"))
                getsettings.sel2op3v = myReader.GetValue(myReader.GetOrdinal("sel2op3v"))
                getsettings.sel2op4v = myReader.GetValue(myReader.GetOrdinal("sel2op4v"))
                getsettings.sel2odds3v = myReader.GetValue(myReader.GetOrdinal("sel2odds3v"))
                getsettings.sel2odds4v = myReader.GetValue(myReader.GetOrdinal("sel2odds4v"))
                getsettings.sel2place3v = myReader.GetValue(myReader.GetOrdinal("sel2place3v"))


                getsettings.sel3on2c = myReader.GetValue(myReader.GetOrdinal("sel3on2c"))
                getsettings.sel3market1v = myReader.GetValue(myReader.GetOrdinal("sel3market1v"))
                getsettings.sel3market2v = myReader.GetValue(myReader.GetOrdinal("sel3market2v"))
                getsettings.sel3op1v = myReader.GetValue(myReader.GetOrdinal("sel3op1v"))
                getsettings.sel3op2v = myReader.GetValue(myReader.GetOrdinal("sel3op2v"))
                getsettings.sel3odds1v = myReader.GetValue(myReader.GetOrdinal("sel3odds1v"))
                getsettings.sel3odds2v = myReader.GetValue(myReader.GetOrdinal("sel3odds2v"))
                getsettings.sel3place1v = myReader.GetValue(myReader.GetOrdinal("sel3place1v"))
                getsettings.sel3place2v = myReader.GetValue(myReader.GetOrdinal("sel3place2v"))
                getsettings.sel3on4c = myReader.GetValue(myReader.GetOrdinal("sel3on4c"))
                getsettings.sel3market3v = myReader.GetValue(myReader.GetOrdinal("sel3market3v"))
                getsettings.sel3market4v = myReader.GetValue(myReader.GetOrdinal("sel3market4v"))
                getsettings.sel3op3v = myReader.GetValue(myReader.GetOrdinal("sel3op3v"))
                getsettings.sel3op4v = myReader.GetValue(myReader.GetOrdinal("sel3op4v"))
                getsettings.sel3odds3v = myReader.GetValue(myReader.GetOrdinal("sel3odds3v"))
                getsettings.sel3odds4v = myReader.GetValue(myReader.GetOrdinal("sel3odds4v"))
                getsettings.sel3place3v = myReader.GetValue(myReader.GetOrdinal("sel3place3v"))

                getsettings.sel4on2c = myReader.GetValue(myReader.GetOrdinal("sel4on2c"))
                getsettings.sel4market1v = myReader.GetValue(myReader.GetOrdinal("sel4market1v"))
                getsettings.sel4market2v = myReader.GetValue(myReader.GetOrdinal("sel4market2v"))
                getsettings.sel4op1v = myReader.GetValue(myReader.GetOrdinal("sel4op1v"))
                getsettings.sel4op2v = myReader.GetValue(myReader.GetOrdinal("sel4op2v"))
                getsettings.sel4odds1v = myReader.GetValue(myReader.GetOrdinal("sel4odds1v"))
                getsettings.sel4odds2v = myReader.GetValue(myReader.GetOrdinal("sel4odds2v"))
                getsettings.sel4place1v = myReader.GetValue(myReader.GetOrdinal("sel4place1v"))
                getsettings.sel4place2v = myReader.GetValue(myReader.GetOrdinal("sel4place2v"))
                getsettings.sel4on4c = myReader.GetValue(myReader.GetOrdinal("sel4on4c"))
                getsettings.sel4market3v = myReader.GetValue(myReader.GetOrdinal("sel4market3v"))
                getsettings.sel4market4v = myReader.GetValue(myReader.GetOrdinal("sel4market4v"))
                getsettings.sel4op3v = myReader.GetValue(myReader.GetOrdinal("sel4op3v"))
                getsettings.sel4op4v = myReader.GetValue(myReader.GetOrdinal("sel4op4v"))
                getsettings.sel4odds3v = myReader.GetValue(myReader.GetOrdinal("sel4odds3v"))
                getsettings.sel4odds4v = myReader.GetValue(myReader.GetOrdinal("sel4odds4v"))
                getsettings.sel4place3v = myReader.GetValue(myReader.GetOrdinal("sel4place3v"))
                ' sel5 contributes only sel5placev, one column instead of the seventeen each of
                ' sel1 to sel4 reads.
                getsettings.sel5placev = myReader.GetValue(myReader.GetOrdinal("sel5placev"))


                ' override1 to override10 map one for one.
                getsettings.override1 = myReader.GetValue(myReader.GetOrdinal("override1"))
                getsettings.override2 = myReader.GetValue(myReader.GetOrdinal("override2"))
                getsettings.override3 = myReader.GetValue(myReader.GetOrdinal("override3"))
                getsettings.override4 = myReader.GetValue(myReader.GetOrdinal("override4"))
                getsettings.override5 = myReader.GetValue(myReader.GetOrdinal("override5"))
                getsettings.override6 = myReader.GetValue(myReader.GetOrdinal("override6"))
                getsettings.override7 = myReader.GetValue(myReader.GetOrdinal("override7"))
                getsettings.override8 = myReader.GetValue(myReader.GetOrdinal("override8"))
                getsettings.override9 = myReader.GetValue(myReader.GetOrdinal("override9"))
                getsettings.override10 = myReader.GetValue(myReader.GetOrdinal("override10"))

                ' The usenumberbets and numberbets pair appears in the percent, laylevel,
                ' layperliab and laymixed groups. Each group has its own two columns, so changing
                ' one group's values never touches the others.
                getsettings.laylevelstart = myReader.GetValue(myReader.GetOrdinal("laylevelstart"))
                getsettings.laylevelper = myReader.GetValue(myReader.GetOrdinal("laylevelper"))
                getsettings.laylevelrecalc = myReader.GetValue(myReader.GetOrdinal("laylevelrecalc"))
                getsettings.laylevelratchet = myReader.GetValue(myReader.GetOrdinal("laylevelratchet"))
                getsettings.laylevelusenumberbets = myReader.GetValue(myReader.GetOrdinal("laylevelusenumberbets"))
                getsettings.laylevelnumberbets = myReader.GetValue(myReader.GetOrdinal("laylevelnumberbets"))

                ' The numbering runs against the field order. layperliability2 fills the bank, and
                ' layperliability1 fills the percent. Swapping the two names would silently
                ' exchange bank and percent.
                getsettings.layperliabilitybank = myReader.GetValue(myReader.GetOrdinal("layperliability2"))
                getsettings.layperliabilitypercent = myReader.GetValue(myReader.GetOrdinal("layperliability1"))
                ' layperliabrecalc, layperliabusenumberbets and layperliabnumberbets keep their
                ' column names as member names. Of the group's members, only the bank, percent and
                ' ratchet read columns named differently.
                getsettings.layperliabrecalc = myReader.GetValue(myReader.GetOrdinal("layperliabrecalc"))
                ' layperliabratch fills layperliabratchet.
                getsettings.layperliabratchet = myReader.GetValue(myReader.GetOrdinal("layperliabratch"))
                getsettings.layperliabusenumberbets = myReader.GetValue(myReader.GetOrdinal("layperliabusenumberbets"))
                getsettings.layperliabnumberbets = myReader.GetValue(myReader.GetOrdinal("layperliabnumberbets"))

                ' laymixstart keeps its name, while the numbered laymixed columns below fill
                ' members with descriptive names.
                getsettings.laymixstart = myReader.GetValue(myReader.GetOrdinal("laymixstart"))
                ' laymixed1 to laymixed3 fill the stake, liability and cutoff values, in that
                ' order. laymixreverse fills laymixedreverse.
                getsettings.laymixedstakevalue = myReader.GetValue(myReader.GetOrdinal("laymixed1"))
                getsettings.laymixedliabvalue = myReader.GetValue(myReader.GetOrdinal("laymixed2"))
                getsettings.laymixedcutoffvalue = myReader.GetValue(myReader.GetOrdinal("laymixed3"))
                getsettings.laymixedreverse = myReader.GetValue(myReader.GetOrdinal("laymixreverse"))
                getsettings.laymixedrecalc = myReader.GetValue(myReader.GetOrdinal("laymixedrecalc"))
                getsettings.laymixedratchet = myReader.GetValue(myReader.GetOrdinal("laymixedratchet"))
                getsettings.laymixedusenumberbets = myReader.GetValue(myReader.GetOrdinal("laymixedusenumberbets"))
                getsettings.laymixednumberbets = myReader.GetValue(myReader.GetOrdinal("laymixednumberbets"))

                ' The maria columns have no lay prefix but fill laymaria fields. mariabands fills
                ' laymariabands, mariastart fills laymariabank and mariadays fills
                ' laymariadaysbets.
                getsettings.laymariabands = myReader.GetValue(myReader.GetOrdinal("mariabands"))
                getsettings.laymariabank = myReader.GetValue(myReader.GetOrdinal("mariastart"))
                getsettings.laymariadaysbets = myReader.GetValue(myReader.GetOrdinal("mariadays"))
                ' marianewday and marialiab fill laymarianewday and laymarialiab, following the
                ' same rule as the other maria columns of adding lay in front.
                getsettings.laymarianewday = myReader.GetValue(myReader.GetOrdinal("marianewday"))
                getsettings.laymarialiab = myReader.GetValue(myReader.GetOrdinal("marialiab"))
                ' marial1 to marial6 and mariap1 to mariap6 map by number, even though the reads
                ' are grouped in threes.
                getsettings.laymarial1 = myReader.GetValue(myReader.GetOrdinal("marial1"))
                getsettings.laymarial2 = myReader.GetValue(myReader.GetOrdinal("marial2"))
                getsettings.laymarial3 = myReader.GetValue(myReader.GetOrdinal("marial3"))
                getsettings.laymariap1 = myReader.GetValue(myReader.GetOrdinal("mariap1"))
                getsettings.laymariap2 = myReader.GetValue(myReader.GetOrdinal("mariap2"))
                getsettings.laymariap3 = myReader.GetValue(myReader.GetOrdinal("mariap3"))
                getsettings.laymarial4 = myReader.GetValue(myReader.GetOrdinal("marial4"))
                getsettings.laymarial5 = myReader.GetValue(myReader.GetOrdinal("marial5"))
                getsettings.laymarial6 = myReader.GetValue(myReader.GetOrdinal("marial6"))
                getsettings.laymariap4 = myReader.GetValue(myReader.GetOrdinal("mariap4"))
                getsettings.laymariap5 = myReader.GetValue(myReader.GetOrdinal("mariap5"))
                getsettings.laymariap6 = myReader.GetValue(myReader.GetOrdinal("mariap6"))

                ' layladderstart and layladderper keep their names, and layladderreccom,
                ' layladderratchet and layladdertreatloss follow them.
                getsettings.layladderstart = myReader.GetValue(myReader.GetOrdinal("layladderstart"))
                getsettings.layladderper = myReader.GetValue(myReader.GetOrdinal("layladderper"))
                ' layladder2 fills layladdercutoff.
                getsettings.layladdercutoff = myReader.GetValue(myReader.GetOrdinal("layladder2"))
                getsettings.layladderreccom = myReader.GetValue(myReader.GetOrdinal("layladderreccom"))
                getsettings.layladderratchet = myReader.GetValue(myReader.GetOrdinal("layladderratchet"))
                ' A treatloss column appears in six lay groups: layladder, lay14, hipro, perrec,
                ' perrec with the liab suffix, and lay1point. Each is a separate column read into
                ' its own member.
                getsettings.layladdertreatloss = myReader.GetValue(myReader.GetOrdinal("layladdertreatloss"))

                ' All six laygoff columns match their member names.
                getsettings.laygoffstart = myReader.GetValue(myReader.GetOrdinal("laygoffstart"))
                getsettings.laygoffpercent = myReader.GetValue(myReader.GetOrdinal("laygoffpercent"))
                getsettings.laygoffswitch = myReader.GetValue(myReader.GetOrdinal("laygoffswitch"))
                getsettings.laygofflarge = myReader.GetValue(myReader.GetOrdinal("laygofflarge"))
                getsettings.laygoffrecover = myReader.GetValue(myReader.GetOrdinal("laygoffrecover"))
                getsettings.laygoffcom = myReader.GetValue(myReader.GetOrdinal("laygoffcom"))

                ' kellyliab fills laykellyliab. laykelly1 to laykelly4 fill the expected value,
                ' divisor, bank and fixed value, in that order.
                getsettings.laykellyliab = myReader.GetValue(myReader.GetOrdinal("kellyliab"))
                getsettings.laykellyexpected = myReader.GetValue(myReader.GetOrdinal("laykelly1"))
                getsettings.laykellydivisor = myReader.GetValue(myReader.GetOrdinal("laykelly2"))
                getsettings.laykellybank = myReader.GetValue(myReader.GetOrdinal("laykelly3"))
                getsettings.laykellyfixed = myReader.GetValue(myReader.GetOrdinal("laykelly4"))
                ' The four lay14 columns map one for one.
                getsettings.lay14start = myReader.GetValue(myReader.GetOrdinal("lay14start"))
                getsettings.lay14per = myReader.GetValue(myReader.GetOrdinal("lay14per"))
                getsettings.lay14link = myReader.GetValue(myReader.GetOrdinal("lay14link"))
                getsettings.lay14treatloss = myReader.GetValue(myReader.GetOrdinal("lay14treatloss"))

                ' hipro3 and hipro4 fill the start bank and percent. No hipro1 or hipro2 column is
                ' read here.
                getsettings.layhiprostartbank = myReader.GetValue(myReader.GetOrdinal("hipro3"))
                getsettings.layhipropercent = myReader.GetValue(myReader.GetOrdinal("hipro4"))
                getsettings.layhiprolink = myReader.GetValue(myReader.GetOrdinal("hiprolink"))
                getsettings.layhiprotreatloss = myReader.GetValue(myReader.GetOrdinal("hiprotreatloss"))

                ' The perrec columns fill layperrec fields. The set below repeats every column
                ' with a liab suffix, and perrectype is read once after both sets.
                getsettings.layperrecstart = myReader.GetValue(myReader.GetOrdinal("perrecstart"))
                getsettings.layperrecpercent = myReader.GetValue(myReader.GetOrdinal("perrecpercent"))
                getsettings.layperrecamount = myReader.GetValue(myReader.GetOrdinal("perrecamount"))
                getsettings.layperreccycle = myReader.GetValue(myReader.GetOrdinal("perreccycle"))
                getsettings.layperreclink = myReader.GetValue(myReader.GetOrdinal("perreclink"))
                getsettings.layperrecbets = myReader.GetValue(myReader.GetOrdinal("perrecbets"))
                getsettings.layperreccom = myReader.GetValue(myReader.GetOrdinal("perreccom"))
                getsettings.layperrecinitialstake = myReader.GetValue(myReader.GetOrdinal("perrecinitialstake"))
                getsettings.layperrectreatloss = myReader.GetValue(myReader.GetOrdinal("perrectreatloss"))

                ' The liab set makes nine reads, one for each column of the set above, in the same
                ' order and with liab added to both the column and the member name.
                getsettings.layperrecstartliab = myReader.GetValue(myReader.GetOrdinal("perrecstartliab"))
                getsettings.layperrecpercentliab = myReader.GetValue(myReader.GetOrdinal("perrecpercentliab"))
                getsettings.layperrecamountliab = myReader.GetValue(myReader.GetOrdinal("perrecamountliab"))
                getsettings.layperreccycleliab = myReader.GetValue(myReader.GetOrdinal("perreccycleliab"))
                getsettings.layperreclinkliab = myReader.GetValue(myReader.GetOrdinal("perreclinkliab"))
                getsettings.layperrecbetsliab = myReader.GetValue(myReader.GetOrdinal("perrecbetsliab"))
                getsettings.layperreccomliab = myReader.GetValue(myReader.GetOrdinal("perreccomliab"))
                getsettings.layperrecinitialstakeliab = myReader.GetValue(myReader.GetOrdinal("perrecinitialstakeliab"))
                getsettings.layperrectreatlossliab = myReader.GetValue(myReader.GetOrdinal("perrectreatlossliab"))

                getsettings.layperrectype = myReader.GetValue(myReader.GetOrdinal("perrectype"))

                ' layxyz1 to layxyz20 are written in lower case throughout, unlike the capital Z
                ' in the xyZ slots. Each maps to a member of the same name.
                getsettings.layxyz1 = myReader.GetValue(myReader.GetOrdinal("layxyz1"))
                getsettings.layxyz2 = myReader.GetValue(myReader.GetOrdinal("layxyz2"))
                getsettings.layxyz3 = myReader.GetValue(myReader.GetOrdinal("layxyz3"))
                getsettings.layxyz4 = myReader.GetValue(myReader.GetOrdinal("layxyz4"))
                getsettings.layxyz5 = myReader.GetValue(myReader.GetOrdinal("layxyz5"))
                getsettings.layxyz6 = myReader.GetValue(myReader.GetOrdinal("layxyz6"))
                getsettings.layxyz7 = myReader.GetValue(myReader.GetOrdinal("layxyz7"))
                getsettings.layxyz8 = myReader.GetValue(myReader.GetOrdinal("layxyz8"))
                getsettings.layxyz9 = myReader.GetValue(myReader.GetOrdinal("layxyz9"))
                getsettings.layxyz10 = myReader.GetValue(myReader.GetOrdinal("layxyz10"))
                getsettings.layxyz11 = myReader.GetValue(myReader.GetOrdinal("layxyz11"))
                getsettings.layxyz12 = myReader.GetValue(myReader.GetOrdinal("layxyz12"))
                getsettings.layxyz13 = myReader.GetValue(myReader.GetOrdinal("layxyz13"))
                getsettings.layxyz14 = myReader.GetValue(myReader.GetOrdinal("layxyz14"))
                getsettings.layxyz15 = myReader.GetValue(myReader.GetOrdinal("layxyz15"))
                getsettings.layxyz16 = myReader.GetValue(myReader.GetOrdinal("layxyz16"))
                getsettings.layxyz17 = myReader.GetValue(myReader.GetOrdinal("layxyz17"))
                getsettings.layxyz18 = myReader.GetValue(myReader.GetOrdinal("layxyz18"))
                getsettings.layxyz19 = myReader.GetValue(myReader.GetOrdinal("layxyz19"))
                getsettings.layxyz20 = myReader.GetValue(myReader.GetOrdinal("layxyz20"))
                getsettings.layxyzstart = myReader.GetValue(myReader.GetOrdinal("layxyzstart"))
                getsettings.layxyzper = myReader.GetValue(myReader.GetOrdinal("layxyzper"))
                getsettings.layxyzwin = myReader.GetValue(myReader.GetOrdinal("layxyzwin"))
                getsettings.layxyzlose = myReader.GetValue(myReader.GetOrdinal("layxyzlose"))
                getsettings.layxyzseq = myReader.GetValue(myReader.GetOrdinal("layxyzseq"))
                getsettings.layxyzlink = myReader.GetValue(myReader.GetOrdinal("layxyzlink"))
                getsettings.layxyzresettargetv = myReader.GetValue(myReader.GetOrdinal("layxyzresettargetv"))
                getsettings.layxyztargetv = myReader.GetValue(myReader.GetOrdinal("layxyztargetv"))

                ' The four layupdown columns map one for one.
                getsettings.layupdownstart = myReader.GetValue(myReader.GetOrdinal("layupdownstart"))
                getsettings.layupdownper = myReader.GetValue(myReader.GetOrdinal("layupdownper"))
                getsettings.layupdownwin = myReader.GetValue(myReader.GetOrdinal("layupdownwin"))
                getsettings.layupdownlose = myReader.GetValue(myReader.GetOrdinal("layupdownlose"))
                ' layonepointbank, layonepointper and layonepointlink fill layonepointstartbank,
                ' layonepointpercent and layonepointlinked.
                getsettings.layonepointstartbank = myReader.GetValue(myReader.GetOrdinal("layonepointbank"))
                getsettings.layonepointpercent = myReader.GetValue(myReader.GetOrdinal("layonepointper"))
                getsettings.layonepointlinked = myReader.GetValue(myReader.GetOrdinal("layonepointlink"))
                getsettings.layonepointfixedlink = myReader.GetValue(myReader.GetOrdinal("layonepointfixedlink"))
                getsettings.layonepointfixed = myReader.GetValue(myReader.GetOrdinal("layonepointfixed"))
                getsettings.layonepointold = myReader.GetValue(myReader.GetOrdinal("layonepointold"))
                getsettings.layonepointneg = myReader.GetValue(myReader.GetOrdinal("layonepointneg"))
                ' This column is spelled with a digit, lay1point, while the rest of the group
                ' spells it out as layonepoint. Searching for layonepoint alone does not find this
                ' line.
                getsettings.lay1pointtreatloss = myReader.GetValue(myReader.GetOrdinal("lay1pointtreatloss"))
                ' The drift and steam groups each read a tick switch, a percent switch, a tick
                ' value and a percent value. That is eight columns, and both values always load
                ' whatever the switches hold.
                getsettings.autodrifttickon = myReader.GetValue(myReader.GetOrdinal("autodrifttickon"))
                getsettings.autodriftpercenton = myReader.GetValue(myReader.GetOrdinal("autodriftpercenton"))
                getsettings.autodrifttick = myReader.GetValue(myReader.GetOrdinal("autodrifttick"))
                getsettings.autodriftpercent = myReader.GetValue(myReader.GetOrdinal("autodriftpercent"))
                getsettings.autosteamtickon = myReader.GetValue(myReader.GetOrdinal("autosteamtickon"))
                getsettings.autosteampercenton = myReader.GetValue(myReader.GetOrdinal("autosteampercenton"))
                getsettings.autosteamtick = myReader.GetValue(myReader.GetOrdinal("autosteamtick"))
                getsettings.autosteampercent = myReader.GetValue(myReader.GetOrdinal("autosteampercent"))
                ' usteam reads on, op, a value and ticks. autoglobalsteam and jsonsteam further
                ' down read the same four-column shape under their own prefixes.
                getsettings.usteamon = myReader.GetValue(myReader.GetOrdinal("usteamon"))
                getsettings.usteamop = myReader.GetValue(myReader.GetOrdinal("usteamop"))
                getsettings.usteam = myReader.GetValue(myReader.GetOrdinal("usteam"))
                getsettings.usteamticks = myReader.GetValue(myReader.GetOrdinal("usteamticks"))
                ' CBool makes autousesearch a Boolean whatever type the column stores. A stored 0
                ' gives False and any other number gives True, so 1 and -1 both read as True. A
                ' NULL makes CBool throw InvalidCastException.
                getsettings.autousesearch = CBool(myReader.GetValue(myReader.GetOrdinal("autousesearch")))
                getsettings.autosearch = myReader.GetValue(myReader.GetOrdinal("autosearch"))
                ' Two use-time switches each come before two time values: autousetime with
                ' autotime1 and autotime2, then autousetime2 with autotime3 and autotime4.
                ' jsonusetime has the same shape further down.
                getsettings.autousetime = myReader.GetValue(myReader.GetOrdinal("autousetime"))
                getsettings.autotime1 = myReader.GetValue(myReader.GetOrdinal("autotime1"))
                getsettings.autotime2 = myReader.GetValue(myReader.GetOrdinal("autotime2"))
                getsettings.autousetime2 = myReader.GetValue(myReader.GetOrdinal("autousetime2"))
                getsettings.autotime3 = myReader.GetValue(myReader.GetOrdinal("autotime3"))
                getsettings.autotime4 = myReader.GetValue(myReader.GetOrdinal("autotime4"))
                ' autocheckuser1, autocheckuser2 and autochecktipster are three columns read into
                ' members of the same names.
                getsettings.autocheckuser1 = myReader.GetValue(myReader.GetOrdinal("autocheckuser1"))
                getsettings.autocheckuser2 = myReader.GetValue(myReader.GetOrdinal("autocheckuser2"))
                getsettings.autochecktipster = myReader.GetValue(myReader.GetOrdinal("autochecktipster"))

                getsettings.autoglobalsteamon = myReader.GetValue(myReader.GetOrdinal("autoglobalsteamon"))
                getsettings.autoglobalsteamop = myReader.GetValue(myReader.GetOrdinal("autoglobalsteamop"))
                getsettings.autoglobalsteam = myReader.GetValue(myReader.GetOrdinal("autoglobalsteam"))
                getsettings.autoglobalsteamticks = myReader.GetValue(myReader.GetOrdinal("autoglobalsteamticks"))

                getsettings.jsonsteamon = myReader.GetValue(myReader.GetOrdinal("jsonsteamon"))
                getsettings.jsonsteamop = myReader.GetValue(myReader.GetOrdinal("jsonsteamop"))
                getsettings.jsonsteam = myReader.GetValue(myReader.GetOrdinal("jsonsteam"))
                getsettings.jsonsteamticks = myReader.GetValue(myReader.GetOrdinal("jsonsteamticks"))
                getsettings.jsonusetime = myReader.GetValue(myReader.GetOrdinal("jsonusetime"))
                getsettings.jsontime1 = myReader.GetValue(myReader.GetOrdinal("jsontime1"))
                getsettings.jsontime2 = myReader.GetValue(myReader.GetOrdinal("jsontime2"))
                getsettings.jsonusetime2 = myReader.GetValue(myReader.GetOrdinal("jsonusetime2"))
                getsettings.jsontime3 = myReader.GetValue(myReader.GetOrdinal("jsontime3"))
                getsettings.jsontime4 = myReader.GetValue(myReader.GetOrdinal("jsontime4"))


            Loop
            ' This is reached only after the last row. Then the function returns the stakingvar
            ' with the values from the final row read.
            myReader.Close()
        Catch myerror As SQLiteException
            ' Shown modally. After the box closes, the function returns the stakingvar as filled
            ' so far. Unlike getautosettings, nothing is logged.
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closes the connection on every path, so a failed load does not leave ustaking.db3
            ' open.
            con.Close()
        End Try


    End Function
    ''' <summary>
    ''' Reads the profile-wide automation settings from the usettings table. This is the same
    ''' ustaking.db3 file that getsettings reads, but a different table. Like getsettings, it
    ''' returns a new profilevariables even when no row matches or a SQLiteException is raised, and
    ''' the last matching row wins. Of the four routines, only this one also writes the error to the
    ''' log.
    ''' </summary>
    Function getautosettings(profile As String) As profilevariables
        ' As in getsettings, the function name with no argument list is the return variable. Each
        ' getautosettings.member line sets a member of this one new object instead of calling the
        ' function again.
        getautosettings = New profilevariables
        Dim con As New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' SQL keywords are not case-sensitive in SQLite, so "Select" behaves like "SELECT". The
        ' usettings table is filtered on profile alone, so this loads one set of values for the
        ' whole profile, not one per system.
        Dim strsql As String = "Select * FROM usettings WHERE profile=@profile"
        strsql = strsql & ";"
        Dim cmd As New SQLiteCommand(strsql, con)
        ' The profile parameter hides the module-level profile, so the caller chooses which
        ' profile's settings are read.
        cmd.Parameters.AddWithValue("@profile", profile)
        Try
            con.Open()
            Dim myReader As SQLiteDataReader
            myReader = cmd.ExecuteReader
            ' Read is called without parentheses here. Visual Basic allows that for a method with
            ' no arguments, so this loop works the same as Read() in the other routines.
            Do While myReader.Read
                ' The com settings in usettings are comswitchhistory, comhistory (read from
                ' comlevelhistory) and comdaily. They are independent of comswitchsystem and
                ' comsystem in the per-system join.
                getautosettings.comswitchhistory = myReader.GetValue(myReader.GetOrdinal("comswitchhistory"))
                ' comlevelhistory fills comhistory.
                getautosettings.comhistory = myReader.GetValue(myReader.GetOrdinal("comlevelhistory"))
                getautosettings.comdaily = myReader.GetValue(myReader.GetOrdinal("comdaily"))
                getautosettings.grussrefresh = myReader.GetValue(myReader.GetOrdinal("grussrefresh"))
                ' grusstimehours and grusstimeminutes are also read per system from the Ustaking
                ' join in getsettings. The two copies come from different tables, and nothing here
                ' keeps them equal.
                getautosettings.grusstimehours = myReader.GetValue(myReader.GetOrdinal("grusstimehours"))
                getautosettings.grusstimeminutes = myReader.GetValue(myReader.GetOrdinal("grusstimeminutes"))
                ' The second hours and minutes pair is read only from usettings. Nothing in this
                ' module reads a second pair from the per-system join.
                getautosettings.grusstimehours2 = myReader.GetValue(myReader.GetOrdinal("grusstimehours2"))
                getautosettings.grusstimeminutes2 = myReader.GetValue(myReader.GetOrdinal("grusstimeminutes2"))
                getautosettings.grussgmt = myReader.GetValue(myReader.GetOrdinal("grussgmt"))
                getautosettings.sparesetting = myReader.GetValue(myReader.GetOrdinal("sparesetting"))
                getautosettings.targetimage = myReader.GetValue(myReader.GetOrdinal("targetimage"))
                ' The three colour values are copied as stored. Any conversion here is only the
                ' implicit one for the member's declared type.
                getautosettings.pendingcolour = myReader.GetValue(myReader.GetOrdinal("pendingcolour"))
                getautosettings.targetcolour = myReader.GetValue(myReader.GetOrdinal("targetcolour"))
                getautosettings.stoplosscolour = myReader.GetValue(myReader.GetOrdinal("stoplosscolour"))
                ' If port is numeric and the column stores text such as "8080", the run-time
                ' conversion gives 8080. Text that is not a number raises InvalidCastException,
                ' which escapes the SQLiteException handler. The second address and port pair
                ' follows the same rule.
                getautosettings.ip = myReader.GetValue(myReader.GetOrdinal("ip"))
                getautosettings.port = myReader.GetValue(myReader.GetOrdinal("port"))
                getautosettings.ipbetdaq = myReader.GetValue(myReader.GetOrdinal("ipbetdaq"))
                getautosettings.portbetdaq = myReader.GetValue(myReader.GetOrdinal("portbetdaq"))
                ' usedaysprofit fills checkdaysprofit and usedaysstoploss fills checkdaysstoploss.
                ' daystargetvalue and daysstoplossvalue fill daystarget and daysstoploss.
                getautosettings.checkdaysprofit = myReader.GetValue(myReader.GetOrdinal("usedaysprofit"))
                getautosettings.checkdaysstoploss = myReader.GetValue(myReader.GetOrdinal("usedaysstoploss"))
                getautosettings.daystarget = myReader.GetValue(myReader.GetOrdinal("daystargetvalue"))
                getautosettings.daysstoploss = myReader.GetValue(myReader.GetOrdinal("daysstoplossvalue"))
                getautosettings.dailyqplchecked = myReader.GetValue(myReader.GetOrdinal("dailyqplchecked"))
                ' globaluse1 to globaluse8 are eight numbered switches read one for one.
                ' globalpercent and globalpercentloss follow as two separate values.
                getautosettings.globaluse1 = myReader.GetValue(myReader.GetOrdinal("globaluse1"))
                getautosettings.globaluse2 = myReader.GetValue(myReader.GetOrdinal("globaluse2"))
                getautosettings.globaluse3 = myReader.GetValue(myReader.GetOrdinal("globaluse3"))
                getautosettings.globaluse4 = myReader.GetValue(myReader.GetOrdinal("globaluse4"))
                getautosettings.globaluse5 = myReader.GetValue(myReader.GetOrdinal("globaluse5"))
                getautosettings.globaluse6 = myReader.GetValue(myReader.GetOrdinal("globaluse6"))
                getautosettings.globaluse7 = myReader.GetValue(myReader.GetOrdinal("globaluse7"))
                getautosettings.globaluse8 = myReader.GetValue(myReader.GetOrdinal("globaluse8"))
                getautosettings.globalpercent = myReader.GetValue(myReader.GetOrdinal("globalpercent"))
                getautosettings.globalpercentloss = myReader.GetValue(myReader.GetOrdinal("globalpercentloss"))
                ' The two useupdate switches are followed by hours and minutes columns. Both time
                ' values load even when neither switch is on.
                getautosettings.useupdateglobaltarget = myReader.GetValue(myReader.GetOrdinal("useupdateglobaltarget"))
                getautosettings.useupdateglobalstoploss = myReader.GetValue(myReader.GetOrdinal("useupdateglobalstoploss"))
                getautosettings.updateglobalhours = myReader.GetValue(myReader.GetOrdinal("updateglobalhours"))
                getautosettings.updateglobalminutes = myReader.GetValue(myReader.GetOrdinal("updateglobalminutes"))
                ' Each of these list columns has a matching column with an x suffix read further
                ' down. They are separate columns, so adding a region needs both, plus both
                ' fields.
                getautosettings.ukhorselist = myReader.GetValue(myReader.GetOrdinal("ukhorselist"))
                getautosettings.usahorselist = myReader.GetValue(myReader.GetOrdinal("usahorselist"))
                getautosettings.aushorselist = myReader.GetValue(myReader.GetOrdinal("aushorselist"))
                getautosettings.nzlhorselist = myReader.GetValue(myReader.GetOrdinal("nzlhorselist"))
                getautosettings.rsahorselist = myReader.GetValue(myReader.GetOrdinal("rsahorselist"))
                getautosettings.ukdogslist = myReader.GetValue(myReader.GetOrdinal("ukdogslist"))
                getautosettings.ausdogslist = myReader.GetValue(myReader.GetOrdinal("ausdogslist"))
                getautosettings.tennislist = myReader.GetValue(myReader.GetOrdinal("tennislist"))
                getautosettings.ukhorselistx = myReader.GetValue(myReader.GetOrdinal("ukhorselistx"))
                getautosettings.usahorselistx = myReader.GetValue(myReader.GetOrdinal("usahorselistx"))
                getautosettings.aushorselistx = myReader.GetValue(myReader.GetOrdinal("aushorselistx"))
                getautosettings.nzlhorselistx = myReader.GetValue(myReader.GetOrdinal("nzlhorselistx"))
                getautosettings.rsahorselistx = myReader.GetValue(myReader.GetOrdinal("rsahorselistx"))
                getautosettings.ukdogslistx = myReader.GetValue(myReader.GetOrdinal("ukdogslistx"))
                getautosettings.ausdogslistx = myReader.GetValue(myReader.GetOrdinal("ausdogslistx"))
                getautosettings.tennislistx = myReader.GetValue(myReader.GetOrdinal("tennislistx"))

                ' The course lists cover nine names (uk, ire, usa, aus, nzl, rsa, ukdogs, ausdogs
                ' and soccer), each with an x partner. That makes eighteen reads, one more pair
                ' than the eight-name horse, dogs and tennis lists above.
                getautosettings.ukcourselist = myReader.GetValue(myReader.GetOrdinal("ukcourselist"))
                getautosettings.irecourselist = myReader.GetValue(myReader.GetOrdinal("irecourselist"))
                getautosettings.usacourselist = myReader.GetValue(myReader.GetOrdinal("usacourselist"))
                getautosettings.auscourselist = myReader.GetValue(myReader.GetOrdinal("auscourselist"))
                getautosettings.nzlcourselist = myReader.GetValue(myReader.GetOrdinal("nzlcourselist"))
                getautosettings.rsacourselist = myReader.GetValue(myReader.GetOrdinal("rsacourselist"))
                getautosettings.ukdogscourselist = myReader.GetValue(myReader.GetOrdinal("ukdogscourselist"))
                getautosettings.ausdogscourselist = myReader.GetValue(myReader.GetOrdinal("ausdogscourselist"))
                getautosettings.soccercourselist = myReader.GetValue(myReader.GetOrdinal("soccercourselist"))
                getautosettings.ukcourselistx = myReader.GetValue(myReader.GetOrdinal("ukcourselistx"))
                getautosettings.irecourselistx = myReader.GetValue(myReader.GetOrdinal("irecourselistx"))
                getautosettings.usacourselistx = myReader.GetValue(myReader.GetOrdinal("usacourselistx"))
                getautosettings.auscourselistx = myReader.GetValue(myReader.GetOrdinal("auscourselistx"))
                getautosettings.nzlcourselistx = myReader.GetValue(myReader.GetOrdinal("nzlcourselistx"))
                getautosettings.rsacourselistx = myReader.GetValue(myReader.GetOrdinal("rsacourselistx"))
                getautosettings.ukdogscourselistx = myReader.GetValue(myReader.GetOrdinal("ukdogscourselistx"))
                getautosettings.ausdogscourselistx = myReader.GetValue(myReader.GetOrdinal("ausdogscourselistx"))
                getautosettings.soccercourselistx = myReader.GetValue(myReader.GetOrdinal("soccercourselistx"))
                ' The distance lists cover seven names, without ire, soccer or tennis, and the x
                ' set below repeats the same seven. A name added to one set needs a column, a
                ' member and a line in its partner set too.
                getautosettings.ukdistancelist = myReader.GetValue(myReader.GetOrdinal("ukdistancelist"))
                getautosettings.usadistancelist = myReader.GetValue(myReader.GetOrdinal("usadistancelist"))
                getautosettings.ausdistancelist = myReader.GetValue(myReader.GetOrdinal("ausdistancelist"))
                getautosettings.nzldistancelist = myReader.GetValue(myReader.GetOrdinal("nzldistancelist"))
                getautosettings.rsadistancelist = myReader.GetValue(myReader.GetOrdinal("rsadistancelist"))
                getautosettings.ukdogsdistancelist = myReader.GetValue(myReader.GetOrdinal("ukdogsdistancelist"))
                getautosettings.ausdogsdistancelist = myReader.GetValue(myReader.GetOrdinal("ausdogsdistancelist"))

                getautosettings.ukdistancelistx = myReader.GetValue(myReader.GetOrdinal("ukdistancelistx"))
                getautosettings.usadistancelistx = myReader.GetValue(myReader.GetOrdinal("usadistancelistx"))
                getautosettings.ausdistancelistx = myReader.GetValue(myReader.GetOrdinal("ausdistancelistx"))
                getautosettings.nzldistancelistx = myReader.GetValue(myReader.GetOrdinal("nzldistancelistx"))
                getautosettings.rsadistancelistx = myReader.GetValue(myReader.GetOrdinal("rsadistancelistx"))
                getautosettings.ukdogsdistancelistx = myReader.GetValue(myReader.GetOrdinal("ukdogsdistancelistx"))
                getautosettings.ausdogsdistancelistx = myReader.GetValue(myReader.GetOrdinal("ausdogsdistancelistx"))
                ' CStr makes altrace a String whatever the column stores. A NULL makes CStr throw
                ' InvalidCastException, which the handler below does not catch.
                getautosettings.altrace = CStr(myReader.GetValue(myReader.GetOrdinal("altrace")))
                ' looptime, remrunner, currency and truebsp are standalone columns whose names
                ' match their members.
                getautosettings.looptime = myReader.GetValue(myReader.GetOrdinal("looptime"))
                getautosettings.remrunner = myReader.GetValue(myReader.GetOrdinal("remrunner"))
                getautosettings.currency = myReader.GetValue(myReader.GetOrdinal("currency"))
                getautosettings.truebsp = myReader.GetValue(myReader.GetOrdinal("truebsp"))

                ' The last four usettings reads are oneclick1, autorefresh, autoearly and
                ' fastresults. fastresults here is separate from systemfastresults, which
                ' getsettings reads from the join.
                getautosettings.oneclick1 = myReader.GetValue(myReader.GetOrdinal("oneclick1"))
                getautosettings.autorefresh = myReader.GetValue(myReader.GetOrdinal("autorefresh"))
                getautosettings.autoearly = myReader.GetValue(myReader.GetOrdinal("autoearly"))
                getautosettings.fastresults = myReader.GetValue(myReader.GetOrdinal("fastresults"))
            Loop
            ' This is reached only after every row was read without an exception. The returned
            ' profilevariables holds the final row's values.
            myReader.Close()
        Catch myerror As SQLiteException
            ' The box is modal, so the log lines are written only after the user closes it. If the
            ' user leaves it open, nothing reaches the log yet.
            MessageBox.Show(myerror.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' When an inner exception exists, it is logged first and in full through ToString, and
            ' the outer message follows. The log therefore reads the detail before the summary
            ' line. With no inner exception, only the message is logged.
            If myerror.InnerException IsNot Nothing Then
                savelog(myerror.InnerException.ToString)
            End If
            ' The text logged here is the same message the user just saw in the box, so the log
            ' entry can be matched to what was shown on screen.
            savelog(myerror.Message)
        Finally
            ' Closes the connection whether or not the handler ran. The log lines above are
            ' written before this point.
            con.Close()
        End Try
    End Function

End Module
