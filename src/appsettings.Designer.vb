Partial Class appsettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(appsettings))
        Me.SideNav1 = New DevComponents.DotNetBar.Controls.SideNav()
        Me.SideNavPanel14 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.TableLayoutPanel32 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.fastresultscheck = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx51 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel43 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx52 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx53 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx54 = New DevComponents.DotNetBar.PanelEx()
        Me.SideNavPanel2 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.ProgressBar1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx55 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX21 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx56 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX22 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX24 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx42 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel36 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx61 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX29 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx60 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX28 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx62 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX30 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.SuperTabItem7 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel6 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel35 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx57 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX25 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx59 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX27 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem6 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.duplicatename = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx40 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx41 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX23 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX26 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.SideNavPanel5 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.appsettingsbetdaq = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.ipboxbetdaq = New System.Windows.Forms.TextBox()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.portboxbetdaq = New System.Windows.Forms.TextBox()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx32 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx33 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx34 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx35 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.ipbox = New System.Windows.Forms.TextBox()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.portbox = New System.Windows.Forms.TextBox()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx31 = New DevComponents.DotNetBar.PanelEx()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.SideNavPanel7 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.choose3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelEx37 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.stoptext = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx58 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.targettext = New DevComponents.DotNetBar.LabelX()
        Me.choose2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.choose = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.PanelEx36 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx77 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel39 = New System.Windows.Forms.TableLayoutPanel()
        Me.pending = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListViewEx1 = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SideNavPanel1 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PanelEx63 = New DevComponents.DotNetBar.PanelEx()
        Me.totalvloss = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx64 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel38 = New System.Windows.Forms.TableLayoutPanel()
        Me.totalpervloss = New DevComponents.Editors.DoubleInput()
        Me.LabelX45 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.totalperv = New DevComponents.Editors.DoubleInput()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx26 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.totvalv = New DevComponents.DotNetBar.LabelX()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.useupdateglobalstoplossc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.useupdateglobaltargetc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TableLayoutPanel37 = New System.Windows.Forms.TableLayoutPanel()
        Me.updateglobalhoursv = New DevComponents.Editors.IntegerInput()
        Me.updateglobalminutesv = New DevComponents.Editors.IntegerInput()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.useglobalstopcheck = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.daystopvalue = New DevComponents.Editors.DoubleInput()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.totsumv = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.tot8v = New DevComponents.DotNetBar.LabelX()
        Me.use1v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot7v = New DevComponents.DotNetBar.LabelX()
        Me.use3v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot6v = New DevComponents.DotNetBar.LabelX()
        Me.use2v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot5v = New DevComponents.DotNetBar.LabelX()
        Me.use4v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot4v = New DevComponents.DotNetBar.LabelX()
        Me.use5v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot3v = New DevComponents.DotNetBar.LabelX()
        Me.use6v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.use7v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot2v = New DevComponents.DotNetBar.LabelX()
        Me.use8v = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.tot1v = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.useglobaltargetcheck = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.daytargetvalue = New DevComponents.Editors.DoubleInput()
        Me.SideNavPanel4 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.grusshours2 = New DevComponents.Editors.IntegerInput()
        Me.grussminutes2 = New DevComponents.Editors.IntegerInput()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.grusshours = New DevComponents.Editors.IntegerInput()
        Me.grussminutes = New DevComponents.Editors.IntegerInput()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.daily1check = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SideNavPanel16 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.TableLayoutPanel40 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel41 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX()
        Me.autorefreshv = New DevComponents.Editors.IntegerInput()
        Me.LabelX46 = New DevComponents.DotNetBar.LabelX()
        Me.autoearlyv = New DevComponents.Editors.IntegerInput()
        Me.PanelEx65 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel42 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx66 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx67 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx68 = New DevComponents.DotNetBar.PanelEx()
        Me.SideNavPanel12 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.SideNavPanel13 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.oneclickc3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.oneclickc1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.oneclickc2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelEx43 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx48 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx49 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx50 = New DevComponents.DotNetBar.PanelEx()
        Me.SideNavPanel10 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.SideNavPanel11 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.truebspc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.lselect = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX()
        Me.l1 = New DevComponents.DotNetBar.LabelX()
        Me.l3 = New DevComponents.DotNetBar.LabelX()
        Me.l4 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx44 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx45 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx46 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx47 = New DevComponents.DotNetBar.PanelEx()
        Me.SideNavPanel8 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.SideNavPanel9 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.bettingdaytext = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx38 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelEx39 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.SideNavPanel3 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.SideNavPanel6 = New DevComponents.DotNetBar.Controls.SideNavPanel()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.bettingdayvalue = New DevComponents.Editors.IntegerInput()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.SideNavItem3 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem1 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem2 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem4 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem7 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem5 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem6 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem8 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem9 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem12 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.SideNavItem10 = New DevComponents.DotNetBar.Controls.SideNavItem()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SideNav1.SuspendLayout()
        Me.SideNavPanel14.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.PanelEx51.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.SideNavPanel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelEx55.SuspendLayout()
        Me.PanelEx56.SuspendLayout()
        Me.PanelEx10.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.PanelEx42.SuspendLayout()
        Me.SuperTabControlPanel7.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.PanelEx61.SuspendLayout()
        Me.PanelEx60.SuspendLayout()
        Me.PanelEx62.SuspendLayout()
        Me.SuperTabControlPanel6.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.PanelEx57.SuspendLayout()
        Me.PanelEx59.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.PanelEx40.SuspendLayout()
        Me.PanelEx41.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.PanelEx11.SuspendLayout()
        Me.PanelEx12.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelEx18.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.SideNavPanel5.SuspendLayout()
        Me.appsettingsbetdaq.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.PanelEx32.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelEx13.SuspendLayout()
        Me.PanelEx28.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.SideNavPanel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.PanelEx37.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.PanelEx58.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.PanelEx36.SuspendLayout()
        Me.PanelEx77.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.SideNavPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.PanelEx63.SuspendLayout()
        Me.PanelEx64.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        CType(Me.totalpervloss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx17.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.totalperv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx26.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        CType(Me.updateglobalhoursv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updateglobalminutesv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.daystopvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx14.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.daytargetvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SideNavPanel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.grusshours2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grussminutes2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.grusshours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grussminutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SideNavPanel16.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        CType(Me.autorefreshv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.autoearlyv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx65.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.SideNavPanel12.SuspendLayout()
        Me.SideNavPanel13.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx43.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.SideNavPanel10.SuspendLayout()
        Me.SideNavPanel11.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.PanelEx44.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.SideNavPanel8.SuspendLayout()
        Me.SideNavPanel9.SuspendLayout()
        Me.PanelEx38.SuspendLayout()
        Me.PanelEx39.SuspendLayout()
        Me.SideNavPanel3.SuspendLayout()
        Me.SideNavPanel6.SuspendLayout()
        CType(Me.bettingdayvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SideNav1
        '
        Me.SideNav1.Controls.Add(Me.SideNavPanel14)
        Me.SideNav1.Controls.Add(Me.SideNavPanel2)
        Me.SideNav1.Controls.Add(Me.SideNavPanel5)
        Me.SideNav1.Controls.Add(Me.SideNavPanel7)
        Me.SideNav1.Controls.Add(Me.SideNavPanel1)
        Me.SideNav1.Controls.Add(Me.SideNavPanel4)
        Me.SideNav1.Controls.Add(Me.SideNavPanel16)
        Me.SideNav1.Controls.Add(Me.SideNavPanel12)
        Me.SideNav1.Controls.Add(Me.SideNavPanel10)
        Me.SideNav1.Controls.Add(Me.SideNavPanel8)
        Me.SideNav1.Controls.Add(Me.SideNavPanel3)
        Me.SideNav1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SideNav1.EnableClose = False
        Me.SideNav1.EnableMaximize = False
        Me.SideNav1.EnableSplitter = False
        Me.SideNav1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SideNav1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SideNavItem3, Me.SideNavItem1, Me.SideNavItem2, Me.SideNavItem4, Me.SideNavItem7, Me.SideNavItem5, Me.SideNavItem6, Me.SideNavItem8, Me.SideNavItem9, Me.SideNavItem12, Me.SideNavItem10})
        Me.SideNav1.Location = New System.Drawing.Point(0, 0)
        Me.SideNav1.Name = "SideNav1"
        Me.SideNav1.Padding = New System.Windows.Forms.Padding(1)
        Me.SideNav1.Size = New System.Drawing.Size(784, 508)
        Me.SideNav1.TabIndex = 365
        Me.SideNav1.Text = "SideNav1"
        '
        'SideNavPanel14
        '
        Me.SideNavPanel14.BackColor = System.Drawing.Color.White
        Me.SideNavPanel14.Controls.Add(Me.TableLayoutPanel32)
        Me.SideNavPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel14.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel14.Name = "SideNavPanel14"
        Me.SideNavPanel14.Padding = New System.Windows.Forms.Padding(5)
        Me.SideNavPanel14.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel14.TabIndex = 197
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.ColumnCount = 3
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Panel13, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx51, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx52, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx53, 2, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PanelEx54, 1, 2)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 3
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(589, 466)
        Me.TableLayoutPanel32.TabIndex = 657
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.Controls.Add(Me.fastresultscheck)
        Me.Panel13.Controls.Add(Me.LabelX25)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(1, 25)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel13.Size = New System.Drawing.Size(587, 440)
        Me.Panel13.TabIndex = 0
        '
        'fastresultscheck
        '
        Me.fastresultscheck.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.fastresultscheck.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.fastresultscheck.BackgroundStyle.WordWrap = True
        Me.fastresultscheck.CheckSignSize = New System.Drawing.Size(18, 18)
        Me.fastresultscheck.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fastresultscheck.Location = New System.Drawing.Point(54, 381)
        Me.fastresultscheck.Name = "fastresultscheck"
        Me.fastresultscheck.Size = New System.Drawing.Size(460, 29)
        Me.fastresultscheck.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.fastresultscheck.TabIndex = 76
        Me.fastresultscheck.Text = "I Understand the Risks and Wish to Enable Fast Results"
        '
        'LabelX25
        '
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX25.ForeColor = System.Drawing.Color.Black
        Me.LabelX25.Location = New System.Drawing.Point(5, 5)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(577, 353)
        Me.LabelX25.TabIndex = 0
        Me.LabelX25.Text = resources.GetString("LabelX25.Text")
        Me.LabelX25.WordWrap = True
        '
        'PanelEx51
        '
        Me.PanelEx51.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx51.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TableLayoutPanel32.SetColumnSpan(Me.PanelEx51, 3)
        Me.PanelEx51.Controls.Add(Me.TableLayoutPanel43)
        Me.PanelEx51.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx51.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx51.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx51.Name = "PanelEx51"
        Me.PanelEx51.Size = New System.Drawing.Size(589, 25)
        Me.PanelEx51.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx51.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx51.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.PanelEx51.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx51.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx51.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx51.Style.GradientAngle = 90
        Me.PanelEx51.TabIndex = 0
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.ColumnCount = 1
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.LabelX49, 0, 0)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 1
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(589, 25)
        Me.TableLayoutPanel43.TabIndex = 137
        '
        'LabelX49
        '
        Me.LabelX49.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX49.Location = New System.Drawing.Point(0, 0)
        Me.LabelX49.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelX49.Name = "LabelX49"
        Me.LabelX49.PaddingLeft = 5
        Me.LabelX49.Size = New System.Drawing.Size(589, 25)
        Me.LabelX49.TabIndex = 0
        Me.LabelX49.Text = "Fast Results Settings"
        Me.LabelX49.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx52
        '
        Me.PanelEx52.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx52.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx52.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx52.Location = New System.Drawing.Point(0, 25)
        Me.PanelEx52.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx52.Name = "PanelEx52"
        Me.PanelEx52.Size = New System.Drawing.Size(1, 440)
        Me.PanelEx52.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx52.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx52.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx52.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx52.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx52.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx52.Style.GradientAngle = 90
        Me.PanelEx52.TabIndex = 1
        '
        'PanelEx53
        '
        Me.PanelEx53.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx53.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx53.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx53.Location = New System.Drawing.Point(588, 25)
        Me.PanelEx53.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx53.Name = "PanelEx53"
        Me.PanelEx53.Size = New System.Drawing.Size(1, 440)
        Me.PanelEx53.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx53.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx53.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx53.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx53.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx53.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx53.Style.GradientAngle = 90
        Me.PanelEx53.TabIndex = 2
        '
        'PanelEx54
        '
        Me.PanelEx54.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx54.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx54.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx54.Location = New System.Drawing.Point(1, 465)
        Me.PanelEx54.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx54.Name = "PanelEx54"
        Me.PanelEx54.Size = New System.Drawing.Size(587, 1)
        Me.PanelEx54.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx54.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx54.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx54.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx54.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx54.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx54.Style.GradientAngle = 90
        Me.PanelEx54.TabIndex = 3
        '
        'SideNavPanel2
        '
        Me.SideNavPanel2.BackColor = System.Drawing.Color.White
        Me.SideNavPanel2.Controls.Add(Me.ProgressBar1)
        Me.SideNavPanel2.Controls.Add(Me.Panel5)
        Me.SideNavPanel2.Controls.Add(Me.TableLayoutPanel12)
        Me.SideNavPanel2.Controls.Add(Me.LabelX4)
        Me.SideNavPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SideNavPanel2.Location = New System.Drawing.Point(184, 31)
        Me.SideNavPanel2.Name = "SideNavPanel2"
        Me.SideNavPanel2.Size = New System.Drawing.Size(599, 476)
        Me.SideNavPanel2.TabIndex = 55
        Me.SideNavPanel2.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Transparent
        Me.ProgressBar1.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.ProgressBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressBar1.ChunkColor = System.Drawing.Color.Green
        Me.ProgressBar1.ChunkColor2 = System.Drawing.Color.Green
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 473)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(599, 3)
        Me.ProgressBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.ProgressBar1.TabIndex = 631
        Me.ProgressBar1.Value = 50
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.SuperTabControl1)
        Me.Panel5.Location = New System.Drawing.Point(220, 42)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(364, 406)
        Me.Panel5.TabIndex = 630
        '
        'SuperTabControl1
        '
        '
        '
        '
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel7)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel6)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel5)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 4
        Me.SuperTabControl1.Size = New System.Drawing.Size(364, 406)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabHorizontalSpacing = 1
        Me.SuperTabControl1.TabIndex = 7
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4, Me.SuperTabItem5, Me.SuperTabItem6, Me.SuperTabItem7})
        Me.SuperTabControl1.TabsVisible = False
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.Panel6)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(364, 381)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(364, 381)
        Me.Panel6.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx55, 1, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx56, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx10, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx4, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx6, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.PanelEx42, 1, 5)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 15
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(364, 381)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'PanelEx55
        '
        Me.PanelEx55.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx55.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx55.Controls.Add(Me.ButtonX21)
        Me.PanelEx55.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx55.Location = New System.Drawing.Point(33, 327)
        Me.PanelEx55.Name = "PanelEx55"
        Me.PanelEx55.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx55.Size = New System.Drawing.Size(298, 34)
        Me.PanelEx55.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx55.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx55.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx55.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx55.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx55.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx55.Style.GradientAngle = 90
        Me.PanelEx55.TabIndex = 638
        Me.PanelEx55.Text = "PanelEx55"
        '
        'ButtonX21
        '
        Me.ButtonX21.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX21.BackColor = System.Drawing.Color.White
        Me.ButtonX21.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX21.Location = New System.Drawing.Point(1, 1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
