''' <summary>
''' Holds the module-wide state for a late-bound COM connection to a betting-assistant application,
''' and decides whether that connection may be used. checkgruss builds the COM object chosen by
''' whichgruss and points it at the configured address and port. It then reads the reported version
''' and sorts it into accepted, rejected or untested-but-allowed, showing a dialog for every
''' rejection and warning. Its Boolean result and sessionstarttime, which is set to the current time
''' on success or to a time-only midnight value on failure, record the outcome. The public fields
''' below the function hold selection, odds and status data in three parallel market sets, suffixed
''' with nothing, 2 and 3; checkgruss does not touch them.
''' </summary>
Module grussconnection
    ''' <summary>
    ''' The host's tabs that hold the win, place and extra-place markets of the current race.
    ''' </summary>
    Public tab1 As Integer = 0, tab2 As Integer = 1, tab3 As Integer = 2
    ''' <summary>
    ''' Zero picks the BettingAssistantCom class and the ip/port settings. Any other value picks the
    ''' Betdaq class and the ipbetdaq/portbetdaq settings. It also decides which not-running dialog
    ''' the outer error handler shows.
    ''' </summary>
    Public whichgruss As Integer = 0
    ''' <summary>
    ''' Declared without a type, so every member call on it, such as setIPAddress or baVersion, is
    ''' resolved at run time. It holds a plain Object until checkgruss replaces it with a COM
    ''' instance.
    ''' </summary>
    Public ba = New Object
    Public marketexchangeid As Integer
    Public markettimeoff As DateTime
    Public markettext As String
    ''' <summary>
    ''' checkgruss sets this to Date.Now on each path that returns True. On each rejection or
    ''' handled error it sets it to the string "00:00:00", converted to a date that carries only a
    ''' midnight time.
    ''' </summary>
    Public sessionstarttime As DateTime
    Public secondstilloff As Integer
    Public isbsp As String
    Public amountmatched As Integer
    Public noofwinners As Integer

    ''' <summary>
    ''' Second market set, with the same meanings as the first but no amountmatched counterpart;
    ''' checkgruss never writes these.
    ''' </summary>
    Public marketexchangeid2 As Integer
    Public markettimeoff2 As DateTime
    Public markettext2 As String
    Public sessionstarttime2 As DateTime
    Public secondstilloff2 As Integer
    Public isbsp2 As String
    Public noofwinners2 As Integer

    ''' <summary>
    ''' Third market set, laid out like the second.
    ''' </summary>
    Public marketexchangeid3 As Integer
    Public markettimeoff3 As DateTime
    Public markettext3 As String
    Public sessionstarttime3 As DateTime
    Public secondstilloff3 As Integer
    Public isbsp3 As String
    Public noofwinners3 As Integer


    ''' <summary>
    ''' Returns True only when the reported version is in the accepted list or parses as at least
    ''' the minimum. Every False path except an unrecognised leading digit shows a dialog first.
    ''' Only the accepted-list path for a leading "1" enables mainscreen.comtimer. The parse
    ''' fallback and the Betdaq success paths return True without touching the timer, and the outer
    ''' handler disables it.
    ''' </summary>
    Function checkgruss() As Boolean

        Try

            ' load grussconnection via com

            setculturevb.setoriginal()

            ' The COM object is constructed between setoriginal and setdefault. The Finally makes
            ' setdefault run even when construction throws, and that exception then falls through
            ' to the outer handler below.
            Try
                If whichgruss = 0 Then
                    ba = New BettingAssistantCom.Application.ComClass()
                Else
                    ba = New BettingAssistantBetdaqCom.Application.ComClass()
                End If
            Finally
                setculturevb.setdefault()
            End Try


            ' An exception raised by these late-bound calls, or by reading baVersion, goes to the
            ' outer Catch, which sorts it by its message text.
            If whichgruss = 0 Then
                ba.setIPAddress(profilesettings1.ip, profilesettings1.port)
            Else
                ba.setIPAddress(profilesettings1.ipbetdaq, profilesettings1.portbetdaq)
            End If


            ' The checks below compare this as exact text, so every suffix letter must match a
            ' listed entry.
            Dim comversion As String = ba.baVersion

            Dim minimumgrussversion As String = "1.3.1.0p"
            Dim latestversion As String = "1.3.2.6g"

            ' Dispatch is on the first character of the reported version, not on whichgruss: "1"
            ' goes to the version-1 checks and "2" to the version-2 checks. An empty string makes
            ' Substring throw, and a Nothing version raises a null reference; both end in the
            ' outer handler's generic message.
            Dim Head As String = comversion.Substring(0, 1)

            If Head = "1" Then

                ' gruss comversion

                Try
                    ' These lists are exact string matches checked in order, and the first match
                    ' decides. A version named here therefore wins over any later list that also
                    ' names it.
                    Dim minimumgrussversionislatest As Boolean = (comversion = "1.3.1.0p") Or (comversion = "1.3.0.49i") Or (comversion = "1.3.0.49j") Or (comversion = "1.3.1.0q") Or (comversion = "1.3.1.2") Or (comversion = "1.3.1.2a") Or (comversion = "1.3.1.2b") Or (comversion = "1.3.1.2c") Or (comversion = "1.3.1.2d") Or (comversion = "1.3.1.2e") Or (comversion = "1.3.1.2f") Or (comversion = "1.3.1.2g") Or (comversion = "1.3.1.2h") Or (comversion = "1.3.1.2i") Or (comversion = "1.3.1.2j") Or (comversion = "1.3.1.2k") Or (comversion = "1.3.1.2l") Or (comversion = "1.3.1.2m") Or (comversion = "1.3.1.2n") Or (comversion = "1.3.1.2o") Or (comversion = "1.3.1.2p") Or (comversion = "1.3.1.4") Or (comversion = "1.3.1.5") Or (comversion = "1.3.1.6") Or (comversion = "1.3.1.7") Or (comversion = "1.3.1.8") Or (comversion = "1.3.1.9") Or (comversion = "1.3.2.0") Or (comversion = "1.3.2.1") Or (comversion = "1.3.2.2") Or (comversion = "1.3.2.3") Or (comversion = "1.3.2.4") Or (comversion = "1.3.2.5") Or (comversion = "1.3.2.5c") Or (comversion = "1.3.2.6") Or (comversion = "1.3.2.6e") Or (comversion = "1.3.2.6f") Or (comversion = "1.3.2.6g")

                    If minimumgrussversionislatest = True Then
                        mainscreen.comtimer.Enabled = True
                        sessionstarttime = Date.Now
                        Return True
                    End If

                    ' Each list from here on changes only the wording of the rejection. All of
                    ' them show customdia, reset sessionstarttime and return False.
                    Dim olderversionthanminimum As Boolean = (comversion = "1.3.1.0") Or (comversion = "1.3.1.0a") Or (comversion = "1.3.1.0b") Or (comversion = "1.3.1.0c") Or (comversion = "1.3.1.0d") Or (comversion = "1.3.1.0e") Or (comversion = "1.3.1.0f") Or (comversion = "1.3.1.0g") Or (comversion = "1.3.1.0h") Or (comversion = "1.3.1.0i") Or (comversion = "1.3.1.0j") Or (comversion = "1.3.1.0k") Or (comversion = "1.3.1.0l") Or (comversion = "1.3.1.0m") Or (comversion = "1.3.1.0n") Or (comversion = "1.3.1.0o") Or (comversion = "1.3.1.0p")

                    If olderversionthanminimum = True Then
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". This version of LANTAVAN requires Gruss Version " & minimumgrussversion & ". Please update your Gruss Betting Assistant to this Version."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End If

                    Dim veryoldversion As Boolean = (comversion = "1.3.0.48c") Or (comversion = "1.3.0.48d") Or (comversion = "1.3.0.49") Or (comversion = "1.3.0.49a") Or (comversion = "1.3.0.49b") Or (comversion = "1.3.0.49c") Or (comversion = "1.3.0.49d") Or (comversion = "1.3.0.49e") Or (comversion = "1.3.0.49e") Or (comversion = "1.3.0.49f") Or (comversion = "1.3.0.49g") Or (comversion = "1.3.0.49h") Or (comversion = "1.3.0.49i")

                    If veryoldversion = True Then
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". This version of LANTAVAN requires Gruss Version " & minimumgrussversion & ". Please update your Gruss Betting Assistant to this Version."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End If

                    Dim veryveryoldversion As Boolean = (comversion = "1.3.0.47a") Or (comversion = "1.3.0.47b") Or (comversion = "1.3.0.47c") Or (comversion = "1.3.0.47d") Or (comversion = "1.3.0.47e") Or (comversion = "1.3.0.47f") Or (comversion = "1.3.0.47g") Or (comversion = "1.3.0.47h") Or (comversion = "1.3.0.47i") Or (comversion = "1.3.0.48") Or (comversion = "1.3.0.48a") Or (comversion = "1.3.0.48b")


                    If veryveryoldversion = True Then
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". This version of LANTAVAN requires Gruss Version " & minimumgrussversion & ". Please update your Gruss Betting Assistant to this Version."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End If

                    Dim veryveryveryoldversion As Boolean = (comversion = "1.3.0.45d") Or (comversion = "1.3.0.45e") Or (comversion = "1.3.0.45f") Or (comversion = "1.3.0.45g") Or (comversion = "1.3.0.45h") Or (comversion = "1.3.0.45i") Or (comversion = "1.3.0.45j") Or (comversion = "1.3.0.45k") Or (comversion = "1.3.0.45l") Or (comversion = "1.3.0.45m") Or (comversion = "1.3.0.45n") Or (comversion = "1.3.0.46") Or (comversion = "1.3.0.47")

                    If veryveryveryoldversion = True Then
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". Minimum Gruss Version is now " & minimumgrussversion & ". Please update your Gruss Betting Assistant to the Latest Version."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End If
                    Dim veryveryveryveryoldversion As Boolean = (comversion = "1.3.0.38y13b") Or (comversion = "1.3.0.38y13") Or (comversion = "1.3.0.38y14") Or (comversion = "1.3.0.38y15") Or (comversion = "1.3.0.38y16") Or (comversion = "1.3.0.38y17") Or (comversion = "1.3.0.38y18") Or (comversion = "1.3.0.38y19") Or (comversion = "1.3.0.39") Or (comversion = "1.3.0.40") Or (comversion = "1.3.0.41") Or (comversion = "1.3.0.42") Or (comversion = "1.3.0.43") Or (comversion = "1.3.0.43a") Or (comversion = "1.3.0.44") Or (comversion = "1.3.0.44a") Or (comversion = "1.3.0.45a") Or (comversion = "1.3.0.45b") Or (comversion = "1.3.0.45c")

                    If veryveryveryveryoldversion = True Then
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". Minimum Gruss Version is now " & minimumgrussversion & ". Please update your Gruss Betting Assistant to the Latest Version."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End If

                    Dim tooveryoldversion As Boolean = (comversion = "1.3.0.1") Or (comversion = "1.3.0.2") Or (comversion = "1.3.0.3") Or (comversion = "1.3.0.4") Or (comversion = "1.3.0.5") Or (comversion = "1.3.0.6") Or (comversion = "1.3.0.7") Or (comversion = "1.3.0.8") Or (comversion = "1.3.0.9") Or (comversion = "1.3.0.10") Or (comversion = "1.3.0.11") Or (comversion = "1.3.0.12") Or (comversion = "1.3.0.13") Or (comversion = "1.3.0.14") Or (comversion = "1.3.0.15") Or (comversion = "1.3.0.16") Or (comversion = "1.3.0.17") Or (comversion = "1.3.0.18") Or (comversion = "1.3.0.19") Or (comversion = "1.3.0.20") Or (comversion = "1.3.0.21") Or (comversion = "1.3.0.22") Or (comversion = "1.3.0.23") Or (comversion = "1.3.0.24") Or (comversion = "1.3.0.25") Or (comversion = "1.3.0.26") Or (comversion = "1.3.0.27") Or (comversion = "1.3.0.28") Or (comversion = "1.3.0.29") Or (comversion = "1.3.0.30") Or (comversion = "1.3.0.31") Or (comversion = "1.3.0.32") Or (comversion = "1.3.0.33") Or (comversion = "1.3.0.34") Or (comversion = "1.3.0.35") Or (comversion = "1.3.0.36") Or (comversion = "1.3.0.37") Or (comversion = "1.3.0.37a")

                    If tooveryoldversion = True Then
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". Unable to connect. Minimum Beta Gruss Version Required for this version of LANTAVAN is " & minimumgrussversion & ". Please update your Gruss Betting Assistant to the Latest Version."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End If

                    '1.3.0.37a too old

                    ' if not in list, try to identify which is older or newer
                    Try

                        Dim grussversionnumberarray() As String = comversion.Split(".")

                        ' Element 1 converts implicitly to Integer. A non-numeric part, or a
                        ' string with no second part, throws here and lands in the inner Catch
                        ' with its "Unable to connect" message.
                        Dim gruss2ndincrement As Integer = grussversionnumberarray(1)

                        If gruss2ndincrement < 3 OrElse (gruss2ndincrement = 3 AndAlso Val(grussversionnumberarray(2)) < 1) Then
                            customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". Unable to connect. Minimum Gruss Version Required is " & minimumgrussversion
                            customdia.ShowDialog()
                            sessionstarttime = "00:00:00"
                            Return False
                        End If

                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betfair Version " & comversion & ". LANTAVAN is currently only tested with version " & latestversion & ". Any later versions should be used with caution."
                        customdia.ShowDialog()
                        sessionstarttime = Date.Now
                        Return True

                    Catch
                        customdia.desc.Text = "Unable to connect to Gruss Betting Assistant for Betfair. Minimum Version Required is " & minimumgrussversion & "."
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False
                    End Try

                Catch ex As Exception
                    ' Outer catch for the version-1 block. The inner Catch already covers parse
                    ' failures, so this one only sees exceptions from the list checks or the
                    ' dialog calls.
                    customdia.desc.Text = "Please email the following error message to support@example.com - " & ex.Message
                    customdia.ShowDialog()
                    sessionstarttime = "00:00:00"
                    Return False
                End Try

            End If

            ' Every path of the version-1 block returns, so this test only does work for a leading
            ' "2".
            If Head = "2" Then

                '   gruss betdaq comversion

                Try
                    Dim betdaqversionislatest As Boolean = (comversion = "2.0.3.2") Or (comversion = "2.0.3.3") Or (comversion = "2.0.3.4") Or (comversion = "2.0.3.5") Or (comversion = "2.0.3.6") Or (comversion = "2.0.3.7") Or (comversion = "2.0.3.8") Or (comversion = "2.0.3.9") Or (comversion = "2.0.4.0") Or (comversion = "2.0.4.1") Or (comversion = "2.0.4.2") Or (comversion = "2.0.4.3") Or (comversion = "2.0.4.4")

                    If betdaqversionislatest = True Then
                        sessionstarttime = Date.Now
                        Return True

                    End If
                    ' not latest, 
                    Try

                        Dim grussversionnumberarray() As String = comversion.Split(".")

                        Dim gruss2ndincrement As Integer = grussversionnumberarray(2)

                        If gruss2ndincrement < 3 OrElse (gruss2ndincrement = 3 AndAlso Val(grussversionnumberarray(3)) < 2) Then

                            customdia.desc.Text = "You are using Gruss Betting Assistant for Betdaq Version " & comversion & ". Unable to connect. Minimum Gruss Version Required is 2.0.3.2."
                            customdia.ShowDialog()
                            sessionstarttime = "00:00:00"
                            Return False

                        End If

                        ' Accepted with a warning, and sessionstarttime is set just as on the
                        ' silent path.
                        customdia.desc.Text = "You are using Gruss Betting Assistant for Betdaq Version " & comversion & ". LANTAVAN is currently only tested with version 2.0.3.9. Any later versions should be used with caution."
                        customdia.ShowDialog()
                        sessionstarttime = Date.Now
                        Return True

                    Catch
                        customdia.desc.Text = "Unable to connect to Gruss Betting Assistant for Betdaq. Minimum Version Required is 2.0.3.2"
                        customdia.ShowDialog()
                        sessionstarttime = "00:00:00"
                        Return False

                    End Try


                Catch ex As Exception
                    customdia.desc.Text = "Please email the following error message to support@example.com - " & ex.Message
                    customdia.ShowDialog()
                    sessionstarttime = "00:00:00"
                    Return False
                End Try

            End If

            ' Reached only when the version starts with neither "1" nor "2". It returns False with
            ' no dialog and leaves sessionstarttime and comtimer as they were.
            Return False

        Catch ex As Exception


            ' From here on the exception is classified by message fragments. Each matching branch
            ' shows its own dialog, disables mainscreen.comtimer and resets sessionstarttime.
            Dim exmessage As String = ex.Message

            ' Matches on a message fragment or on a fixed HResult. The string literal is converted
            ' for the numeric comparison, and Or evaluates both sides. Which dialog appears
            ' depends on whichgruss.
            If exmessage.Contains("Failed to connect to an IPC Port: The system cannot find the file specified.") Or ex.HResult = "-2146233077" Then
                If whichgruss = 0 Then
                    grusscom.ShowDialog()
                Else
                    betdaqcom.ShowDialog()
                End If

                mainscreen.comtimer.Enabled = False
                sessionstarttime = "00:00:00"
                Return False
            End If

            ' Same handling as the branch above, for a refused TCP connection.
            If exmessage.Contains("No connection could be made because the target machine actively refused it") Or ex.HResult = "-2147467259" Then
                ' it is only the first time it runs after reopening lantavan.
                If whichgruss = 0 Then
                    grusscom.ShowDialog()
                Else
                    betdaqcom.ShowDialog()
                End If

                mainscreen.comtimer.Enabled = False
                sessionstarttime = "00:00:00"
                Return False
            End If
            ' Matched by message alone; grusserror is shown whichever COM class was selected.
            If exmessage.Contains("Tcp channel protocol violation: expecting preamble") Then
                grusserror.ShowDialog()
                mainscreen.comtimer.Enabled = False
                sessionstarttime = "00:00:00"
                Return False

            End If

            ' Any other exception ends here with its raw message and the timer disabled. That
            ' includes a throw inside the COM constructor whose message matches none of the
            ' fragments above.
            customdia.desc.Text = "Please email the following error message to support@example - " & ex.Message
            customdia.ShowDialog()
            mainscreen.comtimer.Enabled = False
            sessionstarttime = "00:00:00"
            Return False

        End Try

    End Function

    ''' <summary>
    ''' This and the following fields form the first of three parallel market sets.
    ''' </summary>
    Public con As Boolean = False
    Public grussdata As String = ""
    Public bamarketid As String = Nothing
    Public tsmmarketid As String = Nothing
    Public racedets As String = Nothing
    Public selectarray As String() = Nothing
    ''' <summary>
    ''' The first set stores odds as Double arrays, while sets 2 and 3 store them as String arrays.
    ''' Moving values between sets therefore needs a conversion.
    ''' </summary>
    Public backoddsarray As Double() = Nothing
    Public layoddsarray As Double() = Nothing
    Public marketsuspended As Boolean = False
    Public marketinplay As Boolean = False

    Public bamarketid2 As String = Nothing
    Public tsmmarketid2 As String = Nothing
    Public racedets2 As String = Nothing
    Public selectarray2 As String() = Nothing
    Public backoddsarray2 As String() = Nothing
    Public layoddsarray2 As String() = Nothing
    Public marketsuspended2 As Boolean = False
    Public marketinplay2 As Boolean = False


    Public bamarketid3 As String = Nothing
    Public tsmmarketid3 As String = Nothing
    Public racedets3 As String = Nothing
    Public selectarray3 As String() = Nothing
    Public backoddsarray3 As String() = Nothing
    Public layoddsarray3 As String() = Nothing
    Public marketsuspended3 As Boolean = False
    Public marketinplay3 As Boolean = False

    ''' <summary>
    ''' Starts at zero; nothing in this module changes it.
    ''' </summary>
    Public timercount As Integer = 0

    Public finalselectlist As String()


End Module
