Partial Class editstaking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        CType(Me.parlaystopvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.parlaytargetvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.tparlaystart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tparlayreset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tparlaypercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel9.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        CType(Me.labstartbankl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labolow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labohigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labstoploss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel30.SuspendLayout()
        Me.Panel45.SuspendLayout()
        CType(Me.protargetperv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.lprodivisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prostartbank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.propercenttobet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx25.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.prostoplossvalue2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prostoplossvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.advfixedstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.advfixedper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel39.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.TableLayoutPanel85.SuspendLayout()
        Me.TableLayoutPanel70.SuspendLayout()
        Me.TableLayoutPanel71.SuspendLayout()
        CType(Me.layrecoverystartliab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoveryperliab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoverybetsliab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoverycyclesliab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoveryrecperliab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel19.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        CType(Me.sawstopperv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sawstar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sawtarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sawstoplos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel23.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.iplan5a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan10a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan6a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan7a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan8a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel23.SuspendLayout()
        CType(Me.iplanstarttext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplanpertext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplanratetext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel26.SuspendLayout()
        CType(Me.iplan9a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan4a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iplan1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel14.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        CType(Me.linflosepoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linfwinpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linfmaxv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel36.SuspendLayout()
        CType(Me.linfpercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.linfstartbank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel22.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        CType(Me.onepointbank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.onepointfixedtext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.onepointper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.TableLayoutPanel54.SuspendLayout()
        Me.TableLayoutPanel57.SuspendLayout()
        CType(Me.layrecoverystart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoveryper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoverybets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoverycycles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layrecoveryrecper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.TableLayoutPanel68.SuspendLayout()
        CType(Me.goffrecover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gofflarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel60.SuspendLayout()
        CType(Me.goffstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goffpercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.TableLayoutPanel67.SuspendLayout()
        CType(Me.layupdownlose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layupdownwin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel59.SuspendLayout()
        CType(Me.layupdownstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layupdownper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.TableLayoutPanel66.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.TableLayoutPanel58.SuspendLayout()
        Me.TableLayoutPanel62.SuspendLayout()
        CType(Me.layxyzlength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel63.SuspendLayout()
        CType(Me.layxyztargetvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel64.SuspendLayout()
        CType(Me.layxyzstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyzper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel65.SuspendLayout()
        CType(Me.layxyz20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layxyz1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.TableLayoutPanel56.SuspendLayout()
        CType(Me.layhiprostart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layhiproper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel28.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel69.SuspendLayout()
        CType(Me.mariabets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariabank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DoubleBufferedTableLayoutPanel10.SuspendLayout()
        CType(Me.mariap6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mariap1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.marial1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NewPanel13.SuspendLayout()
        Me.SuperTabControlPanel27.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.mixednumberbets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel51.SuspendLayout()
        CType(Me.laymixodds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laymixliab, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laymixfixed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laymixstart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.layliabnobets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.layperliabstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layperliabper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel26.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.laylevelnobets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel50.SuspendLayout()
        CType(Me.laylevelstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.laylevelper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel21.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel44.SuspendLayout()
        CType(Me.coupstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ccoupstoplossvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coupdiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.coupper, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel20.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        CType(Me.rollb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rollp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel18.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        CType(Me.rec3startbank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3percent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3bets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3recover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rec3cycles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel16.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        CType(Me.bperrecstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperrecpercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperrecbets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperreccycle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bperrecamount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel15.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        CType(Me.llp28percent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.llp28start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel13.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel29.SuspendLayout()
        CType(Me.SuperTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl2.SuspendLayout()
        Me.SuperTabControlPanel24.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel33.SuspendLayout()
        CType(Me.xyztarget, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel32.SuspendLayout()
        CType(Me.xyzstartl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xyzperl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel29.SuspendLayout()
        CType(Me.x20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel25.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        CType(Me.xyzodds2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xyzodds1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel53.SuspendLayout()
        Me.SuperTabControlPanel12.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        CType(Me.phantomno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.phantomodds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel30.SuspendLayout()
        CType(Me.ht1l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ht2l, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ht3l, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel11.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        CType(Me.book1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.book2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel10.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.lretire2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lretire1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.retiremin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lretire3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel8.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.rootstartl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rootperl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.tkellystart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tkellydivisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tkellypercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.dalembertstart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dalembertpercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dalembertreset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.SuspendLayout()
        'TableLayoutPanel2
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Padding = New System.Windows.Forms.Padding(2)
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(884, 461)
        Me.TableLayoutPanel2.TabIndex = 0
        'TableLayoutPanel4
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.SuperTabControl1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel13, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.title, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(155, 5)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(724, 451)
        Me.TableLayoutPanel4.TabIndex = 1
        'SuperTabControl1
        Me.SuperTabControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel17)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel38)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel32)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel31)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel29)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel30)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel39)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel19)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel23)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel14)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel22)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel34)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel37)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel36)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel35)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel33)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel28)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel27)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel26)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel21)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel20)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel18)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel16)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel15)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel13)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel12)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel11)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel10)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.FixedTabSize = New System.Drawing.Size(30, 0)
        Me.SuperTabControl1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl1.HorizontalText = False
        Me.SuperTabControl1.Location = New System.Drawing.Point(1, 29)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(1)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(722, 371)
        Me.SuperTabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Top
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabHorizontalSpacing = 0
        Me.SuperTabControl1.TabIndex = 0
        Me.SuperTabControl1.TabLayoutType = DevComponents.DotNetBar.eSuperTabLayoutType.MultiLine
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4, Me.SuperTabItem24, Me.SuperTabItem5, Me.SuperTabItem6, Me.SuperTabItem7, Me.SuperTabItem8, Me.SuperTabItem9, Me.SuperTabItem10, Me.SuperTabItem11, Me.SuperTabItem12, Me.SuperTabItem13, Me.SuperTabItem14, Me.SuperTabItem15, Me.SuperTabItem16, Me.SuperTabItem17, Me.SuperTabItem18, Me.SuperTabItem19, Me.SuperTabItem20, Me.SuperTabItem21, Me.SuperTabItem22, Me.SuperTabItem23, Me.SuperTabItem27, Me.SuperTabItem1, Me.SuperTabItem28, Me.SuperTabItem29, Me.SuperTabItem30, Me.SuperTabItem31, Me.SuperTabItem32, Me.SuperTabItem33, Me.SuperTabItem34, Me.SuperTabItem35, Me.SuperTabItem36, Me.SuperTabItem37, Me.SuperTabItem38, Me.SuperTabItem39})
        Me.SuperTabControl1.TabStop = False
        Me.SuperTabControl1.TabsVisible = False
        Me.SuperTabControl1.Text = "SuperTabControl1"
        'SuperTabControlPanel2
        Me.SuperTabControlPanel2.Controls.Add(Me.Panel12)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        'Panel12
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.Panel26)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(722, 321)
        Me.Panel12.TabIndex = 1
        'Panel26
        Me.Panel26.BackColor = System.Drawing.Color.White
        Me.Panel26.Controls.Add(Me.perprofitv)
        Me.Panel26.Controls.Add(Me.perprofitc)
        Me.Panel26.Controls.Add(Me.perminc)
        Me.Panel26.Controls.Add(Me.percentusenobets)
        Me.Panel26.Controls.Add(Me.percentnobets)
        Me.Panel26.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel26.Controls.Add(Me.ratchet)
        Me.Panel26.Controls.Add(Me.perman)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(722, 321)
        Me.Panel26.TabIndex = 2
        'perprofitv
        Me.perprofitv.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.perprofitv.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.perprofitv.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.perprofitv.Increment = 0.01R
        Me.perprofitv.Location = New System.Drawing.Point(501, 139)
        Me.perprofitv.Margin = New System.Windows.Forms.Padding(10)
        Me.perprofitv.MaxValue = 1000.0R
        Me.perprofitv.MinValue = 0R
        Me.perprofitv.Name = "perprofitv"
        Me.perprofitv.ShowUpDown = True
        Me.perprofitv.Size = New System.Drawing.Size(80, 25)
        Me.perprofitv.TabIndex = 343
        Me.perprofitv.Value = 1.0R
        'perprofitc
        Me.perprofitc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.perprofitc.Location = New System.Drawing.Point(150, 132)
        Me.perprofitc.Name = "perprofitc"
        Me.perprofitc.Size = New System.Drawing.Size(338, 39)
        Me.perprofitc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.perprofitc.TabIndex = 342
        Me.perprofitc.Text = "Apply Different Percent  % To Bet to Any Profits"
        'perminc
        Me.perminc.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.perminc.Location = New System.Drawing.Point(436, 75)
        Me.perminc.Name = "perminc"
        Me.perminc.Size = New System.Drawing.Size(257, 39)
        Me.perminc.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.perminc.TabIndex = 341
        Me.perminc.Text = "Minimum Stake Equals Start Stake"
        'percentusenobets
        Me.percentusenobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.percentusenobets.Location = New System.Drawing.Point(151, 228)
        Me.percentusenobets.Name = "percentusenobets"
        Me.percentusenobets.Size = New System.Drawing.Size(269, 39)
        Me.percentusenobets.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.percentusenobets.TabIndex = 3
        Me.percentusenobets.Text = "Re-Calculate after x Amount of Bets"
        'percentnobets
        Me.percentnobets.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.percentnobets.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.percentnobets.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.percentnobets.Location = New System.Drawing.Point(424, 235)
        Me.percentnobets.Margin = New System.Windows.Forms.Padding(10)
        Me.percentnobets.MaxValue = 1000000
        Me.percentnobets.MinValue = 1
        Me.percentnobets.Name = "percentnobets"
        Me.percentnobets.ShowUpDown = True
        Me.percentnobets.Size = New System.Drawing.Size(78, 25)
        Me.percentnobets.TabIndex = 4
        Me.percentnobets.Value = 10000
        'TableLayoutPanel3
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lpercentagestart, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX36, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.percentagetobet, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelX30, 0, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(147, 28)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(273, 86)
        Me.TableLayoutPanel3.TabIndex = 335
        'lpercentagestart
        Me.lpercentagestart.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lpercentagestart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lpercentagestart.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.lpercentagestart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lpercentagestart.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpercentagestart.Increment = 0.01R
        Me.lpercentagestart.Location = New System.Drawing.Point(183, 10)
        Me.lpercentagestart.Margin = New System.Windows.Forms.Padding(10)
        Me.lpercentagestart.MaxValue = 100000000.0R
        Me.lpercentagestart.MinValue = 10.0R
        Me.lpercentagestart.Name = "lpercentagestart"
        Me.lpercentagestart.Size = New System.Drawing.Size(80, 25)
        Me.lpercentagestart.TabIndex = 0
        Me.lpercentagestart.Value = 100.0R
        'LabelX36
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX36.Location = New System.Drawing.Point(3, 3)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(167, 37)
        Me.LabelX36.TabIndex = 331
        Me.LabelX36.Text = "Start Bank"
        'percentagetobet
        Me.percentagetobet.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.percentagetobet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.percentagetobet.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.percentagetobet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.percentagetobet.Increment = 0.01R
        Me.percentagetobet.Location = New System.Drawing.Point(183, 53)
        Me.percentagetobet.Margin = New System.Windows.Forms.Padding(10)
        Me.percentagetobet.MaxValue = 1000.0R
        Me.percentagetobet.MinValue = 0.01R
        Me.percentagetobet.Name = "percentagetobet"
        Me.percentagetobet.ShowUpDown = True
        Me.percentagetobet.Size = New System.Drawing.Size(80, 25)
        Me.percentagetobet.TabIndex = 1
        Me.percentagetobet.Value = 1.0R
        'LabelX30
        Me.LabelX30.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX30.Location = New System.Drawing.Point(3, 46)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(167, 37)
        Me.LabelX30.TabIndex = 329
        Me.LabelX30.Text = "Percent % To Bet"
        'ratchet
        Me.ratchet.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ratchet.Location = New System.Drawing.Point(150, 276)
        Me.ratchet.Name = "ratchet"
        Me.ratchet.Size = New System.Drawing.Size(341, 39)
        Me.ratchet.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ratchet.TabIndex = 5
        Me.ratchet.Text = "Use Ratchet Mode - Never Decrease Stakes"
        'perman
        Me.perman.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.perman.Location = New System.Drawing.Point(151, 180)
        Me.perman.Name = "perman"
        Me.perman.Size = New System.Drawing.Size(393, 39)
        Me.perman.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.perman.TabIndex = 2
        Me.perman.Text = "Re-Calculate the stake at the start of every new day"
        'SuperTabItem2
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Percentage"
        'SuperTabControlPanel5
        Me.SuperTabControlPanel5.Controls.Add(Me.Panel10)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(722, 321)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        'Panel10
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me.TableLayoutPanel11)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel10)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel28)
        Me.Panel10.Controls.Add(Me.TableLayoutPanel27)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(722, 321)
        Me.Panel10.TabIndex = 1
        'TableLayoutPanel11
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.seclinkcheck, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.secrecalcvalue, 1, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(308, 287)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(408, 45)
        Me.TableLayoutPanel11.TabIndex = 438
        'seclinkcheck
        Me.seclinkcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.seclinkcheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seclinkcheck.Location = New System.Drawing.Point(3, 3)
        Me.seclinkcheck.Name = "seclinkcheck"
        Me.seclinkcheck.Size = New System.Drawing.Size(312, 39)
        Me.seclinkcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.seclinkcheck.TabIndex = 42
        Me.seclinkcheck.Text = "Link Initial Stake to Cumulative Total OR Recalculate Every "
        'secrecalcvalue
        Me.secrecalcvalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.secrecalcvalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.secrecalcvalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.secrecalcvalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secrecalcvalue.Location = New System.Drawing.Point(328, 10)
        Me.secrecalcvalue.Margin = New System.Windows.Forms.Padding(10)
        Me.secrecalcvalue.MaxValue = 10000000
        Me.secrecalcvalue.MinValue = 1
        Me.secrecalcvalue.Name = "secrecalcvalue"
        Me.secrecalcvalue.ShowUpDown = True
        Me.secrecalcvalue.Size = New System.Drawing.Size(70, 25)
        Me.secrecalcvalue.TabIndex = 43
        Me.secrecalcvalue.Value = 1
        'TableLayoutPanel10
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.secbank, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.secpervalue, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.secmaxlabel, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX88, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX89, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelX90, 0, 2)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(492, 143)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(224, 137)
        Me.TableLayoutPanel10.TabIndex = 437
        'secbank
        Me.secbank.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.secbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.secbank.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.secbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secbank.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secbank.Increment = 0.01R
        Me.secbank.Location = New System.Drawing.Point(134, 10)
        Me.secbank.Margin = New System.Windows.Forms.Padding(10)
        Me.secbank.MaxValue = 100000000.0R
        Me.secbank.MinValue = 10.0R
        Me.secbank.Name = "secbank"
        Me.secbank.Size = New System.Drawing.Size(80, 25)
        Me.secbank.TabIndex = 39
        Me.secbank.Value = 100.0R
        'secpervalue
        Me.secpervalue.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.secpervalue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.secpervalue.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.secpervalue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secpervalue.Increment = 0.1R
        Me.secpervalue.Location = New System.Drawing.Point(134, 55)
        Me.secpervalue.Margin = New System.Windows.Forms.Padding(10)
        Me.secpervalue.MaxValue = 100.0R
        Me.secpervalue.MinValue = 0R
        Me.secpervalue.Name = "secpervalue"
        Me.secpervalue.ShowUpDown = True
        Me.secpervalue.Size = New System.Drawing.Size(80, 25)
        Me.secpervalue.TabIndex = 40
        'secmaxlabel
        Me.secmaxlabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.secmaxlabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.secmaxlabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.secmaxlabel.Enabled = False
        Me.secmaxlabel.Location = New System.Drawing.Point(134, 100)
        Me.secmaxlabel.Margin = New System.Windows.Forms.Padding(10)
        Me.secmaxlabel.Name = "secmaxlabel"
        Me.secmaxlabel.Size = New System.Drawing.Size(80, 27)
        Me.secmaxlabel.TabIndex = 41
        Me.secmaxlabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LabelX88
        Me.LabelX88.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX88.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX88.Location = New System.Drawing.Point(3, 3)
        Me.LabelX88.Name = "LabelX88"
        Me.LabelX88.Size = New System.Drawing.Size(118, 39)
        Me.LabelX88.TabIndex = 429
        Me.LabelX88.Text = "Start Bank"
        'LabelX89
        Me.LabelX89.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX89.Location = New System.Drawing.Point(3, 48)
        Me.LabelX89.Name = "LabelX89"
        Me.LabelX89.Size = New System.Drawing.Size(118, 39)
        Me.LabelX89.TabIndex = 430
        Me.LabelX89.Text = "Max Stake Percentage % of Start Bank"
        Me.LabelX89.WordWrap = True
        'LabelX90
        Me.LabelX90.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX90.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX90.Location = New System.Drawing.Point(3, 93)
        Me.LabelX90.Name = "LabelX90"
        Me.LabelX90.Size = New System.Drawing.Size(118, 41)
        Me.LabelX90.TabIndex = 431
        Me.LabelX90.Text = "Max Stake"
        'TableLayoutPanel28
        Me.TableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel28.ColumnCount = 4
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.lthirteen, 2, 6)
        Me.TableLayoutPanel28.Controls.Add(Me.ltwelve, 2, 5)
        Me.TableLayoutPanel28.Controls.Add(Me.leleven, 2, 4)
        Me.TableLayoutPanel28.Controls.Add(Me.lten, 2, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.lnine, 2, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.leight, 2, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX8, 2, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX7, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX2, 3, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.starget13, 3, 6)
        Me.TableLayoutPanel28.Controls.Add(Me.starget12, 3, 5)
        Me.TableLayoutPanel28.Controls.Add(Me.starget11, 3, 4)
        Me.TableLayoutPanel28.Controls.Add(Me.starget10, 3, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.starget9, 3, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.starget8, 3, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX82, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX91, 0, 6)
        Me.TableLayoutPanel28.Controls.Add(Me.s8, 1, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.s9, 1, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX83, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.s13, 1, 6)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX84, 0, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.s10, 1, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.s12, 1, 5)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX85, 0, 4)
        Me.TableLayoutPanel28.Controls.Add(Me.s11, 1, 4)
        Me.TableLayoutPanel28.Controls.Add(Me.LabelX86, 0, 5)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(250, 4)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 7
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(238, 272)
        Me.TableLayoutPanel28.TabIndex = 435
        'lthirteen
        Me.lthirteen.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.lthirteen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
    End Sub

End Class
