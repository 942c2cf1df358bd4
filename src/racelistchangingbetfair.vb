' Switches the current win, place or extra market to the one in a chosen row of allraces. Each
' routine reads a market id and a BSP value from its own pair of columns. It copies the row's date
' and event text, plus that id, into its own set of module-level globals (no suffix, 2 or 3) and
' updates the matching label on mainscreen. A null id becomes "0", which shows NONE and makes no
' calls on ba. A non-zero id goes to getEvents, and only a first BfEvent with eventId 0 leads to
' the globals being set, tabIndex being set and openMarket being called. Three of the four
' routines then re-read getPrices until the first Price carries the stored id.
Imports DevComponents.DotNetBar

Module racelistchangingbetfair
    ''' <summary>
    ''' Win-market variant that reports success. It returns False only when all six getPrices reads
    ''' fail to show the stored id. It returns True for no market, a match, a caught exception, and
    ''' a first event whose eventId is non-zero.
    ''' </summary>
    Function allracesonechangedbetfair2(row As Integer) As Boolean
        Dim time As String = allraces.Rows(row).Item("Date")
        Dim tsmid As String
        ' A null EventID becomes "0" so the CInt check below sends the row to the NONE branch
        ' instead of calling ba.
        If allraces.Rows(row).Item("EventID") Is DBNull.Value Then
            tsmid = "0"
        Else
            tsmid = allraces.Rows(row).Item("EventID")
        End If
        Dim headline As String = allraces.Rows(row).Item("Event")
        Dim marketexchange As Integer = 1
        Dim bsp As String
        ' A null BSP column is stored as an empty string rather than DBNull so the String globals
        ' always receive a String.
        If allraces.Rows(row).Item("EventID_BSP") Is DBNull.Value Then
            bsp = ""
        Else
            bsp = allraces.Rows(row).Item("EventID_BSP")
        End If
        Dim winmarket As BettingAssistantCom.Application.BfEvent
        ' With no market id, the globals are still overwritten with this row's values so they
        ' match the row the user chose.
        If CInt(tsmid) = 0 Then
            markettimeoff = time
            markettext = headline
            tsmmarketid = tsmid
            marketexchangeid = marketexchange
            isbsp = bsp
            mainscreen.winlabel.Text = "Win Market - NONE"
            Return True

        Else
            ' Only element 0 of the returned array is examined; the branch depends on that
            ' element's eventId.
            Dim eventsdata As Object() = ba.getEvents(CDbl(tsmid))
            winmarket = eventsdata(0)
            ' Only a zero eventId leads to the market being opened. Any other value falls to the
            ' empty Else, leaving the globals untouched, and the function still returns True.
            If winmarket.eventId = 0 Then
                Try
                    markettimeoff = time
                    markettext = headline
                    tsmmarketid = tsmid
                    marketexchangeid = marketexchange
                    isbsp = bsp
                    ' tabIndex is set before openMarket, with tab1 for win, tab2 for place and
                    ' tab3 for extra, so the market is opened with the tab this routine uses.
                    ba.tabIndex = tab1
                    ba.openMarket(CInt(tsmmarketid), marketexchangeid)
                    Dim ba_price As BettingAssistantCom.Application.Price
                    ' Prices may not yet belong to the newly opened market, so the first Price's
                    ' marketId is compared with the stored id. Each empty Then ends the checks on
                    ' a match, and each Else reads again.
                    Dim bettingsdata As Object() = ba.getPrices()
                    ba_price = Nothing
                    ba_price = bettingsdata(0)
                    If ba_price.marketId = tsmmarketid Then
                    Else
                        ' Read schedule on a miss: pause 200, read; read at once; pause 200, read;
                        ' pause 200, read; then a toast, a log line, a 1000 ms pause and a last
                        ' read. That is six reads and 1600 ms of sleeping, all on the calling
                        ' thread.
                        Threading.Thread.Sleep(200)
                        bettingsdata = ba.getPrices()
                        ba_price = bettingsdata(0)
                        If ba_price.marketId = tsmmarketid Then
                        Else
                            bettingsdata = ba.getPrices()
                            ba_price = bettingsdata(0)
                            If ba_price.marketId = tsmmarketid Then
                            Else
                                Threading.Thread.Sleep(200)
                                bettingsdata = ba.getPrices()
                                ba_price = bettingsdata(0)
                                If ba_price.marketId = tsmmarketid Then
                                Else
                                    Threading.Thread.Sleep(200)
                                    bettingsdata = ba.getPrices()
                                    ba_price = bettingsdata(0)
                                    If ba_price.marketId = tsmmarketid Then
                                    Else
                                        Dim test As String = ba_price.marketId
                                        ' The toast stays on mainscreen for 3000 ms, longer than
                                        ' the 1000 ms pause that follows it.
                                        ToastNotification.Show(mainscreen, "Unable to confirm Market Data has been fetched. Pausing 1 seconds....",
                                            Nothing, 3000, eToastGlowColor.Red, eToastPosition.TopCenter)
                                        savelog("Cannot Load Market ID - Pausing 1 Seconds -" & tsmmarketid)
                                        Threading.Thread.Sleep(1000)
                                        bettingsdata = ba.getPrices()
                                        ba_price = bettingsdata(0)
                                        If ba_price.marketId = tsmmarketid Then
                                        Else
                                            ' This is the only False path. The globals already
                                            ' hold the new row's values at this point.
                                            Return False
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' An exception from openMarket or getPrices only changes the label to ERROR,
                    ' and execution continues to Return True.
                    Dim test As String = ex.Message
                    mainscreen.winlabel.Text = "Win Market - ERROR"
                End Try
            Else
            End If

            Return True
        End If
    End Function
    ''' <summary>
    ''' Same column reads and global updates as the win function above, but it calls openMarket
    ''' without checking prices and returns nothing. Callers cannot tell whether the market loaded.
    ''' </summary>
    Sub allracesonechangedbetfair(row As Integer)
        Dim time As String = allraces.Rows(row).Item("Date")
        Dim tsmid As String
        If allraces.Rows(row).Item("EventID") Is DBNull.Value Then
            tsmid = "0"
        Else
            tsmid = allraces.Rows(row).Item("EventID")
        End If
        Dim headline As String = allraces.Rows(row).Item("Event")
        Dim marketexchange As Integer = 1
        Dim bsp As String
        If allraces.Rows(row).Item("EventID_BSP") Is DBNull.Value Then
            bsp = ""
        Else
            bsp = allraces.Rows(row).Item("EventID_BSP")
        End If
        Dim winmarket As BettingAssistantCom.Application.BfEvent
        ' A zero id here also overwrites the win globals and shows NONE, without calling ba.
        If CInt(tsmid) = 0 Then
            markettimeoff = time
            markettext = headline
            tsmmarketid = tsmid
            marketexchangeid = marketexchange
            isbsp = bsp
            mainscreen.winlabel.Text = "Win Market - NONE"
        Else
            Dim eventsdata As Object() = ba.getEvents(CDbl(tsmid))
            winmarket = eventsdata(0)
            If winmarket.eventId = 0 Then
                Try
                    markettimeoff = time
                    markettext = headline
                    tsmmarketid = tsmid
                    marketexchangeid = marketexchange
                    isbsp = bsp
                    ba.tabIndex = tab1
                    ' The Try covers only the global assignments and openMarket. A failure there
                    ' sets the win label to ERROR, after the globals have already been changed.
                    ba.openMarket(CInt(tsmmarketid), marketexchangeid)

                Catch ex As Exception
                    Dim test As String = ex.Message
                    mainscreen.winlabel.Text = "Win Market - ERROR"
                End Try
            Else
            End If
        End If

    End Sub
    ''' <summary>
    ''' Place-market routine. It reads the Placed and Placed_BSP columns into the suffix-2 globals,
    ''' uses tab2, and writes to placelabel.
    ''' </summary>
    Sub allracestwochangedbetfair(row As Integer)
        Dim time As String = allraces.Rows(row).Item("Date")
        Dim tsmid As String
        ' A null Placed column becomes "0", which selects the NONE branch below.
        If allraces.Rows(row).Item("Placed") Is DBNull.Value Then
            tsmid = "0"
        Else
            tsmid = allraces.Rows(row).Item("Placed")
        End If
        Dim headline As String = allraces.Rows(row).Item("Event")
        Dim marketexchange As Integer = 1
        Dim bsp As String
        If allraces.Rows(row).Item("Placed_BSP") Is DBNull.Value Then
            bsp = ""
        Else
            bsp = allraces.Rows(row).Item("Placed_BSP")
        End If
        Dim winmarket As BettingAssistantCom.Application.BfEvent

        ' The "2" globals are filled even with no market, so they always reflect the last chosen
        ' row.
        If CInt(tsmid) = 0 Then
            markettimeoff2 = time
            markettext2 = headline
            tsmmarketid2 = tsmid
            marketexchangeid2 = marketexchange
            isbsp2 = bsp
            mainscreen.placelabel.Text = "Place Market - NONE"
        Else
            Dim eventsdata As Object() = ba.getEvents(CDbl(tsmid))
            winmarket = eventsdata(0)
            If winmarket.eventId = 0 Then
                Try
                    markettimeoff2 = time
                    markettext2 = headline
                    tsmmarketid2 = tsmid
                    marketexchangeid2 = marketexchange
                    isbsp2 = bsp
                    ' tab2 is set before openMarket so the place market is opened with the second
                    ' tab index.
                    ba.tabIndex = tab2
                    ba.openMarket(CInt(tsmmarketid2), marketexchangeid2)
                    Dim ba_price As BettingAssistantCom.Application.Price
                    Dim bettingsdata As Object() = ba.getPrices()
                    ba_price = Nothing
                    ba_price = bettingsdata(0)
                    If ba_price.marketId = tsmmarketid2 Then
                    Else
                        ' Unlike the win function, the re-reads here are back to back with no
                        ' sleeps: up to five getPrices calls in total. A final mismatch changes
                        ' nothing, and the routine ends quietly.
                        bettingsdata = ba.getPrices()
                        ba_price = bettingsdata(0)
                        If ba_price.marketId = tsmmarketid2 Then
                        Else
                            bettingsdata = ba.getPrices()
                            ba_price = bettingsdata(0)
                            If ba_price.marketId = tsmmarketid2 Then
                            Else
                                bettingsdata = ba.getPrices()
                                ba_price = bettingsdata(0)
                                If ba_price.marketId = tsmmarketid2 Then
                                Else
                                    bettingsdata = ba.getPrices()
                                    ba_price = bettingsdata(0)
                                    If ba_price.marketId = tsmmarketid2 Then
                                    Else

                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    Dim test As String = ex.Message
                    mainscreen.placelabel.Text = "Place Market - ERROR"
                End Try
            Else
            End If

        End If


    End Sub
    ''' <summary>
    ''' Extra-market routine. It reads the "4 TBP" and "4 TBP_BSP" columns into the suffix-3
    ''' globals, uses tab3, and writes to extraplacelabel.
    ''' </summary>
    Sub allracesthreechangedbetfair(row As Integer)
        Dim time As String = allraces.Rows(row).Item("Date")
        Dim tsmid As String
        ' A null "4 TBP" column becomes "0", so the row shows "Extra Market - NONE".
        If allraces.Rows(row).Item("4 TBP") Is DBNull.Value Then
            tsmid = "0"
        Else
            tsmid = allraces.Rows(row).Item("4 TBP")
        End If
        Dim headline As String = allraces.Rows(row).Item("Event")
        Dim marketexchange As Integer = 1
        Dim bsp As String
        If allraces.Rows(row).Item("4 TBP_BSP") Is DBNull.Value Then
            bsp = ""
        Else
            bsp = allraces.Rows(row).Item("4 TBP_BSP")
        End If
        Dim winmarket As BettingAssistantCom.Application.BfEvent
        If CInt(tsmid) = 0 Then
            markettimeoff3 = time
            markettext3 = headline
            tsmmarketid3 = tsmid
            marketexchangeid3 = marketexchange
            isbsp3 = bsp
            mainscreen.extraplacelabel.Text = "Extra Market - NONE"
        Else
            Dim eventsdata As Object() = ba.getEvents(CDbl(tsmid))
            winmarket = eventsdata(0)
            ' As in the other routines, only a first event with eventId 0 leads to the extra
            ' market being opened; otherwise nothing changes.
            If winmarket.eventId = 0 Then
                Try
                    markettimeoff3 = time
                    markettext3 = headline
                    tsmmarketid3 = tsmid
                    marketexchangeid3 = marketexchange
                    isbsp3 = bsp
                    ' tab3 is set before openMarket so the extra market is opened with the third
                    ' tab index.
                    ba.tabIndex = tab3
                    ba.openMarket(CInt(tsmmarketid3), marketexchangeid3)
                    Dim ba_price As BettingAssistantCom.Application.Price
                    Dim bettingsdata As Object() = ba.getPrices()
                    ba_price = Nothing
                    ba_price = bettingsdata(0)
                    If ba_price.marketId = tsmmarketid3 Then
                    Else
                        ' Up to five immediate getPrices reads, stopping at the first whose first
                        ' Price matches tsmmarketid3. No result is returned either way.
                        bettingsdata = ba.getPrices()
                        ba_price = bettingsdata(0)
                        If ba_price.marketId = tsmmarketid3 Then
                        Else
                            bettingsdata = ba.getPrices()
                            ba_price = bettingsdata(0)
                            If ba_price.marketId = tsmmarketid3 Then
                            Else
                                bettingsdata = ba.getPrices()
                                ba_price = bettingsdata(0)
                                If ba_price.marketId = tsmmarketid3 Then
                                Else
                                    bettingsdata = ba.getPrices()
                                    ba_price = bettingsdata(0)
                                    If ba_price.marketId = tsmmarketid3 Then
                                    Else

                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' Within the Catch, the label shows NONE for a zero id and ERROR otherwise.
                    If CInt(tsmid) = 0 Then
                        mainscreen.extraplacelabel.Text = "Extra Market - NONE"
                    Else
                        mainscreen.extraplacelabel.Text = "Extra Market - ERROR"
                    End If
                End Try
            Else
            End If
        End If

    End Sub

End Module
