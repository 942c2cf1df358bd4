Option Strict Off
Option Explicit On

Partial Class appsettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ListViewEx1 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grusshours As DevComponents.Editors.IntegerInput
    Friend WithEvents grussminutes As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents useglobalstopcheck As DevComponents.DotNetBar.Controls.CheckBoxX

    Friend WithEvents daystopvalue As DevComponents.Editors.DoubleInput
    Friend WithEvents totalperv As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx26 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents totvalv As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot2v As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot1v As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents use1v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use3v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use2v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use4v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use5v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use6v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use7v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents use8v As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents tot8v As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot7v As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot6v As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot5v As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot4v As DevComponents.DotNetBar.LabelX
    Friend WithEvents tot3v As DevComponents.DotNetBar.LabelX
    Friend WithEvents totsumv As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx20 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx22 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx23 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx27 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
End Class
