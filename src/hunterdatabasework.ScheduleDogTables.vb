Imports System.Data.SQLite
''' <summary>
''' The rest of hunterdatabasework: the schedule tables the hunter's auto schedule runs from, and the
''' greyhound hunter's tables, kept in the same uhunter.db3 as `hunterdogs` (saved queries: no t
''' columns, greyhound queries have no true/false slots) and `scheduledogs`.
''' </summary>
Partial Module hunterdatabasework

    ''' <summary>
    ''' Rows of the `schedule` table, filled by loadinitialschedules and run by
    ''' autoschedulemodule.checkforautoschedule.
    ''' </summary>
    Public scheduletable As New DataTable
    Public scheduletabledogs As New DataTable

    Public createhuntertabledogs As String = "CREATE TABLE IF NOT EXISTS `hunterdogs` (
    `uniquename`	VARCHAR DEFAULT 'Default1'	PRIMARY KEY,
    `name`	VARCHAR DEFAULT 'Default',
    `subname`	VARCHAR DEFAULT '1',
    `f1` TEXT DEFAULT TRUE,
    `f2` TEXT DEFAULT FALSE,
    `f3` TEXT DEFAULT FALSE,
    `f4` TEXT DEFAULT FALSE,
    `f5` TEXT DEFAULT FALSE,
    `f6` TEXT DEFAULT FALSE,
    `f7` TEXT DEFAULT FALSE,
    `f8` TEXT DEFAULT FALSE,
    `f9` TEXT DEFAULT FALSE,
    `f10` TEXT DEFAULT FALSE,
    `c1` TEXT DEFAULT 'Race Trap',
    `c2` TEXT DEFAULT 'Race Trap',
    `c3` TEXT DEFAULT 'Race Trap',
    `c4` TEXT DEFAULT 'Race Trap',
    `c5` TEXT DEFAULT 'Race Trap',
    `c6` TEXT DEFAULT 'Race Trap',
    `c7` TEXT DEFAULT 'Race Trap',
    `c8` TEXT DEFAULT 'Race Trap',
    `c9` TEXT DEFAULT 'Race Trap',
    `c10` TEXT DEFAULT 'Race Trap',
    `o1` TEXT DEFAULT '>',
    `o2` TEXT DEFAULT '>',
    `o3` TEXT DEFAULT '>',
    `o4` TEXT DEFAULT '>',
    `o5` TEXT DEFAULT '>',
    `o6` TEXT DEFAULT '>',
    `o7` TEXT DEFAULT '>',
    `o8` TEXT DEFAULT '>',
    `o9` TEXT DEFAULT '>',
    `o10` TEXT DEFAULT '>',
    `s1` TEXT DEFAULT 'LIKE',
    `s2` TEXT DEFAULT 'LIKE',
    `s3` TEXT DEFAULT 'LIKE',
    `s4` TEXT DEFAULT 'LIKE',
    `s5` TEXT DEFAULT 'LIKE',
    `s6` TEXT DEFAULT 'LIKE',
    `s7` TEXT DEFAULT 'LIKE',
    `s8` TEXT DEFAULT 'LIKE',
    `s9` TEXT DEFAULT 'LIKE',
    `s10` TEXT DEFAULT 'LIKE',
    `v1` TEXT DEFAULT '',
    `v2` TEXT DEFAULT '',
    `v3` TEXT DEFAULT '',
    `v4` TEXT DEFAULT '',
    `v5` TEXT DEFAULT '',
    `v6` TEXT DEFAULT '',
    `v7` TEXT DEFAULT '',
    `v8` TEXT DEFAULT '',
    `v9` TEXT DEFAULT '',
    `v10` TEXT DEFAULT '',
    `si1` INTEGER DEFAULT 0,
    `si2` INTEGER DEFAULT 0,
    `si3` INTEGER DEFAULT 0,
    `si4` INTEGER DEFAULT 0,
    `si5` INTEGER DEFAULT 0,
    `ss1` TEXT DEFAULT 'None',
    `ss2` TEXT DEFAULT 'None',
    `ss3` TEXT DEFAULT 'None',
    `ss4` TEXT DEFAULT 'None',
    `ss5` TEXT DEFAULT 'None'
   );"

    Public Sub createhuntertableifnotexistdogs()
        createhuntertableifnotexist(createhuntertabledogs)
    End Sub
    Public Sub createhunterscheduletableifnotexistdogs()
        ' The greyhound schedule table is the horse one under its own name.
        createhuntertableifnotexist(createhunterschedule.Replace("`schedule`", "`scheduledogs`"))
    End Sub
    Public Sub addhunterdefaultrowstartdogs(ByVal uniquename As String, ByVal name As String, ByVal subname As String)
        addhunterdefaultrowstart(uniquename, name, subname, "hunterdogs")
    End Sub

    Public Sub loadinitialschedulesdogs()
        loadinitialschedules("scheduledogs", scheduletabledogs)
    End Sub
End Module
