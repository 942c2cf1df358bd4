' Declares the controls of a Windows Forms window: layout tables, panels, labels, buttons, check
' boxes, combo boxes, numeric editors, a switch button, metro tiles, separator lines, tab panels
' and a save-file dialog. Most come from the DevComponents DotNetBar toolkit, the rest from
' standard WinForms. Every control field is Friend WithEvents, so handlers that name a field in a
' Handles clause follow whatever instance the field holds. The class ends with four private
' fields: two Booleans, a String and a Color, which nothing here reads or writes.
Imports System.Net.WebRequestMethods
Imports System.Security.Cryptography
Imports BettingAssistantCom
Imports BettingAssistantBetdaqCom
Imports System.Math
Imports System.Diagnostics.Eventing.Reader
Imports System.Data.SqlTypes
Imports System.Data.SQLite
Imports Microsoft.AspNet.SignalR.Client
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Data.Common
Imports Newtonsoft.Json
Imports DevComponents.DotNetBar.SuperGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class universal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, assigning a new instance detaches Handles-clause handlers from the old
    ''' control and attaches them to the new one. Assigning Nothing leaves them attached to no
    ''' control. Friend access exposes the field to any code in the same assembly, not just this
    ''' form.
    ''' </summary>
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx5 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cumtext As DevComponents.DotNetBar.LabelX
    Friend WithEvents striketext As DevComponents.DotNetBar.LabelX
    Friend WithEvents betstext As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nextl As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents seriesnumbertext As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gridtitle As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx4 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx6 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx7 As DevComponents.DotNetBar.PanelEx
    ''' <summary>
    ''' A SaveFileDialog only returns the chosen path when shown; creating or writing the file is
    ''' left to whoever reads FileName after a successful ShowDialog result.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents xyzodds As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents xyznormal As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents xyzlabel2 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' xyzodds2 and xyzodds1 are DoubleInput editors, so their values are Doubles and not free text
    ''' that would need parsing.
    ''' </summary>
    Friend WithEvents xyzodds2 As DevComponents.Editors.DoubleInput
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents xyzoddsdo1 As System.Windows.Forms.ComboBox
    Friend WithEvents xyzoddsdo2 As System.Windows.Forms.ComboBox
    Friend WithEvents xyzoddsdo3 As System.Windows.Forms.ComboBox
    Friend WithEvents xyzodds1 As DevComponents.Editors.DoubleInput
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents xyzoddsdolose As System.Windows.Forms.ComboBox
    Friend WithEvents xyzlabel1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents iflose As System.Windows.Forms.ComboBox
    Friend WithEvents ifwin As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents currentplanbutton As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents systemsessionstarttext As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx10 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents systemsessionnumbertext As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents systemsessionstriketext As DevComponents.DotNetBar.LabelX
    Friend WithEvents systemsessioncounttext As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx29 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx30 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' MetroTileItem5 through 7 derive from DotNetBar's BaseItem rather than Control, so they
    ''' appear only when hosted in an item container, not when placed on the form directly.
    ''' </summary>
    Friend WithEvents MetroTileItem5 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem6 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem7 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Line5 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Line11 As DevComponents.DotNetBar.Controls.Line
    ''' <summary>
    ''' SuperTabControlPanel4 is the content area and SuperTabItem4 the tab header. DotNetBar shows
    ''' the panel when the tab is selected, through the item's attached control.
    ''' </summary>
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents PanelEx33 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx34 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Line22 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents resumepanel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents resumearchive As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents resumeupdate As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' resumecheck is a SwitchButton, an on/off toggle whose state is a Boolean value rather than
    ''' the three-state check of a CheckBoxX.
    ''' </summary>
    Friend WithEvents resumecheck As DevComponents.DotNetBar.Controls.SwitchButton
    Friend WithEvents PanelEx37 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx36 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx35 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX19 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents backlabel As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' grusshours and grussminutes are IntegerInput editors, so both hold whole numbers. Any
    ''' minimum or maximum comes from properties set on the controls, not from these declarations.
    ''' </summary>
    Friend WithEvents grusshours As DevComponents.Editors.IntegerInput
    Friend WithEvents grussminutes As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx38 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX20 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel23 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents usemaxstakeback As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents usemaxstakelay As DevComponents.DotNetBar.Controls.CheckBoxX
    ''' <summary>
    ''' maxstakelay and maxstakeback are Double editors declared next to the usemaxstakeback and
    ''' usemaxstakelay check boxes. The declarations themselves create no link between an editor and
    ''' its box.
    ''' </summary>
    Friend WithEvents maxstakelay As DevComponents.Editors.DoubleInput
    Friend WithEvents maxstakeback As DevComponents.Editors.DoubleInput
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Line17 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PanelEx39 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX21 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents includecancelc As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents PanelEx40 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX22 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Line18 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents PanelEx12 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX4 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents resumeupdateprofit As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents systemsessionlosingrow As DevComponents.DotNetBar.LabelX
    Friend WithEvents systemsessionwinningrow As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel25 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' The seven day check boxes are declared in the order 6, 5, 4, 3, 2, 1 and then 7. Field order
    ''' has no effect on position or tab order; those come from the properties and parent set on
    ''' each control.
    ''' </summary>
    Friend WithEvents day6c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents day5c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents day4c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents day3c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents day2c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents day1c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents day7c As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents usesplitquickresult As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Line20 As DevComponents.DotNetBar.Controls.Line

    ''' <summary>
    ''' firstload is a Private Boolean, so it is False until something assigns it.
    ''' </summary>
    Private firstload As Boolean
    ''' <summary>
    ''' xcol is a String field with no initializer, so it holds Nothing rather than an empty string
    ''' until assigned. Code that reads it before assignment must allow for Nothing.
    ''' </summary>
    Private xcol As String
    ''' <summary>
    ''' w is a Color structure field, so until assigned it holds Color.Empty, whose IsEmpty property
    ''' is True. Painting with it unassigned gives a fully transparent colour.
    ''' </summary>
    Private w As Color

    ''' <summary>
    ''' missout is a Private Boolean and, like firstload, starts as False until assigned.
    ''' </summary>
    Private missout As Boolean
End Class
