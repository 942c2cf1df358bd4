''' <summary>
''' Keeps three market slots in the shared grussconnection state (win, place and extra) in step with
''' a row of globalloadmarkets.allraces, one Sub per slot, each driven by the row index it is given.
''' Each Sub reads that row's Date, Event text, a per-slot market ID column and its matching _BSP
''' column, treating a null ID as "0". A zero ID only stores the row values in that slot's fields
''' and shows NONE on the slot's mainscreen label. A nonzero ID is looked up with ba.getEvents, and
''' only when the returned event's eventId is 0 are the fields stored, the slot's tab selected and
''' the market opened in ba. The place and extra Subs then poll getPrices, and any exception after
''' the lookup shows ERROR on the slot's label.
''' </summary>
Module racelistchangingbetdaq

	''' <summary>
	''' Fills the win slot (markettimeoff, markettext, tsmmarketid, marketexchangeid, isbsp) from
	''' the row's EventID and EventID_BSP columns.
	''' </summary>
	Public Sub allracesonechangedbetdaq(ByVal row As Integer)

		Dim openeventdate1 As String = globalloadmarkets.allraces.Rows(row)("Date")
		Dim openEventID1 As String = ""
		' A null EventID becomes "0" so the CInt test below takes the NONE branch; for example, a
		' row with no EventID stores tsmmarketid "0" and shows "Win Market - NONE".
		If globalloadmarkets.allraces.Rows(row)("EventID") Is DBNull.Value Then
			openEventID1 = "0"
		Else
			openEventID1 = globalloadmarkets.allraces.Rows(row)("EventID")
		End If

		Dim openEventTxt1 As String = globalloadmarkets.allraces.Rows(row)("Event")
		' The exchange id stored for the slot is 1 for every row.
		Dim openEventExchangeId1 As Integer = 1
		Dim openEventBspId1 As String = ""
		' A null BSP column is kept as an empty string in isbsp rather than "0".
		If globalloadmarkets.allraces.Rows(row)("EventID_BSP") Is DBNull.Value Then
			openEventBspId1 = ""
		Else
			openEventBspId1 = globalloadmarkets.allraces.Rows(row)("EventID_BSP")
		End If

		If CInt(openEventID1) = 0 Then
			LANTAVAN.grussconnection.markettimeoff = CDate(openeventdate1)
			LANTAVAN.grussconnection.markettext = openEventTxt1
			LANTAVAN.grussconnection.tsmmarketid = openEventID1
			LANTAVAN.grussconnection.marketexchangeid = openEventExchangeId1
			LANTAVAN.grussconnection.isbsp = openEventBspId1

			mainscreen.winlabel.Text = "Win Market - NONE"
		Else

			' getEvents and the evs(0) read sit outside the Try, so an exception from them, or
			' from a non-numeric ID in CInt or CDbl, is not turned into the ERROR label here.
			Dim evs As Object() = grussconnection.ba.getEvents(CDbl(openEventID1))
			Dim ev As BettingAssistantBetdaqCom.Application.BfEvent = evs(0)
			' When the first event's eventId is nonzero, nothing is stored, no market is opened
			' and the label keeps its old text.
			If ev.eventId = 0 Then

				Try
					LANTAVAN.grussconnection.markettimeoff = CDate(openeventdate1) ' win market off time
					LANTAVAN.grussconnection.markettext = openEventTxt1
					LANTAVAN.grussconnection.tsmmarketid = openEventID1
					LANTAVAN.grussconnection.marketexchangeid = openEventExchangeId1
					LANTAVAN.grussconnection.isbsp = openEventBspId1

					'setting current tab to tab1
					LANTAVAN.grussconnection.ba.tabIndex = LANTAVAN.grussconnection.tab1

					' The slot fields must be assigned first, because openMarket reads tsmmarketid
					' and marketexchangeid back from grussconnection.
					LANTAVAN.grussconnection.ba.openMarket(CInt(LANTAVAN.grussconnection.tsmmarketid), LANTAVAN.grussconnection.marketexchangeid) 'opening tsm market to BA

				Catch ex As Exception
					Dim errormsg As String = ex.Message

					' Fields assigned before the failing step keep their new values; only the
					' label shows the failure.
					mainscreen.winlabel.Text = "Win Market - ERROR"
				End Try

			End If

		End If

	End Sub

	''' <summary>
	''' Same flow as the win Sub, but for the place slot: the Placed and Placed_BSP columns, the
	''' fields ending in 2, tab2 and placelabel.
	''' </summary>
	Public Sub allracestwochangedbetdaq(ByVal row As Integer)

		Dim openeventdate1 As String = globalloadmarkets.allraces.Rows(row)("Date")
		Dim openEventID1 As String = ""
		If globalloadmarkets.allraces.Rows(row)("Placed") Is DBNull.Value Then
			openEventID1 = "0"
		Else
			openEventID1 = globalloadmarkets.allraces.Rows(row)("Placed")
		End If

		Dim openEventTxt1 As String = globalloadmarkets.allraces.Rows(row)("Event")
		Dim openEventExchangeId1 As Integer = 1
		Dim openEventBspId1 As String = ""
		If globalloadmarkets.allraces.Rows(row)("Placed_BSP") Is DBNull.Value Then
			openEventBspId1 = ""
		Else
			openEventBspId1 = globalloadmarkets.allraces.Rows(row)("Placed_BSP")
		End If

		If CInt(openEventID1) = 0 Then

			grussconnection.markettimeoff2 = CDate(openeventdate1)
			grussconnection.markettext2 = openEventTxt1
			grussconnection.tsmmarketid2 = openEventID1
			grussconnection.marketexchangeid2 = openEventExchangeId1
			grussconnection.isbsp2 = openEventBspId1

			mainscreen.placelabel.Text = "Place Market - NONE"
		Else

			Dim evs As Object() = grussconnection.ba.getEvents(CDbl(openEventID1))
			Dim ev As BettingAssistantBetdaqCom.Application.BfEvent = evs(0)
			If ev.eventId = 0 Then

				Try
					grussconnection.markettimeoff2 = CDate(openeventdate1)
					grussconnection.markettext2 = openEventTxt1
					grussconnection.tsmmarketid2 = openEventID1
					grussconnection.marketexchangeid2 = openEventExchangeId1
					grussconnection.isbsp2 = openEventBspId1

					'setting current tab to tab2
					grussconnection.ba.tabIndex = grussconnection.tab2

					grussconnection.ba.openMarket(CInt(grussconnection.tsmmarketid2), grussconnection.marketexchangeid2) 'opening tsm market to BA

					' Reads prices up to five times in a row with no wait between reads, returning
					' as soon as the first price's marketId equals tsmmarketid2. If no read
					' matches, the Sub simply reaches its end, and the label is left unchanged.
					Dim prices As Object() = grussconnection.ba.getPrices()
					Dim tsm As BettingAssistantBetdaqCom.Application.Price = Nothing
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid2 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid2 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid2 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid2 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid2 Then
						Exit Sub
					End If

				Catch ex As Exception
					Dim errormsg As String = ex.Message
					mainscreen.placelabel.Text = "Place Market - ERROR"
				End Try

			End If

		End If

	End Sub

	''' <summary>
	''' Same flow for the extra slot: the "4 TBP" and "4 TBP_BSP" columns, the fields ending in 3,
	''' tab3 and extraplacelabel.
	''' </summary>
	Public Sub allracesthreechangedbetdaq(ByVal row As Integer)

		Dim openeventdate1 As String = globalloadmarkets.allraces.Rows(row)("Date")
		Dim openEventID1 As String = ""
		If globalloadmarkets.allraces.Rows(row)("4 TBP") Is DBNull.Value Then
			openEventID1 = "0"
		Else
			openEventID1 = globalloadmarkets.allraces.Rows(row)("4 TBP")
		End If

		Dim openEventTxt1 As String = globalloadmarkets.allraces.Rows(row)("Event")
		Dim openEventExchangeId1 As Integer = 1
		Dim openEventBspId1 As String = ""
		If globalloadmarkets.allraces.Rows(row)("4 TBP_BSP") Is DBNull.Value Then
			openEventBspId1 = ""
		Else
			openEventBspId1 = globalloadmarkets.allraces.Rows(row)("4 TBP_BSP")
		End If

		If CInt(openEventID1) = 0 Then

			grussconnection.markettimeoff3 = CDate(openeventdate1)
			grussconnection.markettext3 = openEventTxt1
			grussconnection.tsmmarketid3 = openEventID1
			grussconnection.marketexchangeid3 = openEventExchangeId1
			grussconnection.isbsp3 = openEventBspId1

			mainscreen.extraplacelabel.Text = "Extra Market - NONE"
		Else

			Dim evs As Object() = grussconnection.ba.getEvents(CDbl(openEventID1))
			Dim ev As BettingAssistantBetdaqCom.Application.BfEvent = evs(0)
			If ev.eventId = 0 Then

				Try

					grussconnection.markettimeoff3 = CDate(openeventdate1)
					grussconnection.markettext3 = openEventTxt1
					grussconnection.tsmmarketid3 = openEventID1
					grussconnection.marketexchangeid3 = openEventExchangeId1
					grussconnection.isbsp3 = openEventBspId1

					'setting current tab to tab3
					grussconnection.ba.tabIndex = grussconnection.tab3

					grussconnection.ba.openMarket(CInt(grussconnection.tsmmarketid3), grussconnection.marketexchangeid3) 'opening tsm market to BA

					' Same five-read check as the place Sub, comparing each first price's marketId
					' with tsmmarketid3.
					Dim prices As Object() = grussconnection.ba.getPrices()
					Dim tsm As BettingAssistantBetdaqCom.Application.Price = Nothing
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid3 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid3 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid3 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid3 Then
						Exit Sub
					End If

					prices = grussconnection.ba.getPrices()
					tsm = prices(0)
					If tsm.marketId = grussconnection.tsmmarketid3 Then
						Exit Sub
					End If

				Catch ex As Exception
					' Picks the extra label text from the row's ID: NONE for zero, ERROR
					' otherwise.
					If CInt(openEventID1) = 0 Then
						mainscreen.extraplacelabel.Text = "Extra Market - NONE"
					Else
						mainscreen.extraplacelabel.Text = "Extra Market - ERROR"
					End If
				End Try

			End If

		End If

	End Sub

End Module
