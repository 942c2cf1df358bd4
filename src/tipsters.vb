''' <summary>
''' Module members are shared and usable unqualified within LANTAVAN; every flag starts False, so no
''' tipster is followed until code sets it.
''' </summary>
Module tipsters
    '***************
    ' Use tipster dll module level variables
    '***************
    Public usetipster1 As Boolean = False
    Public usetipster2 As Boolean = False
    Public usetipster3 As Boolean = False
    Public usetipster4 As Boolean = False
    Public usetipster5 As Boolean = False
    Public usetipster6 As Boolean = False
    Public usetipster7 As Boolean = False
    Public usetipster8 As Boolean = False
    Public usetipster9 As Boolean = False

    ''' <summary>
    ''' These are separate fields, not an array, so each flag must be read or set by its own name.
    ''' </summary>
    Public usetipster10 As Boolean = False
    Public usetipster11 As Boolean = False
    Public usetipster12 As Boolean = False
    Public usetipster13 As Boolean = False
    Public usetipster14 As Boolean = False
    Public usetipster15 As Boolean = False
    Public usetipster16 As Boolean = False
    Public usetipster17 As Boolean = False
    Public usetipster18 As Boolean = False
    Public usetipster19 As Boolean = False
    Public usetipster20 As Boolean = False


End Module
