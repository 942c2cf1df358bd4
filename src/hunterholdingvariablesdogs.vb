''' <summary>
''' Greyhound twin of hunterholdingvariables: the ten slots of a greyhound hunter query, written by
''' presetsdogs.savetovariables and shown on the hunterdogs form by presetsdogs.updatedisplay.
''' Greyhound queries have no true/false slots. Defaults as in presetsdogs.vb.
''' </summary>
Module hunterholdingvariablesdogs

    ''' <summary>
    ''' Slot N of a greyhound query is on when fNvdogs is True; only slot 1 starts on, as with the
    ''' f1 TRUE default of the hunterdogs table.
    ''' </summary>
    Public f1vdogs As Boolean = True
    Public f2vdogs As Boolean = False
    Public f3vdogs As Boolean = False
    Public f4vdogs As Boolean = False
    Public f5vdogs As Boolean = False
    Public f6vdogs As Boolean = False
    Public f7vdogs As Boolean = False
    Public f8vdogs As Boolean = False
    Public f9vdogs As Boolean = False
    Public f10vdogs As Boolean = False
    ''' <summary>
    ''' cNvdogs names slot N's criterion; every slot starts on Race Trap, the table's c column
    ''' default.
    ''' </summary>
    Public c1vdogs As String = "Race Trap"
    Public c2vdogs As String = "Race Trap"
    Public c3vdogs As String = "Race Trap"
    Public c4vdogs As String = "Race Trap"
    Public c5vdogs As String = "Race Trap"
    Public c6vdogs As String = "Race Trap"
    Public c7vdogs As String = "Race Trap"
    Public c8vdogs As String = "Race Trap"
    Public c9vdogs As String = "Race Trap"
    Public c10vdogs As String = "Race Trap"
    ''' <summary>
    ''' oNvdogs is slot N's numeric operator from oparray, starting at "&gt;" like the table's o
    ''' columns.
    ''' </summary>
    Public o1vdogs As String = ">"
    Public o2vdogs As String = ">"
    Public o3vdogs As String = ">"
    Public o4vdogs As String = ">"
    Public o5vdogs As String = ">"
    Public o6vdogs As String = ">"
    Public o7vdogs As String = ">"
    Public o8vdogs As String = ">"
    Public o9vdogs As String = ">"
    Public o10vdogs As String = ">"
    ''' <summary>
    ''' sNvdogs is slot N's string operator from stringoparray, starting at LIKE like the table's s
    ''' columns.
    ''' </summary>
    Public s1vdogs As String = "LIKE"
    Public s2vdogs As String = "LIKE"
    Public s3vdogs As String = "LIKE"
    Public s4vdogs As String = "LIKE"
    Public s5vdogs As String = "LIKE"
    Public s6vdogs As String = "LIKE"
    Public s7vdogs As String = "LIKE"
    Public s8vdogs As String = "LIKE"
    Public s9vdogs As String = "LIKE"
    Public s10vdogs As String = "LIKE"
    ''' <summary>
    ''' vNvdogs is slot N's value; BETWEEN reads it as "min,max", and the LIST operators read it as
    ''' a comma list.
    ''' </summary>
    Public v1vdogs As String = ""
    Public v2vdogs As String = ""
    Public v3vdogs As String = ""
    Public v4vdogs As String = ""
    Public v5vdogs As String = ""
    Public v6vdogs As String = ""
    Public v7vdogs As String = ""
    Public v8vdogs As String = ""
    Public v9vdogs As String = ""
    Public v10vdogs As String = ""
    Public ss1vdogs As String = ""

End Module
