' Holds the declarations for a Windows Forms form: DotNetBar labels, buttons, panels and inputs,
' standard table layout panels, and private data fields. Only fields are declared here; no logic
' or methods appear. Because the controls are Friend WithEvents, handlers elsewhere in the partial
' class can bind to them with Handles clauses.
Imports System
Imports System.Data.SQLite
Imports System.Data
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Drawing.Printing
Imports ZedGraph

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class history

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' It is declared without New, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' With WithEvents, assigning a new control to one of these fields moves any Handles-bound
    ''' handlers to that new instance.
    ''' </summary>
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents topscroll As DevComponents.DotNetBar.ButtonX
    Friend WithEvents gridtitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents bottomscroll As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' This is a DotNetBar numeric editor that holds a Double value.
    ''' </summary>
    Friend WithEvents oddstext As DevComponents.Editors.DoubleInput
    Friend WithEvents profilelist As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents mastersystemtext As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx35 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents reportgo As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' It is created with New when the form is constructed, so it starts with no columns or rows.
    ''' </summary>
    Private historytable As New DataTable
    ''' <summary>
    ''' Both arrays stay Nothing until they are assigned, so indexing them before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Private cumulativearray As Double()
    Private cumulativearray2 As Double()
    ''' <summary>
    ''' Unlike the Friend controls, this field is Public, and it is created when the form is
    ''' constructed.
    ''' </summary>
    Public column1 As New DevComponents.DotNetBar.Controls.DataGridViewButtonXColumn
End Class
