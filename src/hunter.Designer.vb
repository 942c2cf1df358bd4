Partial Class hunter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.c1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.v10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchStringGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotListGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.v9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.v8 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.v7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.v6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.t10 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t9 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t8 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t7 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t6 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s10 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s9 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s8 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s7 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s6 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o10 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o9 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o8 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o7 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o6 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c10 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c8 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c6 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.f10 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f9 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f8 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.t5 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.t1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.s5 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.s1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.v5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.v4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.v3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.v2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.o5 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.o1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c5 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.f5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.f1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.o2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.v1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.c7 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.c9 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.notes = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.resultsgrid = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ProgressBar1 = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.count = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.u8 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u7 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u6 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u5 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.u1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx26 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX22 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX21 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.dupc = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.zg2 = New ZedGraph.ZedGraphControl()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.comvalue = New DevComponents.Editors.DoubleInput()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.userfavrank2 = New DevComponents.Editors.IntegerInput()
        Me.userfavop2 = New System.Windows.Forms.ComboBox()
        Me.userfavop = New System.Windows.Forms.ComboBox()
        Me.userfavrank = New DevComponents.Editors.IntegerInput()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.useplacec = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.maxodds2 = New DevComponents.Editors.DoubleInput()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.minodds2 = New DevComponents.Editors.DoubleInput()
        Me.minodds = New DevComponents.Editors.DoubleInput()
        Me.maxodds = New DevComponents.Editors.DoubleInput()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.whichdata = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.resultsgridback = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.exportall = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX19 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX()
        Me.strike = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.limittext = New DevComponents.DotNetBar.LabelX()
        Me.placeprofitl = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.winprofit = New DevComponents.DotNetBar.LabelX()
        Me.countback = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.backswitch = New DevComponents.DotNetBar.Controls.SwitchButton()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        CType(Me.resultsgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.PanelEx18.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.PanelEx5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelEx7.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.PanelEx23.SuspendLayout()
        Me.PanelEx22.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.PanelEx4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.PanelEx16.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.PanelEx26.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        CType(Me.comvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel25.SuspendLayout()
        CType(Me.userfavrank2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userfavrank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel24.SuspendLayout()
        CType(Me.maxodds2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minodds2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.minodds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxodds, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.PanelEx6.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.resultsgridback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.PanelEx29.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'c1
        '
        Me.c1.DisplayMember = "Text"
        Me.c1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.c1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.c1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.c1.FormattingEnabled = True
        Me.c1.ItemHeight = 17
        Me.c1.Location = New System.Drawing.Point(42, 20)
        Me.c1.Margin = New System.Windows.Forms.Padding(2)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(184, 23)
        Me.c1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.c1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.v10, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.v9, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.v8, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.v7, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.v6, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.t10, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.t9, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.t8, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.t7, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.t6, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.s10, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.s9, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.s8, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.s7, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.s6, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.o10, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.o9, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.o8, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.o7, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.o6, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.c10, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.c8, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.c6, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.f10, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.f9, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.f8, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.f7, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.f6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.t5, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.t4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.t3, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.t2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.t1, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX6, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.s5, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.s4, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.s3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.s2, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.s1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.v5, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.v4, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.v3, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.v2, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX4, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.o5, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.o4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.o3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.o1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.c5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.c4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.c3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.c2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.c1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.f5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.f4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.f3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.f2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.f1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.o2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.v1, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.c7, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.c9, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel11, 0, 11)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(608, 304)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'v10
        '
        '
        '
        '
        Me.v10.Border.Class = "TextBoxBorder"
        Me.v10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.v10.ContextMenuStrip = Me.ContextMenuStrip1
        Me.v10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v10.Location = New System.Drawing.Point(490, 254)
        Me.v10.Margin = New System.Windows.Forms.Padding(2)
        Me.v10.Name = "v10"
        Me.v10.PreventEnterBeep = True
        Me.v10.Size = New System.Drawing.Size(116, 22)
        Me.v10.TabIndex = 19
        Me.v10.WatermarkText = "Add Value"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.SearchStringGeneratorToolStripMenuItem, Me.HotListGeneratorToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(267, 136)
        Me.ContextMenuStrip1.Text = "Value Text Box "
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(266, 22)
        Me.ToolStripMenuItem1.Text = "Select All  - Cut"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(266, 22)
        Me.ToolStripMenuItem4.Text = "Select All - Copy"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(266, 22)
        Me.ToolStripMenuItem2.Text = "Paste"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(266, 22)
        Me.ToolStripMenuItem3.Text = "Clear TextBox"
        '
        'SearchStringGeneratorToolStripMenuItem
        '
        Me.SearchStringGeneratorToolStripMenuItem.Name = "SearchStringGeneratorToolStripMenuItem"
        Me.SearchStringGeneratorToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.SearchStringGeneratorToolStripMenuItem.Text = "Search String Generator"
        '
        'HotListGeneratorToolStripMenuItem
        '
        Me.HotListGeneratorToolStripMenuItem.Name = "HotListGeneratorToolStripMenuItem"
        Me.HotListGeneratorToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.HotListGeneratorToolStripMenuItem.Text = "Hot List Generator (Trainers/Jockeys)"
        '
        'v9
        '
        '
        '
        '
        Me.v9.Border.Class = "TextBoxBorder"
        Me.v9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.v9.ContextMenuStrip = Me.ContextMenuStrip1
        Me.v9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v9.Location = New System.Drawing.Point(490, 228)
        Me.v9.Margin = New System.Windows.Forms.Padding(2)
        Me.v9.Name = "v9"
        Me.v9.PreventEnterBeep = True
        Me.v9.Size = New System.Drawing.Size(116, 22)
        Me.v9.TabIndex = 19
        Me.v9.WatermarkText = "Add Value"
        '
        'v8
        '
        '
        '
        '
        Me.v8.Border.Class = "TextBoxBorder"
        Me.v8.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.v8.ContextMenuStrip = Me.ContextMenuStrip1
        Me.v8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v8.Location = New System.Drawing.Point(490, 202)
        Me.v8.Margin = New System.Windows.Forms.Padding(2)
        Me.v8.Name = "v8"
        Me.v8.PreventEnterBeep = True
        Me.v8.Size = New System.Drawing.Size(116, 22)
        Me.v8.TabIndex = 19
        Me.v8.WatermarkText = "Add Value"
        '
        'v7
        '
        '
        '
        '
        Me.v7.Border.Class = "TextBoxBorder"
        Me.v7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.v7.ContextMenuStrip = Me.ContextMenuStrip1
        Me.v7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v7.Location = New System.Drawing.Point(490, 176)
        Me.v7.Margin = New System.Windows.Forms.Padding(2)
        Me.v7.Name = "v7"
        Me.v7.PreventEnterBeep = True
        Me.v7.Size = New System.Drawing.Size(116, 22)
        Me.v7.TabIndex = 19
        Me.v7.WatermarkText = "Add Value"
        '
        'v6
        '
        '
        '
        '
        Me.v6.Border.Class = "TextBoxBorder"
        Me.v6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.v6.ContextMenuStrip = Me.ContextMenuStrip1
        Me.v6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.v6.Location = New System.Drawing.Point(490, 150)
        Me.v6.Margin = New System.Windows.Forms.Padding(2)
        Me.v6.Name = "v6"
        Me.v6.PreventEnterBeep = True
        Me.v6.Size = New System.Drawing.Size(116, 22)
        Me.v6.TabIndex = 19
        Me.v6.WatermarkText = "Add Value"
        '
        't10
        '
        Me.t10.DisplayMember = "Text"
        Me.t10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t10.FormattingEnabled = True
        Me.t10.ItemHeight = 17
        Me.t10.Location = New System.Drawing.Point(415, 254)
        Me.t10.Margin = New System.Windows.Forms.Padding(2)
        Me.t10.Name = "t10"
        Me.t10.Size = New System.Drawing.Size(71, 23)
        Me.t10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.t10.TabIndex = 19
        '
        't9
        '
        Me.t9.DisplayMember = "Text"
        Me.t9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t9.FormattingEnabled = True
        Me.t9.ItemHeight = 17
        Me.t9.Location = New System.Drawing.Point(415, 228)
        Me.t9.Margin = New System.Windows.Forms.Padding(2)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(71, 23)
        Me.t9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.t9.TabIndex = 19
        '
        't8
        '
        Me.t8.DisplayMember = "Text"
        Me.t8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t8.FormattingEnabled = True
        Me.t8.ItemHeight = 17
        Me.t8.Location = New System.Drawing.Point(415, 202)
        Me.t8.Margin = New System.Windows.Forms.Padding(2)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(71, 23)
        Me.t8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.t8.TabIndex = 19
        '
        't7
        '
        Me.t7.DisplayMember = "Text"
        Me.t7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t7.FormattingEnabled = True
        Me.t7.ItemHeight = 17
        Me.t7.Location = New System.Drawing.Point(415, 176)
        Me.t7.Margin = New System.Windows.Forms.Padding(2)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(71, 23)
        Me.t7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.t7.TabIndex = 19
        '
        't6
        '
        Me.t6.DisplayMember = "Text"
        Me.t6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t6.FormattingEnabled = True
        Me.t6.ItemHeight = 17
        Me.t6.Location = New System.Drawing.Point(415, 150)
        Me.t6.Margin = New System.Windows.Forms.Padding(2)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(71, 23)
        Me.t6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.t6.TabIndex = 19
        '
        's10
        '
        Me.s10.DisplayMember = "Text"
        Me.s10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.s10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.s10.FormattingEnabled = True
        Me.s10.ItemHeight = 17
        Me.s10.Location = New System.Drawing.Point(305, 254)
        Me.s10.Margin = New System.Windows.Forms.Padding(2)
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(106, 23)
        Me.s10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s10.TabIndex = 19
        '
        's9
        '
        Me.s9.DisplayMember = "Text"
        Me.s9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.s9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.s9.FormattingEnabled = True
        Me.s9.ItemHeight = 17
        Me.s9.Location = New System.Drawing.Point(305, 228)
        Me.s9.Margin = New System.Windows.Forms.Padding(2)
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(106, 23)
        Me.s9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s9.TabIndex = 19
        '
        's8
        '
        Me.s8.DisplayMember = "Text"
        Me.s8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.s8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.s8.FormattingEnabled = True
        Me.s8.ItemHeight = 17
        Me.s8.Location = New System.Drawing.Point(305, 202)
        Me.s8.Margin = New System.Windows.Forms.Padding(2)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(106, 23)
        Me.s8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s8.TabIndex = 19
        '
        's7
        '
        Me.s7.DisplayMember = "Text"
        Me.s7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.s7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.s7.FormattingEnabled = True
        Me.s7.ItemHeight = 17
        Me.s7.Location = New System.Drawing.Point(305, 176)
        Me.s7.Margin = New System.Windows.Forms.Padding(2)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(106, 23)
        Me.s7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s7.TabIndex = 19
        '
        's6
        '
        Me.s6.DisplayMember = "Text"
        Me.s6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.s6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.s6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.s6.FormattingEnabled = True
        Me.s6.ItemHeight = 17
        Me.s6.Location = New System.Drawing.Point(305, 150)
        Me.s6.Margin = New System.Windows.Forms.Padding(2)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(106, 23)
        Me.s6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.s6.TabIndex = 19
        '
        'o10
        '
        Me.o10.DisplayMember = "Text"
        Me.o10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.o10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o10.FormattingEnabled = True
        Me.o10.ItemHeight = 17
        Me.o10.Location = New System.Drawing.Point(230, 254)
        Me.o10.Margin = New System.Windows.Forms.Padding(2)
        Me.o10.Name = "o10"
        Me.o10.Size = New System.Drawing.Size(71, 23)
        Me.o10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.o10.TabIndex = 19
        '
        'o9
        '
        Me.o9.DisplayMember = "Text"
        Me.o9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o9.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.o9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o9.FormattingEnabled = True
        Me.o9.ItemHeight = 17
        Me.o9.Location = New System.Drawing.Point(230, 228)
        Me.o9.Margin = New System.Windows.Forms.Padding(2)
        Me.o9.Name = "o9"
        Me.o9.Size = New System.Drawing.Size(71, 23)
        Me.o9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.o9.TabIndex = 19
        '
        'o8
        '
        Me.o8.DisplayMember = "Text"
        Me.o8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.o8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o8.FormattingEnabled = True
        Me.o8.ItemHeight = 17
        Me.o8.Location = New System.Drawing.Point(230, 202)
        Me.o8.Margin = New System.Windows.Forms.Padding(2)
        Me.o8.Name = "o8"
        Me.o8.Size = New System.Drawing.Size(71, 23)
        Me.o8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.o8.TabIndex = 19
        '
        'o7
        '
        Me.o7.DisplayMember = "Text"
        Me.o7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.o7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o7.FormattingEnabled = True
        Me.o7.ItemHeight = 17
        Me.o7.Location = New System.Drawing.Point(230, 176)
        Me.o7.Margin = New System.Windows.Forms.Padding(2)
        Me.o7.Name = "o7"
        Me.o7.Size = New System.Drawing.Size(71, 23)
        Me.o7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.o7.TabIndex = 19
        '
        'o6
        '
        Me.o6.DisplayMember = "Text"
        Me.o6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.o6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.o6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.o6.FormattingEnabled = True
        Me.o6.ItemHeight = 17
        Me.o6.Location = New System.Drawing.Point(230, 150)
        Me.o6.Margin = New System.Windows.Forms.Padding(2)
        Me.o6.Name = "o6"
        Me.o6.Size = New System.Drawing.Size(71, 23)
        Me.o6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.o6.TabIndex = 19
        '
        'c10
        '
        Me.c10.DisplayMember = "Text"
        Me.c10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.c10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.c10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.c10.FormattingEnabled = True
        Me.c10.ItemHeight = 17
        Me.c10.Location = New System.Drawing.Point(42, 254)
        Me.c10.Margin = New System.Windows.Forms.Padding(2)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(184, 23)
        Me.c10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.c10.TabIndex = 19
        '
        'c8
        '
        Me.c8.DisplayMember = "Text"
        Me.c8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.c8.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.c8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.c8.FormattingEnabled = True
        Me.c8.ItemHeight = 17
        Me.c8.Location = New System.Drawing.Point(42, 202)
        Me.c8.Margin = New System.Windows.Forms.Padding(2)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(184, 23)
        Me.c8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.c8.TabIndex = 19
        '
        'c6
        '
        Me.c6.DisplayMember = "Text"
        Me.c6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.c6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.c6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.c6.FormattingEnabled = True
        Me.c6.ItemHeight = 17
        Me.c6.Location = New System.Drawing.Point(42, 150)
        Me.c6.Margin = New System.Windows.Forms.Padding(2)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(184, 23)
        Me.c6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.c6.TabIndex = 19
        '
        'f10
        '
        '
        '
        '
        Me.f10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.f10.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.f10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.f10.Location = New System.Drawing.Point(13, 255)
        Me.f10.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.f10.Name = "f10"
        Me.f10.Size = New System.Drawing.Size(24, 20)
        Me.f10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.f10.TabIndex = 19
        '
        'f9
        '
        '
        '
        '
        Me.f9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.f9.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.f9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.f9.Location = New System.Drawing.Point(13, 229)
        Me.f9.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.f9.Name = "f9"
        Me.f9.Size = New System.Drawing.Size(24, 20)
        Me.f9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.f9.TabIndex = 19
        '
        'f8
        '
        '
        '
        '
        Me.f8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.f8.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.f8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.f8.Location = New System.Drawing.Point(13, 203)
        Me.f8.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.f8.Name = "f8"
        Me.f8.Size = New System.Drawing.Size(24, 20)
        Me.f8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.f8.TabIndex = 19
        '
        'f7
        '
        '
        '
        '
        Me.f7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.f7.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.f7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.f7.Location = New System.Drawing.Point(13, 177)
        Me.f7.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.f7.Name = "f7"
        Me.f7.Size = New System.Drawing.Size(24, 20)
        Me.f7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.f7.TabIndex = 19
        '
        'f6
        '
        '
        '
        '
        Me.f6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.f6.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.f6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.f6.Location = New System.Drawing.Point(13, 151)
        Me.f6.Margin = New System.Windows.Forms.Padding(13, 3, 3, 3)
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(24, 20)
        Me.f6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.f6.TabIndex = 19
        '
        't5
        '
        Me.t5.DisplayMember = "Text"
        Me.t5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t5.FormattingEnabled = True
        Me.t5.ItemHeight = 17
        Me.t5.Location = New System.Drawing.Point(415, 124)
        Me.t5.Margin = New System.Windows.Forms.Padding(2)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(71, 23)
        Me.t5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.t5.TabIndex = 10
        '
        't4
        '
        Me.t4.DisplayMember = "Text"
        Me.t4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.t4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.t4.FormattingEnabled = True
        Me.t4.ItemHeight = 17
        Me.t4.Location = New System.Drawing.Point(415, 98)
        Me.t4.Margin = New System.Windows.Forms.Padding(2)
        Me.t4.Name = "t4"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
