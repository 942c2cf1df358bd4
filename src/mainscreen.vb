' Declares the fields of a Windows Forms window built from standard WinForms controls and
' DevComponents DotNetBar controls. These include layout panels, labels, buttons, switch buttons,
' two DataGridViewX grids, file dialogs, image lists, a background worker and a timer. Each
' control is held in a Friend WithEvents field, so event handlers can bind to it through Handles
' clauses and any code in the same assembly can reach it. The only state that is not a control is
' a public string and a private component container. The imports bring in sockets, threading,
' sound, interop, SQL Server client, drawing, cryptography and DotNetBar namespaces.
Imports System.Net.Sockets
Imports System.Threading
Imports System.Media
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainscreen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so any code holding a reference to the form can read or overwrite it. It has no
    ''' initializer, so it stays Nothing until something assigns it, and readers should allow for
    ''' Nothing.
    ''' </summary>
    Public valnewstring As String

    ''' <summary>
    ''' Typed as the IContainer interface and not created by any declaration here, so it is Nothing
    ''' until assigned. Being Private, only code inside the class can create or use it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each field means that assigning a new control to the field unhooks the
    ''' Handles-bound event handlers from the old control and hooks them onto the new one. Assigning
    ''' Nothing leaves those handlers attached to no control at all.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' DataGridViewX derives from the standard DataGridView, so the usual DataGridView members such
    ''' as Rows, Columns and CellFormatting apply to this grid as well.
    ''' </summary>
    Friend WithEvents record As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bottompanel As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Two OpenFileDialog fields sit beside one SaveFileDialog, so each open dialog keeps its own
    ''' settings, such as Filter and FileName, between uses without disturbing the other.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' A HelpProvider attaches help text or a help file to individual controls, and shows it when
    ''' the user presses F1 while that control has focus.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents racelisttitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents strike As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents betno As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents proloss As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' A SwitchButton holds an on/off Boolean in its Value property and raises ValueChanged when
    ''' toggled. switch1 to switch4, connection and connection2 each carry their own independent
    ''' state.
    ''' </summary>
    Friend WithEvents switch1 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents switch2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents switch3 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents switch4 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents connection As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents connectiontext As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TableLayoutPanel27 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx52 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx53 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx54 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel32 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Despite its name, the field is typed as a plain TableLayoutPanel. Only TableLayoutPanel
    ''' members are reachable through it without a cast, whatever object is assigned to it.
    ''' </summary>
    Friend WithEvents DoubleBufferedTableLayoutPanel31 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NewPanel11 As System.Windows.Forms.Panel
    Friend WithEvents DoubleBufferedTableLayoutPanel27 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents timeoff As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx41 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents dets As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx61 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx67 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx68 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx27 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents system1l As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' mp1 to mp8 are eight separate ButtonX fields rather than an array. Code that treats them as
    ''' a group must name each one or look them up by name.
    ''' </summary>
    Friend WithEvents mp1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents mp8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TableLayoutPanel31 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonX30 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX31 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents betfairpanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents betfairicon As DevComponents.DotNetBar.LabelX
    Friend WithEvents betdaqpanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents connection2 As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents zoneoffset As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX32 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Two separate SuperTooltip components are declared, and each keeps its own per-control
    ''' tooltip settings. The tooltip a control shows therefore depends on which of the two it was
    ''' registered with.
    ''' </summary>
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents SuperTooltip2 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TableLayoutPanel37 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents waiting As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents updown As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' DoubleInput is a numeric editor whose Value is a Double, so reading the entered number needs
    ''' no string parsing.
    ''' </summary>
    Friend WithEvents daycom As DevComponents.Editors.DoubleInput
    Friend WithEvents ButtonX33 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Typed as a plain SplitContainer regardless of its name. Panel1 and Panel2 of the container
    ''' are distinct from the form's own Panel1 and Panel2 fields declared next to it.
    ''' </summary>
    Friend WithEvents NonFlickerSplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx110 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX62 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx111 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel86 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents master8s As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx112 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx113 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel87 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents system8lm As DevComponents.DotNetBar.LabelX
    Friend WithEvents master8l As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel88 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel96 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel97 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel89 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel95 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel94 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel93 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel92 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grusswait As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem27 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Unlike the ButtonItem fields around them, loggingc and huntercheckbutton are CheckBoxItem
    ''' bar items with a Checked state, so each holds an on/off setting readable from code.
    ''' </summary>
    Friend WithEvents loggingc As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents huntercheckbutton As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItem28 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx35 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX24 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx34 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX23 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' In a DotNetBar TabControl each TabItem is displayed through an attached TabControlPanel. The
    ''' two items and two panels declared here make up its pages.
    ''' </summary>
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TableLayoutPanel90 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Line3 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line2 As DevComponents.DotNetBar.Controls.Line
    ''' <summary>
    ''' A second, separate DataGridViewX with its own rows and columns, so nothing placed in record
    ''' appears here unless code copies it across.
    ''' </summary>
    Friend WithEvents record2 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem29 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem30 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Line6 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line5 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Line4 As DevComponents.DotNetBar.Controls.Line
    ''' <summary>
    ''' The DoWork handler runs on a thread-pool thread and must not read or change the form's
    ''' controls directly. ProgressChanged and RunWorkerCompleted are raised on the UI thread when
    ''' RunWorkerAsync is called from form code, so control updates belong in those handlers.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' Each of the three ImageLists holds its own images, indexed from zero. A control pointing
    ''' into one of them by ImageIndex shows no image if the index is past that list's end.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' may touch controls directly. However, slow work inside it, such as socket or SQL calls,
    ''' freezes the window until it returns. Tick only fires once Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents fastresultstimer As System.Windows.Forms.Timer

End Class
