Partial Class universal
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SuperTabColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Dim SuperTabControlBoxStateColorTable2 As DevComponents.DotNetBar.Rendering.SuperTabControlBoxStateColorTable = New DevComponents.DotNetBar.Rendering.SuperTabControlBoxStateColorTable()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(universal))
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line17 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line13 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line7 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line23 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.betplacement = New DevComponents.Editors.IntegerInput()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bspcheck = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.test = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.teststakeamount = New DevComponents.Editors.DoubleInput()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.usemaxstakeback = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.usemaxstakelay = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.maxstakelay = New DevComponents.Editors.DoubleInput()
        Me.maxstakeback = New DevComponents.Editors.DoubleInput()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel9 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line11 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line5 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line19 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.aliasbox = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx32 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelEx31 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PanelEx39 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX21 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx33 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx34 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line22 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.day1c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.day2c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.day3c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.day4c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.day5c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.day6c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.day7c = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PanelEx38 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX20 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.grusshours = New DevComponents.Editors.IntegerInput()
        Me.grussminutes = New DevComponents.Editors.IntegerInput()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.resumepanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.resumearchive = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.resumeupdateprofit = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.resumeupdate = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.resumecheck = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line6 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PanelEx37 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx36 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line20 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line18 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.currentplanbutton = New DevComponents.DotNetBar.ButtonX()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PanelEx35 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line9 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.resultscomonoff = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.resultscomvalue = New DevComponents.Editors.DoubleInput()
        Me.Line8 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.includecancelc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.PanelEx40 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX22 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.usesplitquickresult = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line14 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line15 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line16 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IntegerInput1 = New DevComponents.Editors.IntegerInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.DoubleInput1 = New DevComponents.Editors.DoubleInput()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.PanelEx26 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControlPanel8 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Line4 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Line10 = New DevComponents.DotNetBar.Controls.Line()
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line3 = New DevComponents.DotNetBar.Controls.Line()
        Me.Line12 = New DevComponents.DotNetBar.Controls.Line()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.systembetsgrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.spare2 = New DevComponents.DotNetBar.LabelX()
        Me.spare1 = New DevComponents.DotNetBar.LabelX()
        Me.cumtext = New DevComponents.DotNetBar.LabelX()
        Me.striketext = New DevComponents.DotNetBar.LabelX()
        Me.betstext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.nextl = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.seriesnumbertext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.bottomscroll = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.topscroll = New DevComponents.DotNetBar.ButtonX()
        Me.gridtitle = New DevComponents.DotNetBar.LabelX()
        Me.backlabel = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.systemsessionlosingrow = New DevComponents.DotNetBar.LabelX()
        Me.systemsessionwinningrow = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.systemsessionstartprofit = New DevComponents.DotNetBar.LabelX()
        Me.systemsessionstarttext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.systemsessionnumbertext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.systemsessionstriketext = New DevComponents.DotNetBar.LabelX()
        Me.systemsessioncounttext = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.systemsessionprofittext = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.xyzodds = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.xyznormal = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.xyzlabel2 = New DevComponents.DotNetBar.LabelX()
        Me.xyzodds2 = New DevComponents.Editors.DoubleInput()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.xyzoddsdo1 = New System.Windows.Forms.ComboBox()
        Me.xyzoddsdo2 = New System.Windows.Forms.ComboBox()
        Me.xyzoddsdo3 = New System.Windows.Forms.ComboBox()
        Me.xyzodds1 = New DevComponents.Editors.DoubleInput()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.xyzoddsdolose = New System.Windows.Forms.ComboBox()
        Me.xyzlabel1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.iflose = New System.Windows.Forms.ComboBox()
        Me.ifwin = New System.Windows.Forms.ComboBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MetroTileItem6 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem7 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem4 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem5 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.CheckBoxItem1 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem2 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem3 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem4 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem5 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.Panel35.SuspendLayout()
        CType(Me.betplacement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.teststakeamount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        Me.PanelEx17.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        CType(Me.maxstakelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxstakeback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControlPanel9.SuspendLayout()
        Me.PanelEx27.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.PanelEx32.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelEx31.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.PanelEx39.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.PanelEx33.SuspendLayout()
        Me.PanelEx34.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.PanelEx38.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.grusshours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grussminutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.resumepanel.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.PanelEx19.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.PanelEx37.SuspendLayout()
        Me.PanelEx36.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.PanelEx35.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.resultscomvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.PanelEx40.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.PanelEx22.SuspendLayout()
        Me.PanelEx25.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel25.SuspendLayout()
        CType(Me.IntegerInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        Me.PanelEx26.SuspendLayout()
        Me.SuperTabControlPanel8.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.PanelEx23.SuspendLayout()
        Me.PanelEx24.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.PanelEx18.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.systembetsgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx5.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.PanelEx29.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.PanelEx30.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        CType(Me.xyzodds2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xyzodds1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel53.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TableLayoutPanel12, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PanelEx29, 0, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(990, 661)
        Me.TableLayoutPanel9.TabIndex = 376
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SuperTabControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel1.Size = New System.Drawing.Size(990, 110)
        Me.Panel1.TabIndex = 68
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Visible = False
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel9)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel8)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.Location = New System.Drawing.Point(3, 3)
        Me.SuperTabControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 1)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(984, 104)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabHorizontalSpacing = 2
        Me.SuperTabControl1.TabIndex = 459
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem5, Me.SuperTabItem1, Me.SuperTabItem2, Me.ButtonItem1, Me.ButtonItem4, Me.ButtonItem2, Me.ButtonItem3, Me.SuperTabItem4, Me.SuperTabItem3})
        SuperTabLinearGradientColorTable2.AdaptiveGradient = False
        SuperTabLinearGradientColorTable2.Colors = New System.Drawing.Color() {System.Drawing.Color.White, System.Drawing.Color.White}
        SuperTabLinearGradientColorTable2.Positions = New Single(-1) {}
        SuperTabColorTable2.Background = SuperTabLinearGradientColorTable2
        SuperTabControlBoxStateColorTable2.Background = System.Drawing.Color.White
        SuperTabControlBoxStateColorTable2.Border = System.Drawing.Color.White
        SuperTabColorTable2.ControlBoxDefault = SuperTabControlBoxStateColorTable2
        SuperTabColorTable2.InnerBorder = System.Drawing.Color.Transparent
        SuperTabColorTable2.InsertMarker = System.Drawing.Color.Transparent
        SuperTabColorTable2.OuterBorder = System.Drawing.Color.Transparent
        SuperTabColorTable2.SelectionMarker = System.Drawing.Color.Transparent
        Me.SuperTabControl1.TabStripColor = SuperTabColorTable2
        Me.SuperTabControl1.TabVerticalSpacing = 2
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel5
        '
        Me.SuperTabControlPanel5.Controls.Add(Me.PanelEx11)
        Me.SuperTabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel5.Location = New System.Drawing.Point(0, 34)
        Me.SuperTabControlPanel5.Name = "SuperTabControlPanel5"
        Me.SuperTabControlPanel5.Size = New System.Drawing.Size(984, 70)
        Me.SuperTabControlPanel5.TabIndex = 0
        Me.SuperTabControlPanel5.TabItem = Me.SuperTabItem5
        '
        'PanelEx11
        '
        Me.PanelEx11.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx11.Controls.Add(Me.PanelEx14)
        Me.PanelEx11.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx11.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx11.Name = "PanelEx11"
        Me.PanelEx11.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.PanelEx11.Size = New System.Drawing.Size(984, 70)
        Me.PanelEx11.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx11.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx11.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx11.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx11.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Top
        Me.PanelEx11.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx11.Style.GradientAngle = 90
        Me.PanelEx11.TabIndex = 462
        '
        'PanelEx14
        '
        Me.PanelEx14.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx14.Controls.Add(Me.TableLayoutPanel16)
        Me.PanelEx14.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx14.Location = New System.Drawing.Point(0, 2)
        Me.PanelEx14.Name = "PanelEx14"
        Me.PanelEx14.Size = New System.Drawing.Size(984, 68)
        Me.PanelEx14.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx14.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx14.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx14.Style.BorderColor.Color = System.Drawing.SystemColors.InactiveCaption
        Me.PanelEx14.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx14.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx14.Style.GradientAngle = 90
        Me.PanelEx14.TabIndex = 0
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 9
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 210.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 240.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Line17, 7, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Line13, 5, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Line7, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Line23, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Panel35, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Panel6, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Panel16, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Panel22, 8, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Panel13, 6, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(984, 68)
        Me.TableLayoutPanel16.TabIndex = 478
        '
        'Line17
        '
        Me.Line17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line17.Location = New System.Drawing.Point(883, 6)
        Me.Line17.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(2, 56)
        Me.Line17.TabIndex = 480
        Me.Line17.Text = "Line17"
        Me.Line17.VerticalLine = True
        '
        'Line13
        '
        Me.Line13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line13.Location = New System.Drawing.Point(639, 6)
        Me.Line13.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(2, 56)
        Me.Line13.TabIndex = 479
        Me.Line13.Text = "Line13"
        Me.Line13.VerticalLine = True
        '
        'Line7
        '
        Me.Line7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line7.Location = New System.Drawing.Point(415, 6)
        Me.Line7.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(2, 56)
        Me.Line7.TabIndex = 479
        Me.Line7.Text = "Line7"
        Me.Line7.VerticalLine = True
        '
        'Line23
        '
        Me.Line23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Line23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Line23.Location = New System.Drawing.Point(201, 6)
        Me.Line23.Margin = New System.Windows.Forms.Padding(1, 6, 1, 6)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(2, 56)
        Me.Line23.TabIndex = 478
        Me.Line23.Text = "Line23"
        Me.Line23.VerticalLine = True
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label2)
        Me.Panel35.Controls.Add(Me.betplacement)
        Me.Panel35.Controls.Add(Me.LabelX25)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(200, 68)
        Me.Panel35.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(61, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 12)
        Me.Label2.TabIndex = 462
        Me.Label2.Text = "Timing"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'betplacement
        '
        Me.betplacement.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.betplacement.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.betplacement.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.betplacement.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.betplacement.Location = New System.Drawing.Point(110, 18)
        Me.betplacement.MaxValue = 999999
        Me.betplacement.MinValue = 10
        Me.betplacement.Name = "betplacement"
        Me.betplacement.ShowUpDown = True
        Me.betplacement.Size = New System.Drawing.Size(80, 25)
        Me.betplacement.TabIndex = 0
        Me.betplacement.Value = 10
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.Location = New System.Drawing.Point(7, 9)
        Me.LabelX25.Margin = New System.Windows.Forms.Padding(1)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(89, 45)
        Me.LabelX25.TabIndex = 461
        Me.LabelX25.Text = "Time Before Off in Seconds to Place Bets"
        Me.LabelX25.TextAlignment = System.Drawing.StringAlignment.Center
        Me.LabelX25.WordWrap = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.bspcheck)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(204, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(210, 68)
        Me.Panel6.TabIndex = 479
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(64, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 12)
        Me.Label4.TabIndex = 463
        Me.Label4.Text = "BSP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bspcheck
        '
        Me.bspcheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bspcheck.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.bspcheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bspcheck.Location = New System.Drawing.Point(10, 8)
        Me.bspcheck.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.bspcheck.Name = "bspcheck"
        Me.bspcheck.Size = New System.Drawing.Size(192, 46)
        Me.bspcheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.bspcheck.TabIndex = 461
        Me.bspcheck.Text = "Place Bets at BSP -" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Except Dutch Bets OR i" &
    "f NOT a BSP Market"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label5)
        Me.Panel16.Controls.Add(Me.test)
        Me.Panel16.Controls.Add(Me.teststakeamount)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(418, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(220, 68)
        Me.Panel16.TabIndex = 480
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(73, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 12)
        Me.Label5.TabIndex = 464
        Me.Label5.Text = "Test Mode"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'test
        '
        Me.test.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.test.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.test.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.test.Location = New System.Drawing.Point(5, 9)
        Me.test.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.test.Name = "test"
        Me.test.Size = New System.Drawing.Size(122, 45)
        Me.test.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.test.TabIndex = 419
        Me.test.Text = "Use Test Mode - Override Placed Stakes  :"
        '
        'teststakeamount
        '
        Me.teststakeamount.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.teststakeamount.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.teststakeamount.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.teststakeamount.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teststakeamount.Increment = 0.1R
        Me.teststakeamount.Location = New System.Drawing.Point(131, 18)
        Me.teststakeamount.MaxValue = 100.0R
        Me.teststakeamount.MinValue = 0.1R
        Me.teststakeamount.Name = "teststakeamount"
        Me.teststakeamount.ShowUpDown = True
        Me.teststakeamount.Size = New System.Drawing.Size(80, 25)
        Me.teststakeamount.TabIndex = 420
        Me.teststakeamount.Value = 0.1R
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.PanelEx17)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(886, 0)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(98, 68)
        Me.Panel22.TabIndex = 481
        '
        'PanelEx17
        '
        Me.PanelEx17.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx17.Controls.Add(Me.ButtonX8)
        Me.PanelEx17.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx17.Location = New System.Drawing.Point(10, 7)
        Me.PanelEx17.Name = "PanelEx17"
        Me.PanelEx17.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx17.Size = New System.Drawing.Size(77, 53)
        Me.PanelEx17.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx17.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx17.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx17.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx17.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx17.Style.GradientAngle = 90
        Me.PanelEx17.TabIndex = 487
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX8.Image = CType(resources.GetObject("ButtonX8.Image"), System.Drawing.Image)
        Me.ButtonX8.ImageFixedSize = New System.Drawing.Size(24, 24)
        Me.ButtonX8.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonX8.Location = New System.Drawing.Point(1, 1)
        Me.ButtonX8.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(75, 51)
        Me.ButtonX8.Symbol = Global.Microsoft.VisualBasic.ChrW(61639)
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SteelBlue
        Me.ButtonX8.SymbolSize = 15.0!
        Me.ButtonX8.TabIndex = 480
        Me.ButtonX8.Text = "Save All Changes"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TableLayoutPanel23)
        Me.Panel13.Controls.Add(Me.Label14)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(642, 0)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(240, 68)
        Me.Panel13.TabIndex = 482
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 3
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.usemaxstakeback, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.usemaxstakelay, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.maxstakelay, 2, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.maxstakeback, 2, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(240, 58)
        Me.TableLayoutPanel23.TabIndex = 464
        '
        'usemaxstakeback
        '
        Me.usemaxstakeback.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usemaxstakeback.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.usemaxstakeback.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usemaxstakeback.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usemaxstakeback.Location = New System.Drawing.Point(3, 3)
        Me.usemaxstakeback.Name = "usemaxstakeback"
        Me.usemaxstakeback.Size = New System.Drawing.Size(124, 23)
        Me.usemaxstakeback.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usemaxstakeback.TabIndex = 462
        Me.usemaxstakeback.Text = "Max Stake (Back) "
        '
        'usemaxstakelay
        '
        Me.usemaxstakelay.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.usemaxstakelay.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.usemaxstakelay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.usemaxstakelay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usemaxstakelay.Location = New System.Drawing.Point(3, 32)
        Me.usemaxstakelay.Name = "usemaxstakelay"
        Me.usemaxstakelay.Size = New System.Drawing.Size(124, 23)
        Me.usemaxstakelay.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.usemaxstakelay.TabIndex = 463
        Me.usemaxstakelay.Text = "Max Liability (Lay) "
        '
        'maxstakelay
        '
        Me.maxstakelay.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxstakelay.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxstakelay.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxstakelay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxstakelay.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxstakelay.Increment = 0.1R
        Me.maxstakelay.Location = New System.Drawing.Point(142, 31)
        Me.maxstakelay.Margin = New System.Windows.Forms.Padding(2)
        Me.maxstakelay.MaxValue = 100000.0R
        Me.maxstakelay.MinValue = 0.1R
        Me.maxstakelay.Name = "maxstakelay"
        Me.maxstakelay.ShowUpDown = True
        Me.maxstakelay.Size = New System.Drawing.Size(96, 25)
        Me.maxstakelay.TabIndex = 422
        Me.maxstakelay.Value = 100.0R
        '
        'maxstakeback
        '
        Me.maxstakeback.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.maxstakeback.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.maxstakeback.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.maxstakeback.Dock = System.Windows.Forms.DockStyle.Fill
        Me.maxstakeback.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maxstakeback.Increment = 0.1R
        Me.maxstakeback.Location = New System.Drawing.Point(142, 2)
        Me.maxstakeback.Margin = New System.Windows.Forms.Padding(2)
        Me.maxstakeback.MaxValue = 100000.0R
        Me.maxstakeback.MinValue = 0.1R
        Me.maxstakeback.Name = "maxstakeback"
        Me.maxstakeback.ShowUpDown = True
        Me.maxstakeback.Size = New System.Drawing.Size(96, 25)
        Me.maxstakeback.TabIndex = 421
        Me.maxstakeback.Value = 100.0R
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(40, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(185, 12)
        Me.Label14.TabIndex = 465
        Me.Label14.Text = "Individual Bet Max Stake/Liability"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel5
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Symbol = "58725"

        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub
End Class
