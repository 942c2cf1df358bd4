Imports System.Data
Imports LANTAVAN_important_functions
Imports System.Threading.Thread

Imports Newtonsoft.Json
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class hunter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls declared WithEvents are tied to their handlers through Handles clauses. Assigning a
    ''' new instance to one of these fields moves those handlers to the new control, and setting it
    ''' to Nothing detaches them. Replace a control by reassigning the field, not by creating a
    ''' separate local instance.
    ''' </summary>
    Friend WithEvents c1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' The Windows Form Designer maintains the fields in this partial class and rewrites this
    ''' declaration list when the form is edited in the designer. Renaming or removing a control by
    ''' hand here must also be done wherever the field is referenced, or the designer and compiler
    ''' will disagree.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' v1 to v10 are DotNetBar TextBoxX controls, and their Text property is always a String. Any
    ''' numeric use of these values needs parsing, and the code that reads them has to handle an
    ''' empty box or non-numeric text.
    ''' </summary>
    Friend WithEvents v5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Declaration order here, with v5 before v1 and o5 before o1, does not decide layout or tab
    ''' order. Position comes from the parent container and the properties set on each control.
    ''' </summary>
    Friend WithEvents o5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' f1 to f10 are CheckBoxX controls. Read Checked for a plain yes or no, because CheckState
    ''' also carries an indeterminate value when three-state mode is on.
    ''' </summary>
    Friend WithEvents f5 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents o2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents v1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' resultsgrid is a DataGridViewX, which derives from the standard DataGridView, so rows,
    ''' columns and binding follow the usual WinForms grid rules. While DataSource is set, adding
    ''' rows directly through Rows.Add throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents resultsgrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' The s and t series, like o and c, are DotNetBar ComboBoxEx controls, so the selection is
    ''' read through SelectedItem, SelectedIndex or Text. SelectedIndex is -1 when nothing is
    ''' chosen, and code indexing into Items with it must allow for that.
    ''' </summary>
    Friend WithEvents t5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents s5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents v10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v8 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents v6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents t10 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t9 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t8 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents t6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s10 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s9 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s8 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents s6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o10 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o9 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o8 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents o6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c10 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c8 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents c6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents f10 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f9 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f8 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f7 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents f6 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel27 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dupc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents notes As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel28 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' ButtonItem fields are DotNetBar items rather than Windows Forms controls. They live inside a
    ''' bar or menu container and raise Click to their Handles clauses the same way the ButtonX
    ''' buttons do.
    ''' </summary>
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' HelpProvider1 attaches help text or a help file topic to individual controls through calls
    ''' such as SetHelpString and SetHelpKeyword. The help is shown when the user presses F1 while
    ''' that control has focus.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents whichdata As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' ComboItem fields are DotNetBar combo entries. Keeping them as fields lets code compare
    ''' SelectedItem against one specific entry instead of matching on its display text.
    ''' </summary>
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents exportall As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' userfavrank2 is an IntegerInput, and minodds2 and maxodds2 are DoubleInput editors, so their
    ''' Value is already numeric and, unlike the TextBoxX fields, needs no parsing. Nothing in these
    ''' declarations ties minodds2 to maxodds2, so any ordering between their values has to be kept
    ''' where they are read.
    ''' </summary>
    Friend WithEvents userfavrank2 As DevComponents.Editors.IntegerInput
    ''' <summary>
    ''' userfavop2 is a standard Windows Forms ComboBox rather than a DotNetBar ComboBoxEx like the
    ''' other combos on this form. It therefore uses the plain ComboBox API and its own look,
    ''' independent of the DotNetBar style settings.
    ''' </summary>
    Friend WithEvents userfavop2 As System.Windows.Forms.ComboBox
    Friend WithEvents maxodds2 As DevComponents.Editors.DoubleInput
    Friend WithEvents minodds2 As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents useplacec As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx29 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' ContextMenuStrip1 is shown only when it is assigned to a control's ContextMenuStrip property
    ''' or opened from code. Each ToolStripMenuItem field raises its own Click event, independent of
    ''' the ButtonX and ButtonItem handlers.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchStringGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents HotListGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like every control on this form, ProgressBar1 must only be read or changed on the UI thread.
    ''' Work running on another thread has to marshal updates through Invoke or BeginInvoke, or
    ''' WinForms throws a cross-thread exception.
    ''' </summary>
    Friend WithEvents ProgressBar1 As DevComponents.DotNetBar.Controls.ProgressBarX
    ''' <summary>
    ''' ComboItem3 and ComboItem4 are DotNetBar combo entries just like ComboItem1 and ComboItem2.
    ''' Which list each one belongs to depends on the Items collection it is added to, not on where
    ''' the field is declared.
    ''' </summary>
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem

End Class
