''' <summary>
''' Holds profile-wide settings as plain public fields with no behaviour: commission rates, refresh
''' times split into hour and minute integers, network endpoints, daily and global profit stops, and
''' per-region filter lists. Every field starts at its type's default except targetimage, which
''' starts at 1, so code reading an unset profile sees False, zero or Nothing.
''' </summary>
Public Class profilevariables

    'commision switch for specific profiles - history discounting for sims

    Public comswitchhistory As Boolean
    Public comhistory As Double

    Public comdaily As Double

    'gruss settings

    Public grussrefresh As Boolean
    ''' <summary>
    ''' Each clock time is held as separate hour and minute integers, here for two refresh times.
    ''' </summary>
    Public grusstimehours As Integer
    Public grusstimeminutes As Integer
    Public grusstimehours2 As Integer
    Public grusstimeminutes2 As Integer
    ''' <summary>
    ''' Integer hour offset; viewerbacksimple adds a grussgmt value as hours to the current time to
    ''' decide which day counts as today.
    ''' </summary>
    Public grussgmt As Integer

    'spare settings

    Public sparesetting As Integer

    'historic pl images

    Public targetimage As Integer = 1
    ''' <summary>
    ''' Colours are stored as integers.
    ''' </summary>
    Public pendingcolour As Integer
    Public targetcolour As Integer
    Public stoplosscolour As Integer

    ''' <summary>
    ''' Host and port are both kept as strings, with a second pair below for another connection.
    ''' </summary>
    Public ip As String
    Public port As String

    Public ipbetdaq As String
    Public portbetdaq As String

    ' set session stops and additional stop for liability staked

    Public checkdaysprofit As Boolean
    Public checkdaysstoploss As Boolean
    ''' <summary>
    ''' Daily target and stop-loss amounts, each paired with a Boolean switch above.
    ''' </summary>
    Public daystarget As Double
    Public daysstoploss As Double
    Public dailyqplchecked As String

    Public globaluse1 As Boolean
    Public globaluse2 As Boolean
    Public globaluse3 As Boolean
    Public globaluse4 As Boolean
    Public globaluse5 As Boolean
    Public globaluse6 As Boolean
    Public globaluse7 As Boolean
    Public globaluse8 As Boolean

    ''' <summary>
    ''' Global percentages, stored beside the eight per-system globaluse switches.
    ''' </summary>
    Public globalpercent As Double
    Public globalpercentloss As Double

    Public useupdateglobaltarget As Boolean
    Public useupdateglobalstoploss As Boolean
    ''' <summary>
    ''' The update time is split into hours and minutes, like the refresh times.
    ''' </summary>
    Public updateglobalhours As Integer
    Public updateglobalminutes As Integer

    'filtering list

    Public ukhorselist As String
    Public usahorselist As String
    Public aushorselist As String
    Public nzlhorselist As String
    Public rsahorselist As String
    Public ukdogslist As String
    Public ausdogslist As String
    Public tennislist As String

    ''' <summary>
    ''' Each filter list has an x-suffixed twin held as a separate string; nothing in this class
    ''' ties the two together.
    ''' </summary>
    Public ukhorselistx As String
    Public usahorselistx As String
    Public aushorselistx As String
    Public nzlhorselistx As String
    Public rsahorselistx As String
    Public ukdogslistx As String
    Public ausdogslistx As String
    Public tennislistx As String



    'filter course list

    Public ukcourselist As String
    Public irecourselist As String
    Public usacourselist As String
    Public auscourselist As String
    Public nzlcourselist As String
    Public rsacourselist As String
    Public ukdogscourselist As String
    Public ausdogscourselist As String
    Public soccercourselist As String

    Public ukcourselistx As String
    Public irecourselistx As String
    Public usacourselistx As String
    Public auscourselistx As String
    Public nzlcourselistx As String
    Public rsacourselistx As String
    Public ukdogscourselistx As String
    Public ausdogscourselistx As String
    Public soccercourselistx As String

    'filtering distance list 

    Public ukdistancelist As String
    Public usadistancelist As String
    Public ausdistancelist As String
    Public nzldistancelist As String
    Public rsadistancelist As String
    Public ukdogsdistancelist As String
    Public ausdogsdistancelist As String

    Public ukdistancelistx As String
    Public usadistancelistx As String
    Public ausdistancelistx As String
    Public nzldistancelistx As String
    Public rsadistancelistx As String
    Public ukdogsdistancelistx As String
    Public ausdogsdistancelistx As String



    'general systems
    Public altrace As Boolean
    Public looptime As Integer
    Public remrunner As Boolean
    Public currency As Integer

    'bet settings
    Public truebsp As Boolean

    'auto results settings
    Public oneclick1 As Integer
    Public autorefresh As Integer
    Public autoearly As Integer
    Public fastresults As Boolean


End Class
