Imports DevComponents.DotNetBar


Partial Class hunter
    Inherits System.Windows.Forms.Form

    Friend WithEvents c7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c9 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TableLayoutPanel12 As TableLayoutPanel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PanelEx18 As PanelEx
    Friend WithEvents TableLayoutPanel13 As TableLayoutPanel
    Friend WithEvents LabelX32 As LabelX
    Friend WithEvents PanelEx19 As PanelEx
    Friend WithEvents PanelEx24 As PanelEx
    Friend WithEvents PanelEx25 As PanelEx
    Friend WithEvents PanelEx5 As PanelEx
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PanelEx7 As PanelEx
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents LabelX7 As LabelX
    Friend WithEvents PanelEx8 As PanelEx
    Friend WithEvents PanelEx9 As PanelEx
    Friend WithEvents PanelEx10 As PanelEx
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents PanelEx4 As PanelEx
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents LabelX8 As LabelX
    Friend WithEvents PanelEx11 As PanelEx
    Friend WithEvents PanelEx12 As PanelEx
    Friend WithEvents PanelEx13 As PanelEx
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents LabelX9 As LabelX
    Friend WithEvents count As LabelX
    Friend WithEvents PanelEx16 As PanelEx
    Friend WithEvents PanelEx23 As PanelEx
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx22 As PanelEx
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents u8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents u1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX10 As LabelX
    Friend WithEvents PanelEx26 As PanelEx
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel19 As TableLayoutPanel
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx14 As PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents PanelEx1 As PanelEx
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
End Class
