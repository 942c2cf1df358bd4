Imports System.Data.SQLite

Module databasefirstrows
    ''' <summary>
    ''' Inserts a row made entirely of Uuser's column defaults. OR IGNORE skips only a row that
    ''' would violate a constraint, so whether a second call adds another row depends on Uuser's
    ''' constraints.
    ''' </summary>
    Public Sub adduserfirstrow()
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\usersettings.db3;Version=3;")
        Dim sql As String = "INSERT OR IGNORE INTO Uuser DEFAULT VALUES ;"

        Dim cmd As New SQLiteCommand(sql, dbConn)
        Try

            ' If the database file is absent, Open creates an empty one by default. The INSERT
            ' then fails with a missing-table error, which is shown in the message box.
            dbConn.Open()
            cmd.ExecuteNonQuery()
            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    Public Sub addflagdefaultrow(addprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\history\data.db3;Version=3;")
        ' Only the profile column is supplied, so every other Uflags column takes its schema
        ' default.
        Dim sql As String = "INSERT OR IGNORE INTO Uflags (profile) VALUES (@profile)"

        Dim cmd As New SQLiteCommand(sql, dbConn)
        cmd.Parameters.AddWithValue("@profile", addprofile)
        Try

            dbConn.Open()
            cmd.ExecuteNonQuery()
            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates eight Ustaking rows for the profile, System1 to System8. uniquev joins the profile,
    ''' a hyphen and the system name with SQLite's || operator, so profile "Main" gives
    ''' "Main-System3" for the third row. mastersystem starts out equal to system.
    ''' </summary>
    Public Sub addstakingdefaultrows(addprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        Dim sql1 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System1',@profile || '-System1','System1')"
        Dim sql2 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System2',@profile || '-System2','System2')"
        Dim sql3 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System3',@profile || '-System3','System3')"
        Dim sql4 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System4',@profile || '-System4','System4')"
        Dim sql5 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System5',@profile || '-System5','System5')"
        Dim sql6 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System6',@profile || '-System6','System6')"
        Dim sql7 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System7',@profile || '-System7','System7')"
        Dim sql8 As String = "INSERT OR IGNORE INTO Ustaking (profile, system, uniquev, mastersystem) VALUES (@profile,'System8',@profile || '-System8','System8')"

        ' All eight commands are attached to the one connection before it is opened, so they run
        ' on it once Open succeeds.
        Dim cmd1 As New SQLiteCommand(sql1, dbConn)
        Dim cmd2 As New SQLiteCommand(sql2, dbConn)
        Dim cmd3 As New SQLiteCommand(sql3, dbConn)
        Dim cmd4 As New SQLiteCommand(sql4, dbConn)
        Dim cmd5 As New SQLiteCommand(sql5, dbConn)
        Dim cmd6 As New SQLiteCommand(sql6, dbConn)
        Dim cmd7 As New SQLiteCommand(sql7, dbConn)
        Dim cmd8 As New SQLiteCommand(sql8, dbConn)
        ' @profile appears twice in each statement; this single parameter fills both places.
        cmd1.Parameters.AddWithValue("@profile", addprofile)
        cmd2.Parameters.AddWithValue("@profile", addprofile)
        cmd3.Parameters.AddWithValue("@profile", addprofile)
        cmd4.Parameters.AddWithValue("@profile", addprofile)
        cmd5.Parameters.AddWithValue("@profile", addprofile)
        cmd6.Parameters.AddWithValue("@profile", addprofile)
        cmd7.Parameters.AddWithValue("@profile", addprofile)
        cmd8.Parameters.AddWithValue("@profile", addprofile)

        Dim sql As String
        sql = "SELECT COUNT(*) AS CNTREC FROM pragma_table_info('Ustaking') WHERE name='mastersystem';"
        Dim scmd As New SQLiteCommand(sql, dbConn)
        Dim RecordCount As Integer = 0
        Try
            dbConn.Open()

            ' ExecuteScalar returns COUNT(*) as a 64-bit value. Narrowing it to Int32 cannot
            ' overflow for a count of columns.
            RecordCount = Convert.ToInt32(scmd.ExecuteScalar())

            ' The inserts name the mastersystem column, so they would fail without it. When the
            ' count is 0, all eight are skipped, no Ustaking rows are created and no message is
            ' shown.
            If RecordCount > 0 Then


                ' The inserts run one at a time with no transaction. If one fails, the earlier
                ' systems stay inserted, the later ones are never attempted, and the Catch reports
                ' the error.
                cmd1.ExecuteNonQuery()
                cmd2.ExecuteNonQuery()
                cmd3.ExecuteNonQuery()
                cmd4.ExecuteNonQuery()
                cmd5.ExecuteNonQuery()
                cmd6.ExecuteNonQuery()
                cmd7.ExecuteNonQuery()
                cmd8.ExecuteNonQuery()
            End If

            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Creates a single Usettings row that carries only the profile. Its list columns keep their
    ''' schema defaults until updatedefaultvalues overwrites them.
    ''' </summary>
    Public Sub addsettingsdefaultrow(addprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        Dim sql1 As String = "INSERT OR IGNORE INTO Usettings (profile) VALUES (@profile)"


        Dim cmd1 As New SQLiteCommand(sql1, dbConn)
        cmd1.Parameters.AddWithValue("@profile", addprofile)

        Try
            dbConn.Open()

            cmd1.ExecuteNonQuery()


            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites sixteen list columns of the profile's usettings row with comma-separated default
    ''' text. Each UPDATE matches on profile, so if no row exists yet, all sixteen change zero rows
    ''' and raise no error. The lowercase table name still reaches Usettings because SQLite matches
    ''' table names case-insensitively.
    ''' </summary>
    Public Sub updatedefaultvalues(addprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        ' Each list is embedded in the SQL as a string literal, and only the profile is a
        ' parameter. An entry containing an apostrophe would therefore have to be doubled ('') to
        ' keep the statement valid.
        Dim sql1 As String = "UPDATE usettings SET soccercourselist = 'African,Albanian,Algerian,Armenian,Argentinian,Australian,Austrian,Azerbaijan,Bahraini,Bangladesh,Belgian,Belarusian,Bosnia,Brazilian,Bulgarian,CAF,Cambodian,Chilean,Chinese,Club,CONMEBOL,Colombian,Copa,Costa,Cypriot,Croatian,Czech,Danish,Dutch,Ecuadorian,Egyptian,English,Estonian,Euro,Faroe,FIFA,Finnish,French,Friendlies,German,Georgian,Ghanian,Greek,Guatemalan,Honduras,Hong,Hungarian,Icelandic,Indian,Indonesian,International,Iranian,Irish,Israeli,Italian,Jamaican,Japanese,Jordanian,Kazakhstan,Kenyan,Kuwait,Latvian,Lithuanian,Malaysian,Malian,Maltese,Mexican,Moldovan,Montenegrin,Moroccan,Myanmar,Nepalese,New,Nicaraguan,Northern,Norwegian,Paraguayan,Peruvian,Polish,Portuguese,Qatar,Romanian,Russian,Saudi,Salvadoran,Scottish,Serbian,Slovakian,Slovenian,South,Spanish,Specials,Swedish,Swiss,Syrian,Tajikistan,Taiwan,Tanzanian,Thailand,Tunisian,Turkish,Turkmenistan,UAE,UEFA,Ugandan,Ukrainian,Uruguayan,US,Venezuelan,Viatnam,Welsh,Zambian' WHERE profile=@profile;"

        Dim sql2 As String = "UPDATE usettings SET usahorselist = 'Mdn,Mdn Claim,Claim,Allw,Hcap,Trial,Stks,Grd1,Grd2,Grd3,Grd4,Grp1,Grp2,Grp3,Grp4' WHERE profile=@profile;"
        ' ukdistancelist and usadistancelist receive identical text. Each column is still written
        ' by its own statement, so changing one default leaves the other unchanged.
        Dim sql3 As String = "UPDATE usettings SET ukdistancelist = '5f,6f,7f,1m,1m1f,1m2f,1m3f,1m4f,1m5f,1m6f,1m7f,2m,2m1f,2m2f,2m3f,2m4f,2m5f,2m6f,2m7f,3m,3m1f,3m2f,3m3f,3m4f,3m5f,3m6f,3m7f,4m,4m1f,4m2f,4m3f,4m4f,4m5f,4m6f,4m7f,NK' WHERE profile=@profile;"
        Dim sql4 As String = "UPDATE usettings SET usadistancelist = '5f,6f,7f,1m,1m1f,1m2f,1m3f,1m4f,1m5f,1m6f,1m7f,2m,2m1f,2m2f,2m3f,2m4f,2m5f,2m6f,2m7f,3m,3m1f,3m2f,3m3f,3m4f,3m5f,3m6f,3m7f,4m,4m1f,4m2f,4m3f,4m4f,4m5f,4m6f,4m7f,NK' WHERE profile=@profile;"
        ' The aus, nzl and rsa distance lists hold the same 57 entries: 0500m to 6000m in 100 m
        ' steps (56 values) plus NK. The zero-padded four-digit form makes text order match
        ' numeric order.
        Dim sql5 As String = "UPDATE usettings SET ausdistancelist = '0500m,0600m,0700m,0800m,0900m,1000m,1100m,1200m,1300m,1400m,1500m,1600m,1700m,1800m,1900m,2000m,2100m,2200m,2300m,2400m,2500m,2600m,2700m,2800m,2900m,3000m,3100m,3200m,3300m,3400m,3500m,3600m,3700m,3800m,3900m,4000m,4100m,4200m,4300m,4400m,4500m,4600m,4700m,4800m,4900m,5000m,5100m,5200m,5300m,5400m,5500m,5600m,5700m,5800m,5900m,6000m,NK' WHERE profile=@profile;"
        Dim sql6 As String = "UPDATE usettings SET nzldistancelist = '0500m,0600m,0700m,0800m,0900m,1000m,1100m,1200m,1300m,1400m,1500m,1600m,1700m,1800m,1900m,2000m,2100m,2200m,2300m,2400m,2500m,2600m,2700m,2800m,2900m,3000m,3100m,3200m,3300m,3400m,3500m,3600m,3700m,3800m,3900m,4000m,4100m,4200m,4300m,4400m,4500m,4600m,4700m,4800m,4900m,5000m,5100m,5200m,5300m,5400m,5500m,5600m,5700m,5800m,5900m,6000m,NK' WHERE profile=@profile;"
        Dim sql7 As String = "UPDATE usettings SET rsadistancelist = '0500m,0600m,0700m,0800m,0900m,1000m,1100m,1200m,1300m,1400m,1500m,1600m,1700m,1800m,1900m,2000m,2100m,2200m,2300m,2400m,2500m,2600m,2700m,2800m,2900m,3000m,3100m,3200m,3300m,3400m,3500m,3600m,3700m,3800m,3900m,4000m,4100m,4200m,4300m,4400m,4500m,4600m,4700m,4800m,4900m,5000m,5100m,5200m,5300m,5400m,5500m,5600m,5700m,5800m,5900m,6000m,NK' WHERE profile=@profile;"
        Dim sql8 As String = "UPDATE usettings SET rsahorselist =  'Plt,Hcap,Sell,Listed,Class,Grd1,Grd2,Grd3,Stks,Mdn' WHERE profile=@profile;"

        Dim sql9 As String = "UPDATE usettings SET usacourselist = 'Albu,Aque,Arap,Arl,Assin,AtlanC,BayM,Belmont,Beulah,BlueRD,Calder,Cant,CharlT,Church,ColD,Del Mar,DeltaD,DCFair,Delaw,Ellis,Emerald,EvangD,FairG,FairM,FairmP,Fairp,FHills,Fern,FingL,FonnP,FortE,FresnoF,Golden,GreatLK,Gulf,Hast,Hawth,Hialeah,HollyP,Hoos,HorsemP,Indiana,Keenl,KentD,Laurel,Les Bois,Lone St,Los Ala,Louis,Mahoning,Meadow,Mohawk,Monm,MountP,Mt.Ple,NorthP,OakTree,OaklP,Penn,Parx,Phil,Pimlico,Playf,Pleas,PortlM,PrairM,PrIsleD,RemP,RetamP,RillitP,RiverD,RockP,RuidD,Sacra,SamH,Santa,SantaR,Sara,Solan,SportsP,Stock,SuffD,SunP,SunR,Tampa,Thistle,TPara,Turfway,WillRD,Woodb,Woodl,Yavap,ZiaP' WHERE profile=@profile;"
        Dim sql10 As String = "UPDATE usettings SET auscourselist = 'AdeR,Alba,Alby,APrk,Arar,Armi,Asct,ASpr,Athe,Avoc,Bair,Bala,Bali,Ball,Baln,Bank,Barc,Bath,Beau,Belm,Bena,Bend,Birc,Blay,BMsh,Boor,Bord,Bowe,Bowr,Brdg,Brme,BrnH,Bull,Bunb,Bund,Burn,Burr,Buss,Camp,Canb,Cant,Capa,Carn,Carr,Casi,Cast,Caul,Cess,Char,Chrv,Clon,Clre,Cnbl,Cobr,Coff,Cola,Cole,Coll,Cona,Cool,Coot,Coro,Cowr,Cran,Crns,Dalb,Darw,Deag,Devn,Dong,Donl,Doom,Dubb,Dunk,Echu,Eden,EFrm,Elmo,Emer,Espe,Eugo,Fair,Flem,Forb,Gatt,Gawl,GCst,Geel,Gera,Gilg,GInn,GlbD,GlPk,Goon,Gosf,Goul,Graf,Grif,Gunb,Gund,Gunn,Gwes,Gymp,Hali,Haml,Harv,Hawk,Hoba,HRck,Hshm,Inni,Inve,Ipsw,Jnee,KaIs,Kalg,Kapd,Kath,Kell,KemG,Kemp,Kera,Kilc,Kilm,Kyne,Laun,Leet,Lism,Long,Lrch,Mack,Mait,Mans,Marb,Mary,MBdg,Mdra,Melb,Melt,MGam,MIsa,Mnew,Mngl,Moe,Moor,Morn,Morp,Mort,Moru,Mree,MtBk,Mtng,Mudg,Murt,Murw,Musw,MVal,Nana,Nara,Narr,Nbri,Ndra,Newc,Ngin,Nhil,Nort,Nowr,Nyah,Oakb,Orng,Ouyn,Pakn,Park,PAug,Peak,Peno,Penr,Pens,Phed,Pinj,PLin,PMaq,PtPr,Quea,Quir,Rand,Redc,Rock,Roeb,Roma,Rose,Sale,Sand,Sapp,Scne,Scot,SCst,Seym,Shep,SoAu,StAr,Staw,StCr,Stra,SwnH,Tamw,Tare,Tatu,TCrk,Temo,Tera,Tood,Toow,Town,Trar,Tunc,Tumu,Twng,VicH,Wagg,Wagi,Walc,Wang,Warn,Warr,Warw,Wayv,Wedd,Well,Werr,WeWy,WFrm,Wgul,Whya,Will,Wodg,Wool,Wrck,Wyng,YarV,Yepp,YGln,York,Youn,Youn' WHERE profile=@profile;"
        Dim sql11 As String = "UPDATE usettings SET ukdogscourselist = 'BVue,Hove,BPark,Catfd,Cov,Cork,CPark,Crayfd,Donc,Drum,HGrn,Harl,Henl,Hull,Kinsl,Mildn,Mkey,Monm,Newc,Nott,Oxfd,PBarr,Pboro,PGran,Poole,Ports,Read,Romfd,RyeH,Shawf,Sheff,Shelb,Sittb,Stain,Suff,Sund,Swaff,Swin,Towc,Valley,Wstow,Wdon,Wisb,Yarm' WHERE profile=@profile;"
        Dim sql12 As String = "UPDATE usettings SET ukhorselist = 'Listed,Grp1,Grp2,Grp3,Mdn Stks,Sell Stks,Claim Stks,Hcap,Class Stks,Nursery,Mdn,Stks,Hrd,Chs,Hunt,Nov,Sell,Claim,Class,Beg,NHF,INHF,Flat,Grad,Int,App,Intro,XC,Juv' WHERE profile=@profile;"
        ' Entries with a one-digit number carry a trailing space, for example "A1 " beside "A10".
        ' Every code except OR, HC and IT is therefore three characters wide, and any exact
        ' comparison against these items sees the space.
        Dim sql13 As String = "UPDATE usettings SET ukdogslist = 'OR,HC,A1 ,A2 ,A3 ,A4 ,A5 ,A6 ,A7 ,A8 ,A9 ,A10,A11,A12,B1 ,B2 ,B3 ,B4 ,B5 ,B6 ,B7 ,B8 ,B9 ,B10,B11,B12,D1 ,D2 ,D3 ,D4 ,D5 ,D6 ,D7 ,D8 ,D9 ,D10,D11,D12,E1 ,E2 ,E3 ,E4 ,E5 ,E6 ,E7 ,E8 ,E9 ,E10,E11,E12,S1 ,S2 ,S3 ,S4 ,S5 ,S6 ,S7 ,S8 ,S9 ,S10,S11,S12,H1 ,H2 ,H3 ,H4 ,H5 ,H6 ,H7 ,H8 ,H9 ,H10,H11,H12,IT' WHERE profile=@profile;"
        Dim sql14 As String = "UPDATE usettings SET ausdogscourselist = 'Bath,AnPk,APrk,Ball,Bend,BHill,Bird,Bull,Bund,Canb,Cann,Capa,Casi,Cran,Crns,Dapt,Darw,Devn,Dubb,Gard,Gawl,Geel,Gosf,Goul,Graf,Gunn,Heal,Hoba,Hshm,Ipsw,Laun,Lism,Lrch,Mait,Mand,MBdg,Mead,MGam,Musw,Nort,Nowr,PtPr,Rich,Rock,Sale,Shep,SPrk,Stra,Tare,Temo,Town,Trar,Wagg,Wang,Warr,Wchp,Wgul,WPrk' WHERE profile=@profile;"
        Dim sql15 As String = "UPDATE usettings SET ausdogslist = 'Grp1,Grp2,Grp3,Listed,Final,Semi,Heat,Vets,S/E,FFA,Inv,Gr1/2,Gr2,Gr3,Gr4,Gr5,Gr6,Gr7,Juv,Mdn,Grad,Nvce,Hcap,Rest,N/G,Juv/Grad,M1,M2,M3,M4,M5' WHERE profile=@profile;"
        Dim sql16 As String = "UPDATE usettings SET nzlcourselist = 'Addi,Alex,Araw,AshP,AsPk,Ashb,Avon,Awap,Blen,Camb,Crom,Darg,Egmo,Elle,FPrk,Foxt,Gdne,Gisb,Gore,Grey,Hast,Hatr,Hawe,Hoki,Kaik,Kuma,Hutt,Kuro,Maka,Mana,Mkau,Mata,Motu,MtHa,NewP,Oama,Omak,Omot,Otak,Paro,PLap,Puke,Pkur,Rang,Reef,Ricc,RPrk,Rive,Roto,Roxb,Ruak,Stfd,Tauh,Taup,Taur,TeAr,TeAw,Tkap,Tkup,TRap,TeTe,Tmes,Tren,Waik,Waim,Waip,Wair,Wnui,Wlea,Wave,WPrt,Wing,Wint,Wood,Wynd' WHERE profile=@profile;"


        ' All sixteen commands share the single connection that is opened once in the Try block.
        Dim cmd1 As New SQLiteCommand(sql1, dbConn)
        Dim cmd2 As New SQLiteCommand(sql2, dbConn)
        Dim cmd3 As New SQLiteCommand(sql3, dbConn)
        Dim cmd4 As New SQLiteCommand(sql4, dbConn)
        Dim cmd5 As New SQLiteCommand(sql5, dbConn)
        Dim cmd6 As New SQLiteCommand(sql6, dbConn)
        Dim cmd7 As New SQLiteCommand(sql7, dbConn)
        Dim cmd8 As New SQLiteCommand(sql8, dbConn)

        Dim cmd9 As New SQLiteCommand(sql9, dbConn)
        Dim cmd10 As New SQLiteCommand(sql10, dbConn)
        Dim cmd11 As New SQLiteCommand(sql11, dbConn)
        Dim cmd12 As New SQLiteCommand(sql12, dbConn)
        Dim cmd13 As New SQLiteCommand(sql13, dbConn)
        Dim cmd14 As New SQLiteCommand(sql14, dbConn)
        Dim cmd15 As New SQLiteCommand(sql15, dbConn)
        Dim cmd16 As New SQLiteCommand(sql16, dbConn)

        ' Each command has its own parameter collection, so every one needs its own @profile
        ' binding even though the value is the same.
        cmd1.Parameters.AddWithValue("@profile", addprofile)
        cmd2.Parameters.AddWithValue("@profile", addprofile)
        cmd3.Parameters.AddWithValue("@profile", addprofile)
        cmd4.Parameters.AddWithValue("@profile", addprofile)
        cmd5.Parameters.AddWithValue("@profile", addprofile)
        cmd6.Parameters.AddWithValue("@profile", addprofile)
        cmd7.Parameters.AddWithValue("@profile", addprofile)
        cmd8.Parameters.AddWithValue("@profile", addprofile)
        cmd9.Parameters.AddWithValue("@profile", addprofile)
        cmd10.Parameters.AddWithValue("@profile", addprofile)
        cmd11.Parameters.AddWithValue("@profile", addprofile)
        cmd12.Parameters.AddWithValue("@profile", addprofile)
        cmd13.Parameters.AddWithValue("@profile", addprofile)
        cmd14.Parameters.AddWithValue("@profile", addprofile)
        cmd15.Parameters.AddWithValue("@profile", addprofile)
        cmd16.Parameters.AddWithValue("@profile", addprofile)


        Try
            dbConn.Open()
            ' The sixteen UPDATEs run in a fixed order without a transaction. If one fails, the
            ' earlier columns keep their new text, the later ones are left untouched, and the
            ' Catch shows the error.
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd3.ExecuteNonQuery()
            cmd4.ExecuteNonQuery()
            cmd5.ExecuteNonQuery()
            cmd6.ExecuteNonQuery()
            cmd7.ExecuteNonQuery()
            cmd8.ExecuteNonQuery()
            cmd9.ExecuteNonQuery()
            cmd10.ExecuteNonQuery()
            cmd11.ExecuteNonQuery()
            cmd12.ExecuteNonQuery()
            cmd13.ExecuteNonQuery()
            cmd14.ExecuteNonQuery()
            cmd15.ExecuteNonQuery()
            cmd16.ExecuteNonQuery()

            dbConn.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Seeds the same eight systems as addstakingdefaultrows, but into Ustaking2, whose profile and
    ''' system columns are profile2 and system2 and whose insert has no mastersystem column. There
    ''' is no column check first, so a missing table or column appears as an SQL error message.
    ''' </summary>
    Public Sub addstakingdefaultrows2(addprofile As String)
        Dim dbConn As New SQLiteConnection("Data Source=" + dblink & "\settings\ustaking.db3;Version=3;")
        ' uniquev is built as in Ustaking, so profile "Main" yields "Main-System1" for this row.
        Dim sql1 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System1',@profile || '-System1')"
        Dim sql2 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System2',@profile || '-System2')"
        Dim sql3 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System3',@profile || '-System3')"
        Dim sql4 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System4',@profile || '-System4')"
        Dim sql5 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System5',@profile || '-System5')"
        Dim sql6 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System6',@profile || '-System6')"
        Dim sql7 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System7',@profile || '-System7')"
        Dim sql8 As String = "INSERT OR IGNORE INTO Ustaking2 (profile2, system2, uniquev) VALUES (@profile,'System8',@profile || '-System8')"

        Dim cmd1 As New SQLiteCommand(sql1, dbConn)
        Dim cmd2 As New SQLiteCommand(sql2, dbConn)
        Dim cmd3 As New SQLiteCommand(sql3, dbConn)
        Dim cmd4 As New SQLiteCommand(sql4, dbConn)
        Dim cmd5 As New SQLiteCommand(sql5, dbConn)
        Dim cmd6 As New SQLiteCommand(sql6, dbConn)
        Dim cmd7 As New SQLiteCommand(sql7, dbConn)
        Dim cmd8 As New SQLiteCommand(sql8, dbConn)
        cmd1.Parameters.AddWithValue("@profile", addprofile)
        cmd2.Parameters.AddWithValue("@profile", addprofile)
        cmd3.Parameters.AddWithValue("@profile", addprofile)
        cmd4.Parameters.AddWithValue("@profile", addprofile)
        cmd5.Parameters.AddWithValue("@profile", addprofile)
        cmd6.Parameters.AddWithValue("@profile", addprofile)
        cmd7.Parameters.AddWithValue("@profile", addprofile)
        cmd8.Parameters.AddWithValue("@profile", addprofile)
        Try
            dbConn.Open()

            ' As with Ustaking, these inserts are not wrapped in a transaction. A failure part way
            ' leaves the earlier systems inserted and skips the rest.
            cmd1.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
            cmd3.ExecuteNonQuery()
            cmd4.ExecuteNonQuery()
            cmd5.ExecuteNonQuery()
            cmd6.ExecuteNonQuery()
            cmd7.ExecuteNonQuery()
            cmd8.ExecuteNonQuery()

            dbConn.Close()
        Catch ex As SQLiteException
            ' The error is shown but not rethrown, so the caller carries on as though seeding had
            ' succeeded.
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbConn.Close()
        End Try
    End Sub
End Module
