Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Data.SQLite

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class appsettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Friend WithEvents. Friend lets other code in the same assembly reach
    ''' these controls directly. WithEvents lets Handles clauses in any part of this partial class
    ''' bind to them. Renaming a field without updating the Handles clauses that name it stops the
    ''' class from compiling.
    ''' </summary>
    Friend WithEvents SideNav1 As DevComponents.DotNetBar.Controls.SideNav
    ''' <summary>
    ''' PanelEx1 is a DotNetBar container. Controls placed inside it are hidden or disabled along
    ''' with it, so moving a button into another panel changes where and when it appears, not what
    ''' it does.
    ''' </summary>
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' SideNavPanel4 and the other SideNavPanel fields hold the content pages of the SideNav. A
    ''' SideNavItem entry selects which of these panels is shown.
    ''' </summary>
    Friend WithEvents SideNavPanel4 As DevComponents.DotNetBar.Controls.SideNavPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SideNavPanel5 As DevComponents.DotNetBar.Controls.SideNavPanel
    ''' <summary>
    ''' The order in which SideNavItem1, SideNavItem5 and the other fields are declared has no
    ''' effect on layout. Position and which panel each item shows are set where the controls are
    ''' built.
    ''' </summary>
    Friend WithEvents SideNavItem1 As DevComponents.DotNetBar.Controls.SideNavItem
    Friend WithEvents SideNavItem5 As DevComponents.DotNetBar.Controls.SideNavItem
    ''' <summary>
    ''' daily1check is a CheckBoxX, so code reads its Checked property as a Boolean.
    ''' </summary>
    Friend WithEvents daily1check As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' portbox is a plain TextBox and accepts any text, including letters or an empty string. If
    ''' its Text is used as a network port, it must be parsed and kept within 0 to 65535 by the code
    ''' that reads it.
    ''' </summary>
    Friend WithEvents portbox As System.Windows.Forms.TextBox
    Friend WithEvents LabelX39 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' ipbox also has no format checking of its own. An empty or malformed address reaches whatever
    ''' code reads Text unchanged, so any validation has to happen there.
    ''' </summary>
    Friend WithEvents ipbox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label54 is a plain WinForms Label, while most captions on this form are LabelX. The two
    ''' types expose different styling properties, so code that styles labels cannot treat them the
    ''' same way.
    ''' </summary>
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents LabelX38 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SideNavPanel7 As DevComponents.DotNetBar.Controls.SideNavPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SideNavItem7 As DevComponents.DotNetBar.Controls.SideNavItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SideNavPanel1 As DevComponents.DotNetBar.Controls.SideNavPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The daily target and stop values are DoubleInput, so they carry fractional amounts. The
    ''' hour, minute, refresh and betting-day fields are IntegerInput and only ever hold whole
    ''' numbers. Changing a field from one type to the other changes the type of its Value, so code
    ''' that reads it must change too.
    ''' </summary>
    Friend WithEvents daytargetvalue As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' useglobaltargetcheck is declared next to daytargetvalue, but these declarations do not link
    ''' the two. Any enabling, disabling or reading of the value based on this box comes from
    ''' handler code.
    ''' </summary>
    Friend WithEvents useglobaltargetcheck As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SideNavItem2 As DevComponents.DotNetBar.Controls.SideNavItem
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SideNavPanel2 As DevComponents.DotNetBar.Controls.SideNavPanel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SideNavItem3 As DevComponents.DotNetBar.Controls.SideNavItem
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ListBox1 keeps its entries in an Items collection of Object. SelectedIndex is -1 when
    ''' nothing is selected, so code that reads the selection must check for that before indexing
    ''' Items.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PanelEx18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx24 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx25 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' SuperTabControl1 shows one SuperTabItem at a time, and each item's controls sit in a
    ''' SuperTabControlPanel. Which panel belongs to which item is set where the tab is built, not
    ''' by the digits in the names: there is a SuperTabControlPanel2 but a SuperTabItem6.
    ''' </summary>
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX24 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' TextBox1 always yields a String from Text, possibly empty. No type conversion happens until
    ''' the code that reads it performs one.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX23 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX26 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel35 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx57 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX25 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx59 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX27 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabItem6 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents PanelEx55 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx56 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabControlPanel7 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents TableLayoutPanel36 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx60 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX28 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx62 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX30 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTabItem7 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents PanelEx61 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX29 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX40 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' ProgressBar1 is a ProgressBarX, and its Value is an Integer. Fractional progress has to be
    ''' scaled before assignment: for example, 0.37 of a job with Maximum 100 becomes 37.
    ''' </summary>
    Friend WithEvents ProgressBar1 As DevComponents.DotNetBar.Controls.ProgressBarX
    ''' <summary>
    ''' useupdateglobaltargetc and useupdateglobalstoplossc are separate CheckBoxX controls, and
    ''' each keeps its own Checked value.
    ''' </summary>
    Friend WithEvents useupdateglobaltargetc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TableLayoutPanel37 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' updateglobalhoursv and updateglobalminutesv hold a time as two separate Integer values. Code
    ''' that needs a single figure must read both; for example, 2 and 30 give 2 * 60 + 30 = 150
    ''' minutes.
    ''' </summary>
    Friend WithEvents updateglobalhoursv As DevComponents.Editors.IntegerInput
    Friend WithEvents updateglobalminutesv As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Line1 is a DotNetBar Line, a drawing control with no value for code to read.
    ''' </summary>
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents useupdateglobalstoplossc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' GroupPanel2 and GroupPanel1 are framed containers. Their child controls follow the group's
    ''' Enabled and Visible state, so turning a group off affects every input inside it.
    ''' </summary>
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents PanelEx63 As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' totalvloss is a LabelX, not an input, so it only displays text. Reading a number back from
    ''' it requires parsing its Text, unlike the Double Value of totalpervloss.
    ''' </summary>
    Friend WithEvents totalvloss As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx64 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel38 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' totalpervloss is a DoubleInput, so its Value is a Double and can hold fractions such as 2.5.
    ''' </summary>
    Friend WithEvents totalpervloss As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents SideNavPanel16 As DevComponents.DotNetBar.Controls.SideNavPanel
    Friend WithEvents TableLayoutPanel40 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel41 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents autorefreshv As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' autoearlyv is an IntegerInput too, so code reading its Value gets an Integer with no
    ''' conversion step.
    ''' </summary>
    Friend WithEvents autoearlyv As DevComponents.Editors.IntegerInput
    Friend WithEvents PanelEx65 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel42 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx66 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx67 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx68 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SideNavItem12 As DevComponents.DotNetBar.Controls.SideNavItem
    Friend WithEvents SideNavPanel14 As DevComponents.DotNetBar.Controls.SideNavPanel
    Friend WithEvents SideNavItem10 As DevComponents.DotNetBar.Controls.SideNavItem
    Friend WithEvents TableLayoutPanel32 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx51 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel43 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx52 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx53 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx54 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' fastresultscheck reports its state through Checked like the other CheckBoxX fields. The
    ''' three Boolean flags after it are plain fields, not controls, so the designer never sets
    ''' them.
    ''' </summary>
    Friend WithEvents fastresultscheck As DevComponents.DotNetBar.Controls.CheckBoxX

    ''' <summary>
    ''' With no initialiser, these three flags start as False each time an appsettings instance is
    ''' created. They are Private, so only code inside appsettings, in any of its partial files, can
    ''' change them.
    ''' </summary>
    Private firstload As Boolean
    ''' <summary>
    ''' displayviewed also starts as False for every new instance of the form. State kept here does
    ''' not carry over to a later instance.
    ''' </summary>
    Private displayviewed As Boolean
    ''' <summary>
    ''' closingscreen starts as False like the other flags. Any check on it sees False until code in
    ''' this class sets it.
    ''' </summary>
    Private closingscreen As Boolean
End Class
