''' <summary>
''' Holds program-wide state as module-level fields, so every value here is one shared copy visible
''' to all code and kept for the life of the process. Most per-system settings come as eight
''' parallel fields with a 1 to 8 suffix. Code that handles one system has to pick the matching
''' field out of the eight, as runbackitsm does with its system name. Field initializers run once,
''' the first time the module is used.
''' </summary>
Module othervariables

    ''' <summary>
    ''' These tables and the dataset are single shared instances, so a change made through one
    ''' reference is seen by every user of it.
    ''' </summary>
    Public combinedtable As New DataTable
    Public selectedsystemview As Integer = 0
    ''' <summary>
    ''' Set once when the module is first used and cut to midnight, so it does not roll over to a
    ''' new day by itself.
    ''' </summary>
    Public bettingdaystart As Date = Date.Now.Date

    Public selectionsdataset4 As New DataSet

    Public recordtable As New DataTable
    Public xmltable As New DataTable

    Public system1profile As String = "Default"
    Public system2profile As String = "Default"
    Public system3profile As String = "Default"
    Public system4profile As String = "Default"
    Public system5profile As String = "Default"
    Public system6profile As String = "Default"
    Public system7profile As String = "Default"
    Public system8profile As String = "Default"

    Public whichsystem As Integer = 0

    Public system1 As Boolean = False
    Public system2 As Boolean = False
    Public system3 As Boolean = False
    Public system4 As Boolean = False
    Public system5 As Boolean = False
    Public system6 As Boolean = False
    Public system7 As Boolean = False
    Public system8 As Boolean = False

    ''' <summary>
    ''' Declared without initializers, these start at 0.
    ''' </summary>
    Public system1rows As Integer
    Public system2rows As Integer
    Public system3rows As Integer
    Public system4rows As Integer
    Public system5rows As Integer
    Public system6rows As Integer
    Public system7rows As Integer
    Public system8rows As Integer

    ''' <summary>
    ''' An untyped ArrayList, so items come back as Object and need casting.
    ''' </summary>
    Public lastdutchbet As New ArrayList

    Public getsessionstart1 As Boolean = True
    Public getsessionstart2 As Boolean = True
    Public getsessionstart3 As Boolean = True
    Public getsessionstart4 As Boolean = True
    Public getsessionstart5 As Boolean = True
    Public getsessionstart6 As Boolean = True
    Public getsessionstart7 As Boolean = True
    Public getsessionstart8 As Boolean = True

    ''' <summary>
    ''' The default names are the same strings runbackitsm matches its system argument against.
    ''' </summary>
    Public system1n As String = "System1"
    Public system2n As String = "System2"
    Public system3n As String = "System3"
    Public system4n As String = "System4"
    Public system5n As String = "System5"
    Public system6n As String = "System6"
    Public system7n As String = "System7"
    Public system8n As String = "System8"

    ''' <summary>
    ''' Short forms default to the bare digit of each system.
    ''' </summary>
    Public system1nshort As String = "1"
    Public system2nshort As String = "2"
    Public system3nshort As String = "3"
    Public system4nshort As String = "4"
    Public system5nshort As String = "5"
    Public system6nshort As String = "6"
    Public system7nshort As String = "7"
    Public system8nshort As String = "8"

    Public system1alias As String = "None"
    Public system2alias As String = "None"
    Public system3alias As String = "None"
    Public system4alias As String = "None"
    Public system5alias As String = "None"
    Public system6alias As String = "None"
    Public system7alias As String = "None"
    Public system8alias As String = "None"

    Public system1nextstake As Double = 0
    Public system2nextstake As Double = 0
    Public system3nextstake As Double = 0
    Public system4nextstake As Double = 0
    Public system5nextstake As Double = 0
    Public system6nextstake As Double = 0
    Public system7nextstake As Double = 0
    Public system8nextstake As Double = 0

    ''' <summary>
    ''' Flags start at -1, unlike the other numeric per-system fields, which start at 0.
    ''' </summary>
    Public system1flag As Integer = -1
    Public system2flag As Integer = -1
    Public system3flag As Integer = -1
    Public system4flag As Integer = -1
    Public system5flag As Integer = -1
    Public system6flag As Integer = -1
    Public system7flag As Integer = -1
    Public system8flag As Integer = -1

    Public docancel As Boolean = False

    Public slasttab1 As Integer = 0
    Public slasttab2 As Integer = 0
    Public slasttab3 As Integer = 0
    Public slasttab4 As Integer = 0
    Public slasttab5 As Integer = 0
    Public slasttab6 As Integer = 0
    Public slasttab7 As Integer = 0
    Public slasttab8 As Integer = 0

    Public plasttab1 As Integer = 0
    Public plasttab2 As Integer = 0
    Public plasttab3 As Integer = 0
    Public plasttab4 As Integer = 0
    Public plasttab5 As Integer = 0
    Public plasttab6 As Integer = 0
    Public plasttab7 As Integer = 0
    Public plasttab8 As Integer = 0


    Public doingintelrefresh As Boolean = False


    Public profile As String = "Default"

    ''' <summary>
    ''' With no initializer this is Nothing until it is assigned.
    ''' </summary>
    Public starttime As String
End Module
