Partial Class Multiplebetsadv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx34 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel1place1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem27 = New DevComponents.Editors.ComboItem()
        Me.ComboItem28 = New DevComponents.Editors.ComboItem()
        Me.ComboItem29 = New DevComponents.Editors.ComboItem()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx26 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel1place3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem78 = New DevComponents.Editors.ComboItem()
        Me.ComboItem79 = New DevComponents.Editors.ComboItem()
        Me.ComboItem80 = New DevComponents.Editors.ComboItem()
        Me.LabelX80 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel1place2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.sel1odds1 = New DevComponents.Editors.DoubleInput()
        Me.sel1market2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem12 = New DevComponents.Editors.ComboItem()
        Me.ComboItem13 = New DevComponents.Editors.ComboItem()
        Me.ComboItem14 = New DevComponents.Editors.ComboItem()
        Me.sel1on1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel1odds2 = New DevComponents.Editors.DoubleInput()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.sel1op1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.sel1on2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel1op2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem15 = New DevComponents.Editors.ComboItem()
        Me.ComboItem16 = New DevComponents.Editors.ComboItem()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.sel1market1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem9 = New DevComponents.Editors.ComboItem()
        Me.ComboItem10 = New DevComponents.Editors.ComboItem()
        Me.ComboItem11 = New DevComponents.Editors.ComboItem()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX77 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX76 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX66 = New DevComponents.DotNetBar.LabelX()
        Me.sel1odds3 = New DevComponents.Editors.DoubleInput()
        Me.sel1market4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem65 = New DevComponents.Editors.ComboItem()
        Me.ComboItem66 = New DevComponents.Editors.ComboItem()
        Me.ComboItem67 = New DevComponents.Editors.ComboItem()
        Me.sel1on3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel1odds4 = New DevComponents.Editors.DoubleInput()
        Me.LabelX67 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX69 = New DevComponents.DotNetBar.LabelX()
        Me.sel1op3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem71 = New DevComponents.Editors.ComboItem()
        Me.ComboItem72 = New DevComponents.Editors.ComboItem()
        Me.LabelX70 = New DevComponents.DotNetBar.LabelX()
        Me.sel1on4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel1op4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem73 = New DevComponents.Editors.ComboItem()
        Me.ComboItem74 = New DevComponents.Editors.ComboItem()
        Me.LabelX71 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX72 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX73 = New DevComponents.DotNetBar.LabelX()
        Me.sel1market3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem75 = New DevComponents.Editors.ComboItem()
        Me.ComboItem76 = New DevComponents.Editors.ComboItem()
        Me.ComboItem77 = New DevComponents.Editors.ComboItem()
        Me.LabelX74 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX75 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx27 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.autolist = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx28 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx29 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx30 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel2place1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem17 = New DevComponents.Editors.ComboItem()
        Me.ComboItem18 = New DevComponents.Editors.ComboItem()
        Me.ComboItem19 = New DevComponents.Editors.ComboItem()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.sel2odds1 = New DevComponents.Editors.DoubleInput()
        Me.sel2market2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem20 = New DevComponents.Editors.ComboItem()
        Me.ComboItem21 = New DevComponents.Editors.ComboItem()
        Me.ComboItem22 = New DevComponents.Editors.ComboItem()
        Me.sel2on1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel2odds2 = New DevComponents.Editors.DoubleInput()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.sel2op1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem23 = New DevComponents.Editors.ComboItem()
        Me.ComboItem24 = New DevComponents.Editors.ComboItem()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.sel2on2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel2op2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem25 = New DevComponents.Editors.ComboItem()
        Me.ComboItem26 = New DevComponents.Editors.ComboItem()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.sel2market1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem30 = New DevComponents.Editors.ComboItem()
        Me.ComboItem31 = New DevComponents.Editors.ComboItem()
        Me.ComboItem32 = New DevComponents.Editors.ComboItem()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel36 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx32 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel37 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel2place3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem84 = New DevComponents.Editors.ComboItem()
        Me.ComboItem85 = New DevComponents.Editors.ComboItem()
        Me.ComboItem86 = New DevComponents.Editors.ComboItem()
        Me.LabelX68 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel38 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel2place2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX82 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX92 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX93 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX94 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX95 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel41 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX96 = New DevComponents.DotNetBar.LabelX()
        Me.sel2odds3 = New DevComponents.Editors.DoubleInput()
        Me.sel2market4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem100 = New DevComponents.Editors.ComboItem()
        Me.ComboItem101 = New DevComponents.Editors.ComboItem()
        Me.ComboItem102 = New DevComponents.Editors.ComboItem()
        Me.sel2on3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel2odds4 = New DevComponents.Editors.DoubleInput()
        Me.LabelX97 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX98 = New DevComponents.DotNetBar.LabelX()
        Me.sel2op3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem103 = New DevComponents.Editors.ComboItem()
        Me.ComboItem104 = New DevComponents.Editors.ComboItem()
        Me.LabelX99 = New DevComponents.DotNetBar.LabelX()
        Me.sel2on4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel2op4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem105 = New DevComponents.Editors.ComboItem()
        Me.ComboItem106 = New DevComponents.Editors.ComboItem()
        Me.LabelX100 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX101 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX102 = New DevComponents.DotNetBar.LabelX()
        Me.sel2market3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem107 = New DevComponents.Editors.ComboItem()
        Me.ComboItem108 = New DevComponents.Editors.ComboItem()
        Me.ComboItem109 = New DevComponents.Editors.ComboItem()
        Me.LabelX103 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX104 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx4 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx5 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx6 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx7 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel42 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx9 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel3place1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem36 = New DevComponents.Editors.ComboItem()
        Me.ComboItem37 = New DevComponents.Editors.ComboItem()
        Me.ComboItem38 = New DevComponents.Editors.ComboItem()
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX()
        Me.sel3odds1 = New DevComponents.Editors.DoubleInput()
        Me.sel3market2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem39 = New DevComponents.Editors.ComboItem()
        Me.ComboItem40 = New DevComponents.Editors.ComboItem()
        Me.ComboItem41 = New DevComponents.Editors.ComboItem()
        Me.sel3on1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel3odds2 = New DevComponents.Editors.DoubleInput()
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.sel3op1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem42 = New DevComponents.Editors.ComboItem()
        Me.ComboItem43 = New DevComponents.Editors.ComboItem()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.sel3on2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel3op2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem44 = New DevComponents.Editors.ComboItem()
        Me.ComboItem45 = New DevComponents.Editors.ComboItem()
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX()
        Me.sel3market1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem46 = New DevComponents.Editors.ComboItem()
        Me.ComboItem47 = New DevComponents.Editors.ComboItem()
        Me.ComboItem48 = New DevComponents.Editors.ComboItem()
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel44 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx36 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel45 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel3place3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem113 = New DevComponents.Editors.ComboItem()
        Me.ComboItem114 = New DevComponents.Editors.ComboItem()
        Me.ComboItem115 = New DevComponents.Editors.ComboItem()
        Me.LabelX106 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel46 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx8 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel3place2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem33 = New DevComponents.Editors.ComboItem()
        Me.ComboItem34 = New DevComponents.Editors.ComboItem()
        Me.ComboItem35 = New DevComponents.Editors.ComboItem()
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX108 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX118 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX119 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX120 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX121 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel49 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX122 = New DevComponents.DotNetBar.LabelX()
        Me.sel3odds3 = New DevComponents.Editors.DoubleInput()
        Me.sel3market4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem129 = New DevComponents.Editors.ComboItem()
        Me.ComboItem130 = New DevComponents.Editors.ComboItem()
        Me.ComboItem131 = New DevComponents.Editors.ComboItem()
        Me.sel3on3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel3odds4 = New DevComponents.Editors.DoubleInput()
        Me.LabelX123 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX124 = New DevComponents.DotNetBar.LabelX()
        Me.sel3op3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem132 = New DevComponents.Editors.ComboItem()
        Me.ComboItem133 = New DevComponents.Editors.ComboItem()
        Me.LabelX125 = New DevComponents.DotNetBar.LabelX()
        Me.sel3on4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel3op4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem134 = New DevComponents.Editors.ComboItem()
        Me.ComboItem135 = New DevComponents.Editors.ComboItem()
        Me.LabelX126 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX127 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX128 = New DevComponents.DotNetBar.LabelX()
        Me.sel3market3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem136 = New DevComponents.Editors.ComboItem()
        Me.ComboItem137 = New DevComponents.Editors.ComboItem()
        Me.ComboItem138 = New DevComponents.Editors.ComboItem()
        Me.LabelX129 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX130 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx10 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX47 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx11 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx12 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx13 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel50 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx15 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel4place1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem52 = New DevComponents.Editors.ComboItem()
        Me.ComboItem53 = New DevComponents.Editors.ComboItem()
        Me.ComboItem54 = New DevComponents.Editors.ComboItem()
        Me.LabelX49 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX50 = New DevComponents.DotNetBar.LabelX()
        Me.sel4odds1 = New DevComponents.Editors.DoubleInput()
        Me.sel4market2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem55 = New DevComponents.Editors.ComboItem()
        Me.ComboItem56 = New DevComponents.Editors.ComboItem()
        Me.ComboItem57 = New DevComponents.Editors.ComboItem()
        Me.sel4on1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel4odds2 = New DevComponents.Editors.DoubleInput()
        Me.LabelX51 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX53 = New DevComponents.DotNetBar.LabelX()
        Me.sel4op1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem58 = New DevComponents.Editors.ComboItem()
        Me.ComboItem59 = New DevComponents.Editors.ComboItem()
        Me.LabelX54 = New DevComponents.DotNetBar.LabelX()
        Me.sel4on2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel4op2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem60 = New DevComponents.Editors.ComboItem()
        Me.ComboItem61 = New DevComponents.Editors.ComboItem()
        Me.LabelX55 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX56 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX57 = New DevComponents.DotNetBar.LabelX()
        Me.sel4market1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem62 = New DevComponents.Editors.ComboItem()
        Me.ComboItem63 = New DevComponents.Editors.ComboItem()
        Me.ComboItem64 = New DevComponents.Editors.ComboItem()
        Me.LabelX58 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX59 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel52 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx39 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel53 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel4place3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem142 = New DevComponents.Editors.ComboItem()
        Me.ComboItem143 = New DevComponents.Editors.ComboItem()
        Me.ComboItem144 = New DevComponents.Editors.ComboItem()
        Me.LabelX132 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel54 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelEx14 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel4place2 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem49 = New DevComponents.Editors.ComboItem()
        Me.ComboItem50 = New DevComponents.Editors.ComboItem()
        Me.ComboItem51 = New DevComponents.Editors.ComboItem()
        Me.LabelX48 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX134 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX144 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX145 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX146 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX147 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel57 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX148 = New DevComponents.DotNetBar.LabelX()
        Me.sel4odds3 = New DevComponents.Editors.DoubleInput()
        Me.sel4market4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem158 = New DevComponents.Editors.ComboItem()
        Me.ComboItem159 = New DevComponents.Editors.ComboItem()
        Me.ComboItem160 = New DevComponents.Editors.ComboItem()
        Me.sel4on3 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel4odds4 = New DevComponents.Editors.DoubleInput()
        Me.LabelX149 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX150 = New DevComponents.DotNetBar.LabelX()
        Me.sel4op3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem161 = New DevComponents.Editors.ComboItem()
        Me.ComboItem162 = New DevComponents.Editors.ComboItem()
        Me.LabelX151 = New DevComponents.DotNetBar.LabelX()
        Me.sel4on4 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.sel4op4 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem163 = New DevComponents.Editors.ComboItem()
        Me.ComboItem164 = New DevComponents.Editors.ComboItem()
        Me.LabelX152 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX153 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX154 = New DevComponents.DotNetBar.LabelX()
        Me.sel4market3 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem165 = New DevComponents.Editors.ComboItem()
        Me.ComboItem166 = New DevComponents.Editors.ComboItem()
        Me.ComboItem167 = New DevComponents.Editors.ComboItem()
        Me.LabelX155 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX156 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx16 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX63 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx17 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx18 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx19 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelEx21 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.sel5place = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem68 = New DevComponents.Editors.ComboItem()
        Me.ComboItem69 = New DevComponents.Editors.ComboItem()
        Me.ComboItem70 = New DevComponents.Editors.ComboItem()
        Me.LabelX65 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX78 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx22 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelX79 = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx23 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx24 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx25 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx20 = New DevComponents.DotNetBar.PanelEx()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel5 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.PanelEx31 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.PanelEx34.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.PanelEx26.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.sel1odds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel1odds2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel21.SuspendLayout()
        CType(Me.sel1odds3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel1odds4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx27.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.sel2odds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel2odds2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.PanelEx32.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        CType(Me.sel2odds3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel2odds4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx4.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.PanelEx9.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.sel3odds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel3odds2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.PanelEx36.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.PanelEx8.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        CType(Me.sel3odds3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel3odds4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx10.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TableLayoutPanel50.SuspendLayout()
        Me.PanelEx15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        CType(Me.sel4odds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel4odds2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel52.SuspendLayout()
        Me.PanelEx39.SuspendLayout()
        Me.TableLayoutPanel53.SuspendLayout()
        Me.TableLayoutPanel54.SuspendLayout()
        Me.PanelEx14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel57.SuspendLayout()
        CType(Me.sel4odds3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sel4odds4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx16.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.PanelEx21.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.PanelEx22.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.PanelEx20.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuperTabControlPanel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuperTabControlPanel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.PanelEx31.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Panel26, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx27, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx28, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx29, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.PanelEx30, 1, 2)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(952, 350)
        Me.TableLayoutPanel7.TabIndex = 158
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.White
        Me.Panel26.Controls.Add(Me.TableLayoutPanel25)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(1, 25)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel26.Size = New System.Drawing.Size(950, 324)
        Me.Panel26.TabIndex = 0
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 4
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 450.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel33, 3, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel26, 1, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel27, 3, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX19, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel5, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX77, 0, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX7, 2, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX76, 2, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.LabelX8, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel21, 1, 2)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(10, 10)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 5
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(930, 304)
        Me.TableLayoutPanel25.TabIndex = 637
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.PanelEx34, 1, 1)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(583, 3)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 3
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel33.TabIndex = 640
        '
        'PanelEx34
        '
        Me.PanelEx34.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx34.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx34.Controls.Add(Me.TableLayoutPanel19)
        Me.PanelEx34.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx34.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx34.Name = "PanelEx34"
        Me.PanelEx34.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx34.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx34.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx34.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx34.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx34.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx34.Style.GradientAngle = 90
        Me.PanelEx34.TabIndex = 608
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.sel1place1, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.LabelX17, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel19.TabIndex = 607
        '
        'sel1place1
        '
        Me.sel1place1.DisplayMember = "Text"
        Me.sel1place1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1place1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1place1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1place1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1place1.FormattingEnabled = True
        Me.sel1place1.ItemHeight = 17
        Me.sel1place1.Items.AddRange(New Object() {Me.ComboItem27, Me.ComboItem28, Me.ComboItem29})
        Me.sel1place1.Location = New System.Drawing.Point(3, 35)
        Me.sel1place1.Name = "sel1place1"
        Me.sel1place1.Size = New System.Drawing.Size(218, 23)
        Me.sel1place1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel1place1.TabIndex = 559
        '
        'ComboItem27
        '
        Me.ComboItem27.Text = "Win Market"
        '
        'ComboItem28
        '
        Me.ComboItem28.Text = "Place Market"
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "Extra Place Market"
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX17.Location = New System.Drawing.Point(3, 3)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(218, 26)
        Me.LabelX17.TabIndex = 560
        Me.LabelX17.Text = "Place Dutch Stake Part in the :"
        Me.LabelX17.WordWrap = True
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.PanelEx26, 1, 1)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(83, 223)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 3
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(444, 78)
        Me.TableLayoutPanel26.TabIndex = 638
        '
        'PanelEx26
        '
        Me.PanelEx26.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx26.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx26.Controls.Add(Me.TableLayoutPanel23)
        Me.PanelEx26.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx26.Location = New System.Drawing.Point(23, 7)
        Me.PanelEx26.Name = "PanelEx26"
        Me.PanelEx26.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx26.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx26.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx26.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx26.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx26.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx26.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx26.Style.GradientAngle = 90
        Me.PanelEx26.TabIndex = 636
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 1
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.sel1place3, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.LabelX80, 0, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel23.TabIndex = 607
        '
        'sel1place3
        '
        Me.sel1place3.DisplayMember = "Text"
        Me.sel1place3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1place3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1place3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1place3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1place3.FormattingEnabled = True
        Me.sel1place3.ItemHeight = 17
        Me.sel1place3.Items.AddRange(New Object() {Me.ComboItem78, Me.ComboItem79, Me.ComboItem80})
        Me.sel1place3.Location = New System.Drawing.Point(3, 35)
        Me.sel1place3.Name = "sel1place3"
        Me.sel1place3.Size = New System.Drawing.Size(218, 23)
        Me.sel1place3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel1place3.TabIndex = 559
        '
        'ComboItem78
        '
        Me.ComboItem78.Text = "Win Market"
        '
        'ComboItem79
        '
        Me.ComboItem79.Text = "Place Market"
        '
        'ComboItem80
        '
        Me.ComboItem80.Text = "Extra Place Market"
        '
        'LabelX80
        '
        Me.LabelX80.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX80.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX80.Location = New System.Drawing.Point(3, 3)
        Me.LabelX80.Name = "LabelX80"
        Me.LabelX80.Size = New System.Drawing.Size(218, 26)
        Me.LabelX80.TabIndex = 560
        Me.LabelX80.Text = "Place Dutch Stake Part in the :"
        Me.LabelX80.WordWrap = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 3
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 230.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.PanelEx1, 1, 1)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(583, 113)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 3
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(344, 84)
        Me.TableLayoutPanel27.TabIndex = 639
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(23, 10)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(224, 64)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 615
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.sel1place2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelX10, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(224, 64)
        Me.TableLayoutPanel1.TabIndex = 607
        '
        'sel1place2
        '
        Me.sel1place2.DisplayMember = "Text"
        Me.sel1place2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sel1place2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.sel1place2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sel1place2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sel1place2.FormattingEnabled = True
        Me.sel1place2.ItemHeight = 17
        Me.sel1place2.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.sel1place2.Location = New System.Drawing.Point(3, 35)
        Me.sel1place2.Name = "sel1place2"
        Me.sel1place2.Size = New System.Drawing.Size(218, 23)
        Me.sel1place2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.sel1place2.TabIndex = 559
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Win Market"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Place Market"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Extra Place Market"
        '
        'LabelX10
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX10.Location = New System.Drawing.Point(3, 3)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(218, 26)
        Me.LabelX10.TabIndex = 560
        Me.LabelX10.Text = "Place Dutch Stake Part in the :"
        Me.LabelX10.WordWrap = True
        '
        'LabelX19
        '
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX19.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(3, 3)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(74, 84)
        Me.LabelX19.TabIndex = 566
        Me.LabelX19.Text = "IF"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 6
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX3, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1odds1, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1market2, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1on1, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1odds2, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX9, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX12, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1op1, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX5, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1on2, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1op2, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX4, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX6, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX2, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.sel1market1, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelX38, 5, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(83, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
