Partial Public Class editstaking
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings the values the form snaps or orders while they are edited into line once more before
    ''' saving: the XYZ odds bands keep the upper band above the lower one, and the odds steps s1 to
    ''' s13 sit on a price the band allows (checkvalue).
    ''' </summary>
    Sub checksettings()
        ' The upper band is moved 0.01 above the lower whenever it is not strictly above it: with
        ' a lower band of 1.5, an upper value of 1.4 or 1.5 becomes 1.51.
        If xyzodds2.Value <= xyzodds1.Value Then xyzodds2.Value = xyzodds1.Value + 0.01
        ' Each of the thirteen inputs, s1 to s13 in order, is replaced by checkvalue's result for
        ' its own value; these are the controls saveall later stores in so1 to so13.
        For Each s As DevComponents.Editors.DoubleInput In New DevComponents.Editors.DoubleInput() {s1, s2, s3, s4, s5, s6, s7, s8, s9, s10, s11, s12, s13}
            s.Value = checkvalue(s.Value)
        Next
    End Sub

    ''' <summary>
    ''' Writes the form back into the system chosen in selectedsystemview and saves it under "System"
    ''' plus that number. With a number outside 1 to 8, nothing is stored or saved.
    ''' </summary>
    Sub saveallsettings()
        ' Each case pairs one system field with its "System" name; saveall's result is assigned
        ' back to the field before saveback writes it under the current profile, so the field and
        ' the saved copy match. There is no Case Else, so any other number stores and saves
        ' nothing.
        Select Case selectedsystemview
            Case 1
                system1variables = saveall(system1variables)
                saveback("System1", system1variables, profile)
            Case 2
                system2variables = saveall(system2variables)
                saveback("System2", system2variables, profile)
            Case 3
                system3variables = saveall(system3variables)
                saveback("System3", system3variables, profile)
            Case 4
                system4variables = saveall(system4variables)
                saveback("System4", system4variables, profile)
            Case 5
                system5variables = saveall(system5variables)
                saveback("System5", system5variables, profile)
            Case 6
                system6variables = saveall(system6variables)
                saveback("System6", system6variables, profile)
            Case 7
                system7variables = saveall(system7variables)
                saveback("System7", system7variables, profile)
            Case 8
                system8variables = saveall(system8variables)
                saveback("System8", system8variables, profile)
        End Select
    End Sub

    ''' <summary>
    ''' The reverse of displaysettings: reads every plan control back into settings and returns it.
    ''' Fields no control shows keep the values they had.
    ''' </summary>
    Function saveall(settings As stakingvar) As stakingvar
        ' saveall does no range checks of its own; xyzodds2 and s1 to s13 are the only controls
        ' adjusted, and only by checksettings.
        settings.percentagestakepercent = percentagetobet.Value
        settings.percentagestart = lpercentagestart.Value
        settings.percentratchet = ratchet.Checked
        settings.percentman = perman.Checked
        settings.percentnumberbets = percentnobets.Value
        settings.percentusenumberbets = percentusenobets.Checked
        settings.perprofitcheck = perprofitc.Checked
        settings.perprofitvalue = perprofitv.Value
        settings.permincheck = perminc.Checked
        ' The dalembert fields take the dalembert-prefixed controls; dalembertswitch comes from
        ' the dalembertlink check box.
        settings.dalembertbank = dalembertstart.Value
        settings.dalembertper = dalembertpercent.Value
        settings.dalembertswitch = dalembertlink.Checked
        settings.dalembertresetlevel = dalembertreset.Value
        ' The parlay fields read both tparlay- and parlay-prefixed controls; parlaylistv alone
        ' takes a Text property, so it is stored as the text entered, not as a numeric Value.
        settings.parlaybank = tparlaystart.Value
        settings.parlayresetlevel = tparlayreset.Value
        settings.parlayper = tparlaypercent.Value
        settings.parlaylinkswitch = tparlaylink.Checked
        settings.parlayretain = parlayretainv.Value
        settings.parlayratchet = tparlayratchet.Checked
        settings.parlaydaily = tparlaydaily.Checked
        settings.parlaytargetc = parlaytargetcheck.Checked
        settings.parlaytargetv = parlaytargetvalue.Value
        settings.parlaystopc = parlaystopcheck.Checked
        settings.parlaystopv = parlaystopvalue.Value
        settings.parlayignore = parlayignorecheck.Checked
        settings.parlaybespokec = parlaybespokecheck.Checked
        settings.parlaylistv = parlaylistvalue.Text
        settings.parlayretainstakec = parlayretainstakecheck.Checked
        ' Within the pro fields, prostoploss comes from prostoplossvalue and prostopdynamic from
        ' prostoplossvalue2, while prostopfixed is the check state of prostopswitch1.
        settings.proratchetmode = proratchet.Checked
        settings.proadvancedbank = prostartbank.Value
        settings.proadvancedper = propercenttobet.Value
        settings.prostoploss = prostoplossvalue.Value
        settings.prodivisor = lprodivisor.Value
        settings.proint = prointcheck.Checked
        settings.prostopdynamic = prostoplossvalue2.Value
        settings.prostopfixed = prostopswitch1.Checked
        settings.useprotarget = useprotargetv.Checked
        settings.protargetper = protargetperv.Value
        ' one to thirteen take lone to lthirteen, with the word in each field name matching the
        ' control's suffix.
        settings.one = lone.Value
        settings.two = ltwo.Value
        settings.three = lthree.Value
        settings.four = lfour.Value
        settings.five = lfive.Value
        settings.six = lsix.Value
        settings.seven = lseven.Value
        settings.eight = leight.Value
        settings.nine = lnine.Value
        settings.ten = lten.Value
        settings.eleven = leleven.Value
        settings.twelve = ltwelve.Value
        settings.thirteen = lthirteen.Value
        settings.secstart = secbank.Value
        settings.secmaxstake = secpervalue.Value
        settings.seclink = seclinkcheck.Checked
        ' so1 to so13 read s1 to s13, the inputs checksettings passes through checkvalue, so they
        ' hold adjusted values only if checksettings ran before this.
        settings.so1 = s1.Value
        settings.so2 = s2.Value
        settings.so3 = s3.Value
        settings.so4 = s4.Value
        settings.so5 = s5.Value
        settings.so6 = s6.Value
        settings.so7 = s7.Value
        settings.so8 = s8.Value
        settings.so9 = s9.Value
        settings.so10 = s10.Value
        settings.so11 = s11.Value
        settings.so12 = s12.Value
        settings.so13 = s13.Value
        settings.secrecalc = secrecalcvalue.Value
        ' Each s-n-check field takes starget n, for n from 1 to 13, pairing by number with so1 to
        ' so13.
        settings.s1check = starget1.Checked
        settings.s2check = starget2.Checked
        settings.s3check = starget3.Checked
        settings.s4check = starget4.Checked
        settings.s5check = starget5.Checked
        settings.s6check = starget6.Checked
        settings.s7check = starget7.Checked
        settings.s8check = starget8.Checked
        settings.s9check = starget9.Checked
        settings.s10check = starget10.Checked
        settings.s11check = starget11.Checked
        settings.s12check = starget12.Checked
        settings.s13check = starget13.Checked
        ' The advfixed numbering starts at 2 here: advfixed2 takes advfixedstart, advfixed3
        ' advfixedper, and advfixed4 the advfixedlb check box.
        settings.advfixed2 = advfixedstart.Value
        settings.advfixed3 = advfixedper.Value
        settings.advfixed4 = advfixedlb.Checked
        settings.kellypercent = tkellypercent.Value
        settings.kellydivisor = tkellydivisor.Value
        settings.kellystart = tkellystart.Value
        settings.kellylink = tkellylink.Checked
        settings.rootstart = rootstartl.Value
        settings.rootper = rootperl.Value
        settings.squareglobal = square1.Checked
        settings.labostakevalue = labolow.Value
        settings.labohighstakevalue = labohigh.Value
        settings.labostop = labstoploss.Value
        settings.labreverse = reverselabouchere.Checked
        settings.labstart = labstartbankl.Value
        settings.retireodds = lretire1.Value
        settings.retirestartbank = lretire2.Value
        settings.retirebankpercent = lretire3.Value
        settings.retirenormalv = retirenormal.Checked
        settings.retireminv = retiremin.Value
        settings.bookiebank = book1.Value
        settings.bookiebet = book2.Value
        settings.bookielinked = booklink.Checked
        ' ht1 to ht3 are numeric values, while ht4 takes a check box state.
        settings.ht1 = ht1l.Value
        settings.ht2 = ht2l.Value
        settings.ht3 = ht3l.Value
        settings.ht4 = ht4l.Checked
        settings.bookiev2no = phantomno.Value
        settings.bookiev2odds = phantomodds.Value
        ' xyz1 to xyz20 take x1 to x20 by number.
        settings.xyz1 = x1.Value
        settings.xyz2 = x2.Value
        settings.xyz3 = x3.Value
        settings.xyz4 = x4.Value
        settings.xyz5 = x5.Value
        settings.xyz6 = x6.Value
        settings.xyz7 = x7.Value
        settings.xyz8 = x8.Value
        settings.xyz9 = x9.Value
        settings.xyz10 = x10.Value
        settings.xyz11 = x11.Value
        settings.xyz12 = x12.Value
        settings.xyz13 = x13.Value
        settings.xyz14 = x14.Value
        settings.xyz15 = x15.Value
        settings.xyz16 = x16.Value
        settings.xyz17 = x17.Value
        settings.xyz18 = x18.Value
        settings.xyz19 = x19.Value
        settings.xyz20 = x20.Value
        settings.xyzstart = xyzstartl.Value
        settings.xyzper = xyzperl.Value
        ' xyzwin and xyzlose store the zero-based SelectedIndex of their lists, not the item text,
        ' so changing the list order changes what a stored number means; no selection stores -1.
        settings.xyzwin = ifwin.SelectedIndex
        settings.xyzlose = iflose.SelectedIndex
        settings.xyzseq = y1.Value
        settings.xyzlink = xyzlinkcheck.Checked
        settings.xyzresettargetv = xyzresettarget.Checked
        settings.xyztargetv = xyztarget.Value
        settings.xyznormalv = xyznormal.Checked
        ' xyzodds1v and xyzodds2v carry checksettings' band rule only if it ran first; xyzoddsdo1v
        ' to xyzoddsdolosev are list indexes like xyzwin.
        settings.xyzodds1v = xyzodds1.Value
        settings.xyzodds2v = xyzodds2.Value
        settings.xyzoddsdo1v = xyzoddsdo1.SelectedIndex
        settings.xyzoddsdo2v = xyzoddsdo2.SelectedIndex
        settings.xyzoddsdo3v = xyzoddsdo3.SelectedIndex
        settings.xyzoddsdolosev = xyzoddsdolose.SelectedIndex
        settings.infinitestartbank = linfstartbank.Value
        settings.infinitepercent = linfpercent.Value
        ' Index 0 is stored as 1 and every other index, including -1 for no selection, as 2: index
        ' 0 gives 1, index 1 gives 2.
        settings.infwindo = If(linfwin.SelectedIndex = 0, 1, 2)
        settings.inflosedo = If(linflose.SelectedIndex = 0, 1, 2)
        settings.infwindopoints = linfwinpoints.Value
        settings.inflosedopoints = linflosepoints.Value
        settings.inflinkswitch = linflink.Checked
        settings.upxinteger = upxi.Checked
        settings.infday = linfdayv.Checked
        settings.infmax = linfmaxv.Value
        settings.lp28startbank = llp28start.Value
        settings.lp28percent = llp28percent.Value
        settings.lp28linkswitch = llp28link.Checked
        ' The rec fields take the bperrec-prefixed controls, three of them as check box states.
        settings.recstart = bperrecstart.Value
        settings.recpercent = bperrecpercent.Value
        settings.recamount = bperrecamount.Value
        settings.reccycle = bperreccycle.Value
        settings.recbets = bperrecbets.Value
        settings.reclink = bperreclink.Checked
        settings.reccom = bperreccom.Checked
        settings.recinitialstake = bperrecinitialstake.Checked
        ' rt21 to rt24 take rt2start, rt2per, rt2bets and the rt2link check box in that order.
        settings.rt21 = rt2start.Value
        settings.rt22 = rt2per.Value
        settings.rt23 = rt2bets.Value
        settings.rt24 = rt2link.Checked
        ' The recthree fields take the rec3-prefixed controls, the last three as check box states.
        settings.recthreestart = rec3startbank.Value
        settings.recthreepercent = rec3percent.Value
        settings.recthreerecover = rec3recover.Value
        settings.recthreecycles = rec3cycles.Value
        settings.recthreebets = rec3bets.Value
        settings.recthreedynamic = rec3dynamic.Checked
        settings.recthreecom = rec3com.Checked
        settings.recthreestake = rec3stake.Checked
        ' The saw values come from controls named with their last letter dropped (sawstar,
        ' sawtarge, sawstoplos, sawlin); sawreccom takes sawcom and sawrec takes sawreccheck.
        settings.sawstart = sawstar.Value
        settings.sawtarget = sawtarge.Value
        settings.sawstoploss = sawstoplos.Value
        settings.sawlink = sawlin.Checked
        settings.sawreccom = sawcom.Checked
        settings.sawrec = sawreccheck.Checked
        settings.sawstoppercheck = sawstopperc.Checked
        settings.sawstoppervalue = sawstopperv.Value
        settings.rollbank = rollb.Value
        settings.rollper = rollp.Value
        settings.rolllink = rolll.Checked
        ' The coup fields mix numeric values with the usecoupmin2, usecoupmin3 and ccoupstoploss
        ' check boxes.
        settings.coupstartbank = coupstart.Value
        settings.couppervalue = coupper.Value
        settings.coupnovalue = coupno.Value
        settings.coupdivvalue = coupdiv.Value
        settings.coupmin2 = usecoupmin2.Checked
        settings.coupmin3 = usecoupmin3.Checked
        settings.coupstoploss = ccoupstoploss.Checked
        settings.coupstoplossvalue = ccoupstoplossvalue.Value
        ' onepointfixed takes a numeric value from onepointfixedtext, while onepointfixedlink
        ' takes the check state of onepointfixedchecked.
        settings.onepointstartbank = onepointbank.Value
        settings.onepointpercent = onepointper.Value
        settings.onepointlinked = onepointlink.Checked
        settings.onepointfixedlink = onepointfixedchecked.Checked
        settings.onepointfixed = onepointfixedtext.Value
        settings.onepointold = onepointoldchecked.Checked
        settings.onepointneg = onepointnegchecked.Checked
        ' iplan1 to iplan10 take iplan1a to iplan10a by number.
        settings.iplanstart = iplanstarttext.Value
        settings.iplanpercent = iplanpertext.Value
        settings.iplanrate = iplanratetext.Value
        settings.iplan1 = iplan1a.Value
        settings.iplan2 = iplan2a.Value
        settings.iplan3 = iplan3a.Value
        settings.iplan4 = iplan4a.Value
        settings.iplan5 = iplan5a.Value
        settings.iplan6 = iplan6a.Value
        settings.iplan7 = iplan7a.Value
        settings.iplan8 = iplan8a.Value
        settings.iplan9 = iplan9a.Value
        settings.iplan10 = iplan10a.Value
        settings.iplanlink = iplanlinklink.Checked
        ' The laylevel and layperliab groups read the same six kinds of value in the same order:
        ' start, percent, ratchet, recalc, number of bets and whether to use it.
        settings.laylevelstart = laylevelstart.Value
        settings.laylevelper = laylevelper.Value
        settings.laylevelratchet = laylevelratchet.Checked
        settings.laylevelrecalc = laylevelrecalc.Checked
        settings.laylevelnumberbets = laylevelnobets.Value
        settings.laylevelusenumberbets = laylevelusenobets.Checked
        settings.layperliabilitybank = layperliabstart.Value
        settings.layperliabilitypercent = layperliabper.Value
        settings.layperliabratchet = layliabratchet.Checked
        settings.layperliabrecalc = layliabrecalc.Checked
        settings.layperliabnumberbets = layliabnobets.Value
        settings.layperliabusenumberbets = layliabusenobets.Checked
        settings.laymixstart = laymixstart.Value
        settings.laymixedstakevalue = laymixfixed.Value
        settings.laymixedliabvalue = laymixliab.Value
        ' laymixedcutoffvalue takes laymixodds, and the reverse, ratchet and recalc flags take
        ' reversemix, mixedratchet and mixedrecalc.
        settings.laymixedcutoffvalue = laymixodds.Value
        settings.laymixedreverse = reversemix.Checked
        settings.laymixedratchet = mixedratchet.Checked
        settings.laymixedrecalc = mixedrecalc.Checked
        settings.laymixednumberbets = mixednumberbets.Value
        settings.laymixedusenumberbets = mixedusenumberbets.Checked
        settings.laymariabank = mariabank.Value
        settings.laymariadaysbets = mariabets.Value
        settings.laymariabands = mariabands.Checked
        settings.laymarianewday = marianewday.Checked
        ' The maria pairs are read in two batches, l1 to l3 and p1 to p3, then l4 to l6 and p4 to
        ' p6; each field still pairs with the control of its own number.
        settings.laymarial1 = marial1.Value
        settings.laymarial2 = marial2.Value
        settings.laymarial3 = marial3.Value
        settings.laymariap1 = mariap1.Value
        settings.laymariap2 = mariap2.Value
        settings.laymariap3 = mariap3.Value
        settings.laymarial4 = marial4.Value
        settings.laymarial5 = marial5.Value
        settings.laymarial6 = marial6.Value
        settings.laymariap4 = mariap4.Value
        settings.laymariap5 = mariap5.Value
        settings.laymariap6 = mariap6.Value
        settings.laymarialiab = marialiabuse.Checked
        settings.layladderstart = layladderstart.Value
        settings.layladderper = layladderper.Value
        ' layladdercutoff takes the layladderreset control.
        settings.layladdercutoff = layladderreset.Value
        settings.layladderreccom = layladderusecom.Checked
        settings.layladderratchet = layladderratchet.Checked
        settings.layladdertreatloss = layladdertreatlossc.Checked
        settings.laykellyliab = laykellyliab.Checked
        settings.laykellyexpected = laykellyedge.Value
        settings.laykellydivisor = laykellydiv.Value
        settings.laykellybank = laykellystart.Value
        ' laykellyfixed takes the laykellylink check box.
        settings.laykellyfixed = laykellylink.Checked
        settings.lay14start = lay14start.Value
        settings.lay14per = lay14per.Value
        settings.lay14link = lay14link.Checked
        settings.lay14treatloss = lay14treatloss.Checked
        settings.layhiprostartbank = layhiprostart.Value
        settings.layhipropercent = layhiproper.Value
        settings.layhiprolink = layhiprolink.Checked
        settings.layhiprotreatloss = layhiprotreatlossc.Checked
        ' The lay recovery stake fields come first; the "liab" set from 597 mirrors them field by
        ' field, and layperrectype, a single check box, follows the two sets.
        settings.layperrecstart = layrecoverystart.Value
        settings.layperrecpercent = layrecoveryper.Value
        settings.layperrecamount = layrecoveryrecper.Value
        settings.layperreccycle = layrecoverycycles.Value
        settings.layperrecbets = layrecoverybets.Value
        settings.layperreclink = layrecoverylink.Checked
        settings.layperreccom = layrecoverycom.Checked
        settings.layperrecinitialstake = layrecoverystake.Checked
        settings.layperrectreatloss = layrecoverytreatlossc.Checked
        settings.layperrecstartliab = layrecoverystartliab.Value
        settings.layperrecpercentliab = layrecoveryperliab.Value
        settings.layperrecamountliab = layrecoveryrecperliab.Value
        settings.layperreccycleliab = layrecoverycyclesliab.Value
        settings.layperrecbetsliab = layrecoverybetsliab.Value
        settings.layperreclinkliab = layrecoverylinkliab.Checked
        settings.layperreccomliab = layrecoverycomliab.Checked
        settings.layperrecinitialstakeliab = layrecoverystakeliab.Checked
        settings.layperrectreatlossliab = layrecoverytreatlosscliab.Checked
        settings.layperrectype = layperrectype1c.Checked
        settings.layxyz1 = layxyz1.Value
        settings.layxyz2 = layxyz2.Value
        settings.layxyz3 = layxyz3.Value
        settings.layxyz4 = layxyz4.Value
        settings.layxyz5 = layxyz5.Value
        settings.layxyz6 = layxyz6.Value
        settings.layxyz7 = layxyz7.Value
        settings.layxyz8 = layxyz8.Value
        settings.layxyz9 = layxyz9.Value
        settings.layxyz10 = layxyz10.Value
        settings.layxyz11 = layxyz11.Value
        settings.layxyz12 = layxyz12.Value
        settings.layxyz13 = layxyz13.Value
        settings.layxyz14 = layxyz14.Value
        settings.layxyz15 = layxyz15.Value
        settings.layxyz16 = layxyz16.Value
        settings.layxyz17 = layxyz17.Value
        settings.layxyz18 = layxyz18.Value
        settings.layxyz19 = layxyz19.Value
        settings.layxyz20 = layxyz20.Value
        settings.layxyzstart = layxyzstart.Value
        settings.layxyzper = layxyzper.Value
        ' As with xyzwin and xyzlose, these store list indexes; layxyzseq takes layxyzlength.
        settings.layxyzwin = layxyzifwin.SelectedIndex
        settings.layxyzlose = layxyziflose.SelectedIndex
        settings.layxyzseq = layxyzlength.Value
        settings.layxyzlink = layxyzlink.Checked
        settings.layxyzresettargetv = layxyztarget.Checked
        settings.layxyztargetv = layxyztargetvalue.Value
        settings.layupdownstart = layupdownstart.Value
        settings.layupdownper = layupdownper.Value
        settings.layupdownwin = layupdownwin.Value
        settings.layupdownlose = layupdownlose.Value
        ' laygoffswitch is the check state of goffswitch, while laygofflarge and laygoffrecover
        ' are numeric values.
        settings.laygoffstart = goffstart.Value
        settings.laygoffpercent = goffpercent.Value
        settings.laygoffswitch = goffswitch.Checked
        settings.laygofflarge = gofflarge.Value
        settings.laygoffrecover = goffrecover.Value
        settings.laygoffcom = goffcom.Checked
        settings.layonepointstartbank = lay1pointbank.Value
        settings.layonepointpercent = lay1pointper.Value
        settings.layonepointlinked = lay1pointlink.Checked
        settings.layonepointfixedlink = lay1pointfixed.Checked
        settings.layonepointfixed = lay1pointfixedvalue.Value
        settings.layonepointold = lay1pointold.Checked
        ' layonepointneg and lay1pointtreatloss read layonepointnegchecked and
        ' layonepointtreatloss, the two controls in this group without the lay1point prefix.
        settings.layonepointneg = layonepointnegchecked.Checked
        settings.lay1pointtreatloss = layonepointtreatloss.Checked
        ' The updated settings are returned rather than kept here; saveallsettings stores the
        ' result in its system field before saving.
        Return settings
    End Function

End Class
