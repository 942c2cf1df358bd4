' Declares a Windows Forms form whose fields hold its controls: a results grid, a ZedGraph chart,
' check boxes, numeric inputs, labels, buttons, two drop-downs with their items and a save-file
' dialog, plus a DataTable and a first-load flag as form state. The constructor must call
' InitializeComponent before any control field is used, since every WithEvents field starts as
' Nothing. Dispose releases the components container only on an explicit dispose and then always
' hands off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class hunterresultsdogs
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause on these fields receive their events;
    ''' assigning a different control to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A DotNetBar grid control whose contents this declaration leaves open; it can be bound to a
    ''' DataTable such as finaltable.
    ''' </summary>
    Friend WithEvents resultsgrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bottomscroll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents topscroll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' A ZedGraph chart control, which draws its curves from the GraphPane it exposes.
    ''' </summary>
    Friend WithEvents zg2 As ZedGraph.ZedGraphControl
    Friend WithEvents option3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents option2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents option1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents win1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents place1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' DoubleInput editors return a Double value rather than text, so code that reads comm, min or
    ''' max needs no string parsing.
    ''' </summary>
    Friend WithEvents comm As DevComponents.Editors.DoubleInput
    Friend WithEvents strike As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nobets As DevComponents.DotNetBar.LabelX
    Friend WithEvents winprofit As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx39 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' Shows a save dialog and returns the chosen path; it writes no file itself, so any saving
    ''' happens in the code that reads that path.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx11 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx16 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx8 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx9 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx14 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx13 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' max and min are separate inputs, and nothing in this declaration makes min stay at or below
    ''' max.
    ''' </summary>
    Friend WithEvents max As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents min As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' typedrop draws its choices from ComboItem1 to ComboItem3, so it offers three entries.
    ''' </summary>
    Friend WithEvents typedrop As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' manydrop draws its choices from ComboItem4 to ComboItem14, so it offers eleven entries.
    ''' </summary>
    Friend WithEvents manydrop As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem12 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem13 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem14 As DevComponents.Editors.ComboItem
    Friend WithEvents PanelEx19 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX

    ''' <summary>
    ''' The DataTable is created with the form, so finaltable is never Nothing at first and starts
    ''' with no columns and no rows.
    ''' </summary>
    Dim finaltable As New DataTable
    ''' <summary>
    ''' Starts True on each new instance, so a value set on one form never carries over to the next.
    ''' </summary>
    Dim firstload As Boolean = True

    ''' <summary>
    ''' InitializeComponent has to come first because it assigns the control fields; any setup that
    ''' touches a control belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures MyBase.Dispose still runs, and the form releases its own
        ' handle, even if disposing the components throws.
        Try
            ' disposing is True only for an explicit Dispose call, not during finalization, and
            ' components can be Nothing when no item was added to the container, so both checks
            ' come before the call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes the child controls and its window handle, so only the
            ' components container needs handling here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
