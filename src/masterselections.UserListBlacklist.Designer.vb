Partial Class masterselections
    Inherits System.Windows.Forms.Form 

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(masterselections))
        Dim SuperTabColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.PanelEx187.SuspendLayout()
        Me.TableLayoutPanel103.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelEx27.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        CType(Me.SuperTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl2.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.PanelEx77.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.PanelEx34.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.TableLayoutPanel105.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.livegrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx22.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel67.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.PanelEx58.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.SuperTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl3.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.TableLayoutPanel74.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.TableLayoutPanel75.SuspendLayout()
        CType(Me.afavchance8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavchance2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavmin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.afavrank1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx141.SuspendLayout()
        Me.TableLayoutPanel76.SuspendLayout()
        Me.SuperTabControlPanel16.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.TableLayoutPanel109.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.TableLayoutPanel110.SuspendLayout()
        CType(Me.autotime4v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autotime3v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autotime2v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autotime1v, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx195.SuspendLayout()
        Me.TableLayoutPanel107.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.TableLayoutPanel108.SuspendLayout()
        Me.PanelEx191.SuspendLayout()
        Me.TableLayoutPanel106.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.PanelEx25.SuspendLayout()
        Me.TableLayoutPanel94.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.TableLayoutPanel95.SuspendLayout()
        CType(Me.autoglobalsteamv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx164.SuspendLayout()
        Me.TableLayoutPanel100.SuspendLayout()
        Me.PanelEx183.SuspendLayout()
        Me.TableLayoutPanel78.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.TableLayoutPanel79.SuspendLayout()
        CType(Me.autotickv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx146.SuspendLayout()
        Me.TableLayoutPanel62.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.TableLayoutPanel77.SuspendLayout()
        CType(Me.autofavrankv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autofavrankv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx120.SuspendLayout()
        Me.TableLayoutPanel60.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        CType(Me.automaxextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.automaxplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.automaxwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autominwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autominextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autominplace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx115.SuspendLayout()
        Me.TableLayoutPanel58.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.TableLayoutPanel59.SuspendLayout()
        CType(Me.autoamountmatchedvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx95.SuspendLayout()
        Me.TableLayoutPanel50.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.TableLayoutPanel57.SuspendLayout()
        CType(Me.automaxrunners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autominrunners, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx91.SuspendLayout()
        Me.SuperTabControlPanel11.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.TableLayoutPanel84.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TableLayoutPanel92.SuspendLayout()
        CType(Me.autosteamtickv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autosteampercentv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel87.SuspendLayout()
        CType(Me.autodrifttickv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autodriftpercentv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx62.SuspendLayout()
        Me.TableLayoutPanel86.SuspendLayout()
        Me.PanelEx182.SuspendLayout()
        Me.SuperTabControlPanel18.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.TableLayoutPanel69.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.TableLayoutPanel70.SuspendLayout()
        Me.PanelEx133.SuspendLayout()
        Me.SuperTabControlPanel19.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.TableLayoutPanel71.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.TableLayoutPanel72.SuspendLayout()
        CType(Me.agreymax8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymax1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreymin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.agreyfav1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx137.SuspendLayout()
        Me.TableLayoutPanel73.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.PanelEx57.SuspendLayout()
        Me.PanelEx47.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelEx119.SuspendLayout()
        Me.PanelEx89.SuspendLayout()
        Me.PanelEx88.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.PanelEx38.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel9.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.TableLayoutPanel51.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.TableLayoutPanel66.SuspendLayout()
        CType(Me.userfavclearvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel55.SuspendLayout()
        CType(Me.userfavrank2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userfavrank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx99.SuspendLayout()
        Me.SuperTabControlPanel12.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.TableLayoutPanel85.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.TableLayoutPanel93.SuspendLayout()
        CType(Me.usteamv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx160.SuspendLayout()
        Me.TableLayoutPanel98.SuspendLayout()
        Me.PanelEx181.SuspendLayout()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.TableLayoutPanel80.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.TableLayoutPanel81.SuspendLayout()
        CType(Me.usertickv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx150.SuspendLayout()
        Me.SuperTabControlPanel15.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.TableLayoutPanel54.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        CType(Me.useramountmatchedvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx111.SuspendLayout()
        Me.SuperTabControlPanel14.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.TableLayoutPanel53.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.TableLayoutPanel56.SuspendLayout()
        CType(Me.usermaxrunners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userminrunners, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx107.SuspendLayout()
        Me.SuperTabControlPanel10.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.TableLayoutPanel52.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.usermaxextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usermaxplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usermaxwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userminwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userminextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userminplace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx103.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.PanelEx56.SuspendLayout()
        Me.PanelEx26.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        Me.PanelEx185.SuspendLayout()
        Me.TableLayoutPanel102.SuspendLayout()
        CType(Me.conditionsgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx90.SuspendLayout()
        Me.PanelEx186.SuspendLayout()
        Me.PanelEx87.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.PanelEx55.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.PanelEx42.SuspendLayout()
        Me.PanelEx49.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelEx132.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.PanelEx41.SuspendLayout()
        Me.PanelEx43.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PanelEx17.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.SuperTabControlPanel8.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        CType(Me.SuperTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl4.SuspendLayout()
        Me.SuperTabControlPanel13.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.PanelEx86.SuspendLayout()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.displaytipsters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx82.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.TableLayoutPanel61.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.PanelEx131.SuspendLayout()
        Me.PanelEx40.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.PanelEx39.SuspendLayout()
        Me.SuperTabControlPanel20.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.PanelEx198.SuspendLayout()
        Me.TableLayoutPanel114.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.TableLayoutPanel99.SuspendLayout()
        Me.PanelEx207.SuspendLayout()
        Me.SuperTabControlPanel17.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.TableLayoutPanel111.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.TableLayoutPanel112.SuspendLayout()
        CType(Me.jsontime4v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsontime3v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsontime2v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsontime1v, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx200.SuspendLayout()
        Me.TableLayoutPanel96.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.TableLayoutPanel97.SuspendLayout()
        CType(Me.jsonsteamv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx177.SuspendLayout()
        Me.TableLayoutPanel101.SuspendLayout()
        Me.PanelEx184.SuspendLayout()
        Me.TableLayoutPanel65.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        CType(Me.jsonmaxextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonmaxplace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonmaxwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonminwin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonminextra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonminplace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx127.SuspendLayout()
        Me.TableLayoutPanel63.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.TableLayoutPanel68.SuspendLayout()
        CType(Me.jsonfavclearvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel64.SuspendLayout()
        CType(Me.jsonfavrank2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonfavrank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx123.SuspendLayout()
        Me.PanelEx174.SuspendLayout()
        Me.TableLayoutPanel82.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.TableLayoutPanel83.SuspendLayout()
        CType(Me.jsontickv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx154.SuspendLayout()
        Me.TableLayoutPanel88.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.TableLayoutPanel89.SuspendLayout()
        CType(Me.jsonamountv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx166.SuspendLayout()
        Me.TableLayoutPanel90.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.TableLayoutPanel91.SuspendLayout()
        CType(Me.jsonmaxrunnerv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jsonminrunnerv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx170.SuspendLayout()
        Me.PanelEx67.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        Me.PanelEx59.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.PanelEx30.SuspendLayout()
        Me.TableLayoutPanel104.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.PanelEx72.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.PanelEx73.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.PanelEx63.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx187, 1, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel7, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx27, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx28, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx29, 2, 1)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(30, 76)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(331, 395)
        Me.TableLayoutPanel7.TabIndex = 157
        '
        'PanelEx187
        '
        Me.PanelEx187.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx187.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx187.Controls.Add(Me.TableLayoutPanel103)
        Me.PanelEx187.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx187.Location = New System.Drawing.Point(1, 370)
        Me.PanelEx187.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx187.Name = "PanelEx187"
        Me.PanelEx187.Size = New System.Drawing.Size(329, 25)
        Me.PanelEx187.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx187.Style.BackColor1.Color = System.Drawing.Color.WhiteSmoke
        Me.PanelEx187.Style.BackColor2.Color = System.Drawing.Color.Gainsboro
        Me.PanelEx187.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx187.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx187.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx187.Style.GradientAngle = 90
        Me.PanelEx187.TabIndex = 627
        '
        'TableLayoutPanel103
        '
        Me.TableLayoutPanel103.ColumnCount = 4
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel103.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel103.Controls.Add(Me.LabelX115, 1, 0)
        Me.TableLayoutPanel103.Controls.Add(Me.usernoconditionstotal, 2, 0)
        Me.TableLayoutPanel103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel103.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel103.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel103.Name = "TableLayoutPanel103"
        Me.TableLayoutPanel103.RowCount = 1
        Me.TableLayoutPanel103.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel103.Size = New System.Drawing.Size(329, 25)
        Me.TableLayoutPanel103.TabIndex = 11
        '
        'LabelX115
        '
        '
        '
        '
        Me.LabelX115.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX115.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX115.ForeColor = System.Drawing.Color.Black
        Me.LabelX115.Location = New System.Drawing.Point(94, 0)
        Me.LabelX115.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX115.Name = "LabelX115"
        Me.LabelX115.PaddingLeft = 3
        Me.LabelX115.Size = New System.Drawing.Size(160, 25)
        Me.LabelX115.TabIndex = 8
        Me.LabelX115.Text = "Total Selections :"
        '
        'usernoconditionstotal
        '
        '
        '
        '
        Me.usernoconditionstotal.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usernoconditionstotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usernoconditionstotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernoconditionstotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.usernoconditionstotal.Location = New System.Drawing.Point(254, 0)
        Me.usernoconditionstotal.Margin = New System.Windows.Forms.Padding(0)
        Me.usernoconditionstotal.Name = "usernoconditionstotal"
        Me.usernoconditionstotal.Size = New System.Drawing.Size(70, 25)
        Me.usernoconditionstotal.TabIndex = 9
        Me.usernoconditionstotal.Text = "0"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.selectuser)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(1, 25)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(329, 345)
        Me.Panel7.TabIndex = 0
        '
        'selectuser
        '
        Me.selectuser.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.selectuser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.selectuser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectuser.FormattingEnabled = True
        Me.selectuser.ItemHeight = 16
        Me.selectuser.Location = New System.Drawing.Point(0, 0)
        Me.selectuser.Name = "selectuser"
        Me.selectuser.Size = New System.Drawing.Size(329, 345)
        Me.selectuser.TabIndex = 10
        '
        'PanelEx27
        '
        Me.PanelEx27.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx27.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel7.SetColumnSpan(Me.PanelEx27, 3)
        Me.PanelEx27.Controls.Add(Me.TableLayoutPanel28)
        Me.PanelEx27.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx27.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx27.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx27.Name = "PanelEx27"
        Me.PanelEx27.Size = New System.Drawing.Size(331, 25)
        Me.PanelEx27.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx27.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx27.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx27.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx27.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx27.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx27.Style.GradientAngle = 90
        Me.PanelEx27.TabIndex = 0
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.autolist, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.ButtonX27, 1, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(331, 25)
        Me.TableLayoutPanel28.TabIndex = 137
        '
        'autolist
        '
        '
        '
        '
        Me.autolist.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.autolist.Dock = System.Windows.Forms.DockStyle.Fill
        Me.autolist.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autolist.Location = New System.Drawing.Point(0, 0)
        Me.autolist.Margin = New System.Windows.Forms.Padding(0)
        Me.autolist.Name = "autolist"
        Me.autolist.PaddingLeft = 5
        Me.autolist.Size = New System.Drawing.Size(261, 25)
        Me.autolist.TabIndex = 0
        Me.autolist.Text = "Selection List Without Conditions"
        Me.autolist.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX27
        '
        Me.ButtonX27.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX27.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX27.Image = CType(resources.GetObject("ButtonX27.Image"), System.Drawing.Image)
        Me.ButtonX27.Location = New System.Drawing.Point(261, 0)
        Me.ButtonX27.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX27.Name = "ButtonX27"
        Me.ButtonX27.Size = New System.Drawing.Size(70, 25)
        Me.ButtonX27.Symbol = ChrW(&HF014)
        Me.ButtonX27.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX27.SymbolSize = 14.0!
        Me.ButtonX27.TabIndex = 1
        Me.ButtonX27.Text = "Clear"
        '
        'PanelEx28
        '
        Me.PanelEx28.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx28.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx28.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx28.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx28.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx28.Name = "PanelEx28"
        Me.PanelEx28.Size = New System.Drawing.Size(1, 345)
        Me.PanelEx28.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx28.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx28.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx28.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx28.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx28.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx28.Style.GradientAngle = 90
        Me.PanelEx28.TabIndex = 1
        '
        'PanelEx29
        '
        Me.PanelEx29.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx29.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx29.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx29.Location = New System.Drawing.Point(330, 25)
        Me.PanelEx29.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx29.Name = "PanelEx29"
        Me.PanelEx29.Size = New System.Drawing.Size(1, 345)
        Me.PanelEx29.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx29.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx29.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx29.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx29.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx29.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx29.Style.GradientAngle = 90
        Me.PanelEx29.TabIndex = 2
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.Black
        Me.LabelX1.Location = New System.Drawing.Point(98, 9)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(743, 46)
        Me.LabelX1.TabIndex = 158
        Me.LabelX1.Text = "These are the selections that YOU the user has entered and <b>DOES NOT</b> requir" & _
    "e additional criteria to be met. "
        Me.LabelX1.WordWrap = True
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "External"
        '
        'selectionsingle
        '
        Me.selectionsingle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        '
        '
        Me.selectionsingle.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.selectionsingle.Border.BorderBottomColor = System.Drawing.SystemColors.WindowText
        Me.selectionsingle.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.selectionsingle.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.selectionsingle.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.selectionsingle.Border.Class = "TextBoxBorder"
        Me.selectionsingle.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.selectionsingle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectionsingle.Location = New System.Drawing.Point(37, 24)
        Me.selectionsingle.Margin = New System.Windows.Forms.Padding(3, 12, 3, 3)
        Me.selectionsingle.Name = "selectionsingle"
        Me.selectionsingle.PreventEnterBeep = True
        Me.selectionsingle.Size = New System.Drawing.Size(242, 25)
        Me.selectionsingle.TabIndex = 167
        '
        'SuperTabControl2
        '
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl2.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl2.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl2.ControlBox.Name = ""
        Me.SuperTabControl2.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl2.ControlBox.MenuBox, Me.SuperTabControl2.ControlBox.CloseBox})
        Me.SuperTabControl2.ControlBox.Visible = False
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl2.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.Location = New System.Drawing.Point(1, 1)
        Me.SuperTabControl2.Name = "SuperTabControl2"
        Me.SuperTabControl2.ReorderTabsEnabled = True
        Me.SuperTabControl2.SelectedTabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.SelectedTabIndex = 0
        Me.SuperTabControl2.Size = New System.Drawing.Size(982, 659)
        Me.SuperTabControl2.TabFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl2.TabIndex = 171
        Me.SuperTabControl2.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem3, Me.SuperTabItem2, Me.SuperTabItem5, Me.SuperTabItem8, Me.SuperTabItem9})
        SuperTabLinearGradientColorTable1.Colors = New System.Drawing.Color() {System.Drawing.Color.White}
        SuperTabColorTable1.Background = SuperTabLinearGradientColorTable1
        Me.SuperTabControl2.TabStripColor = SuperTabColorTable1
        Me.SuperTabControl2.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.ExplorerToolbar
        Me.SuperTabControl2.Text = "SuperTabControl2"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Panel6)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(982, 626)
        Me.SuperTabControlPanel1.TabIndex = 0
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ButtonX23)
        Me.Panel6.Controls.Add(Me.ButtonX16)
        Me.Panel6.Controls.Add(Me.ButtonX17)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel39)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel17)
        Me.Panel6.Controls.Add(Me.TableLayoutPanel12)
        Me.Panel6.Controls.Add(Me.LabelX14)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(982, 626)
        Me.Panel6.TabIndex = 0
        '
        'ButtonX23
        '
        Me.ButtonX23.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX23.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX23.Image = CType(resources.GetObject("ButtonX23.Image"), System.Drawing.Image)
        Me.ButtonX23.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX23.Location = New System.Drawing.Point(647, 337)
        Me.ButtonX23.Name = "ButtonX23"
        Me.ButtonX23.Size = New System.Drawing.Size(93, 60)
        Me.ButtonX23.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX23.Symbol = ChrW(&HF08E)
        Me.ButtonX23.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX23.TabIndex = 518
        Me.ButtonX23.Text = "Add ALL to Blacklist"
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX16.Image = CType(resources.GetObject("ButtonX16.Image"), System.Drawing.Image)
        Me.ButtonX16.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX16.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX16.Location = New System.Drawing.Point(647, 248)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(93, 70)
        Me.ButtonX16.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX16.Symbol = ChrW(&HF060)
        Me.ButtonX16.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX16.TabIndex = 517
        Me.ButtonX16.Text = "Remove Selection From Blacklist"
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX17.Image = CType(resources.GetObject("ButtonX17.Image"), System.Drawing.Image)
        Me.ButtonX17.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX17.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX17.Location = New System.Drawing.Point(647, 170)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(92, 70)
        Me.ButtonX17.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX17.Symbol = ChrW(&HF061)
        Me.ButtonX17.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX17.TabIndex = 516
        Me.ButtonX17.Text = "Add Selection to Blacklist"
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.ColumnCount = 3
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.Panel30, 1, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.PanelEx77, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.PanelEx78, 0, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.PanelEx79, 2, 1)
        Me.TableLayoutPanel39.Controls.Add(Me.PanelEx80, 1, 2)
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(746, 87)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 3
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(221, 503)
        Me.TableLayoutPanel39.TabIndex = 515
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Controls.Add(Me.userblack)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(1, 25)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(219, 477)
        Me.Panel30.TabIndex = 0
        '
        'userblack
        '
        Me.userblack.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.userblack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.userblack.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userblack.FormattingEnabled = True
        Me.userblack.ItemHeight = 16
        Me.userblack.Location = New System.Drawing.Point(0, 0)
        Me.userblack.Name = "userblack"
        Me.userblack.Size = New System.Drawing.Size(219, 477)
        Me.userblack.TabIndex = 10
        '
        'PanelEx77
        '
        Me.PanelEx77.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx77.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.TableLayoutPanel39.SetColumnSpan(Me.PanelEx77, 3)
        Me.PanelEx77.Controls.Add(Me.TableLayoutPanel40)
        Me.PanelEx77.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx77.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx77.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx77.Name = "PanelEx77"
        Me.PanelEx77.Size = New System.Drawing.Size(221, 25)
        Me.PanelEx77.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx77.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx77.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx77.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx77.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.PanelEx77.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        Me.PanelEx77.Style.GradientAngle = 90
        Me.PanelEx77.TabIndex = 0
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.ColumnCount = 1
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.TableLayoutPanel41, 0, 0)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 1
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(221, 25)
        Me.TableLayoutPanel40.TabIndex = 137
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.ColumnCount = 2
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.LabelX56, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.ButtonX41, 1, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel41.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 1
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(221, 25)
        Me.TableLayoutPanel41.TabIndex = 0
        '
        'LabelX56
        '
        '
        '
        '
        Me.LabelX56.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX56.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX56.Location = New System.Drawing.Point(3, 3)
        Me.LabelX56.Name = "LabelX56"
        Me.LabelX56.PaddingLeft = 5
        Me.LabelX56.Size = New System.Drawing.Size(150, 19)
        Me.LabelX56.TabIndex = 0
        Me.LabelX56.Text = "Selections Blacklist"
        Me.LabelX56.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX41
        '
        Me.ButtonX41.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX41.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX41.Location = New System.Drawing.Point(156, 0)
        Me.ButtonX41.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonX41.Name = "ButtonX41"
        Me.ButtonX41.Size = New System.Drawing.Size(65, 25)
        Me.ButtonX41.Symbol = ChrW(&HF014)
        Me.ButtonX41.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX41.SymbolSize = 14.0!
        Me.ButtonX41.TabIndex = 519
        Me.ButtonX41.Text = "Clear"
        '
        'PanelEx78
        '
        Me.PanelEx78.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx78.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.PanelEx78.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx78.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx78.Margin = New System.Windows.Forms.Padding(0)
    End Sub

End Class
