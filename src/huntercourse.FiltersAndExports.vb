' Filters a table of grouped back-test results, shows it in a grid, and exports or copies what the
' grid shows. Data goes from temptableback into a DataView whose RowFilter comes from the filter
' inputs, and that view becomes resultsgrid.DataSource. The Excel and CSV exports and the
' clipboard copy read that view or the grid back, so they output only the rows that passed the
' filter. The combo and ButtonX1 both call runupdates and then runfilters, in that order. The
' Profit column is drawn as a bar scaled against highestprofit and lowestprofit, and firstrun
' turns off combo handling while it is True.
Imports DevComponents.DotNetBar
Imports OfficeOpenXml

Partial Public Class huntercourse
    Inherits System.Windows.Forms.Form

    Friend WithEvents resultsgrid As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents combo As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents export As DevComponents.DotNetBar.PanelEx
    Friend WithEvents info As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx15 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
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
    Friend WithEvents ComboItem15 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem16 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem17 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem18 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem19 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem20 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem21 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem22 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem26 As DevComponents.Editors.ComboItem
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comm As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx17 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx18 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents maxprofitv As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents maxstrikev As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents minstrikev As DevComponents.Editors.DoubleInput
    Friend WithEvents minbetsv As DevComponents.Editors.IntegerInput
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents minprofitv As DevComponents.Editors.IntegerInput
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nobets As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Scale for positive Profit bars: a row whose Profit equals this value fills the whole
    ''' positive bar.
    ''' </summary>
    Dim highestprofit As Double
    ''' <summary>
    ''' Scale for negative Profit bars, used only when it is below zero; a row equal to it fills the
    ''' whole negative area.
    ''' </summary>
    Dim lowestprofit As Double
    ''' <summary>
    ''' While True, combo selection changes are ignored, so no panels change and no refresh runs.
    ''' </summary>
    Dim firstrun As Boolean
    Dim courselist As New List(Of String)
    ''' <summary>
    ''' Source table for runfilters; if it has no Bets column, every row is shown unfiltered.
    ''' </summary>
    Dim temptableback As New DataTable

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the groups of temptableback whose Bets, StrikeRate and Profit lie within the filter
    ''' boxes, and their number in nobets.
    ''' </summary>
    Public Sub runfilters()
        ' The view filters without changing the table, and the grid, both exports and the
        ' clipboard copy all read this view.
        Dim dv As New DataView(temptableback)
        ' Filters only when the expected columns exist; a table without Bets is bound as is and
        ' all its rows are counted.
        If temptableback.Columns.Contains("Bets") Then
            ' Invariant culture keeps a dot as the decimal mark, which RowFilter syntax needs; a
            ' comma culture would turn 0.5 into "0,5" and break the expression.
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            ' All bounds are inclusive, e.g. "Bets >= 3 AND StrikeRate >= 0.2 AND StrikeRate <= 1
            ' AND Profit >= -50 AND Profit <= 100".
            dv.RowFilter = "Bets >= " & minbetsv.Value.ToString(inv) &
                " AND StrikeRate >= " & minstrikev.Value.ToString(inv) & " AND StrikeRate <= " & maxstrikev.Value.ToString(inv) &
                " AND Profit >= " & minprofitv.Value.ToString(inv) & " AND Profit <= " & maxprofitv.Value.ToString(inv)
        End If
        resultsgrid.DataSource = dv
        ' dv.Count counts only rows that pass the filter, and VB converts it to text.
        nobets.Text = dv.Count
    End Sub

    ''' <summary>
    ''' Draws each Profit cell as a bar from a zero point a quarter of the way into the cell,
    ''' growing right for gains and left for losses, and colours ROI text by its sign.
    ''' </summary>
    Private Sub resultsgrid_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles resultsgrid.CellPainting

        ' RowIndex > -1 leaves header cells to default painting.
        If e.ColumnIndex = resultsgrid.Columns("Profit").Index And e.RowIndex > -1 Then

            Dim value As Double = e.Value
            Dim rect As Rectangle = New Rectangle(e.CellBounds.X,
                         e.CellBounds.Y,
                         e.CellBounds.Width,
                         e.CellBounds.Height)

            ' True also paints the selection background, so the bar is drawn over the normal cell
            ' look.
            e.PaintBackground(rect, True)

            Dim Brush1 As Brush = New SolidBrush(Color.White)
            Dim Brush2 As Brush = New SolidBrush(Color.Black)


            ' Prevents division by zero; with 0.01 as the scale, any positive value makes a very
            ' wide bar.
            If highestprofit = 0 Then highestprofit = 0.01
            ' Value as a percentage of the highest profit: highest 200 and value 50 give 25.
            Dim width As Integer = (100 / highestprofit) * value

            Dim lowestWidth As Integer = 0
            ' Both numbers are negative, so the percentage is positive: lowest -80 and value -20
            ' give 25. If lowestprofit is not negative, it stays 0 and loss bars have no width.
            If lowestprofit < 0 Then lowestWidth = (100 / lowestprofit) * value

            ' Zero point at a quarter of the cell: a width of 98 gives (98 + 2) / 4 = 25, and the
            ' positive maximum on the next line is 75.
            Dim centrewidth As Integer = Convert.ToInt32(((e.CellBounds.Width) + 2) / 4)
            Dim ProgBarMaxwidth As Integer = Convert.ToInt32(((e.CellBounds.Width) + 2) / 4) * 3


            Dim LbarWidth As Integer = 0

            If value >= 0 Then

                ' Positive length: 75 / 100 * 25 = 18.75, which Integer assignment rounds to 19
                ' pixels.
                LbarWidth = ProgBarMaxwidth / 100 * width

                Using gradBrush As New Drawing2D.LinearGradientBrush(ClientRectangle, Color.White, Color.LimeGreen, Drawing2D.LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(gradBrush,
                                             e.CellBounds.X + centrewidth,
                                             e.CellBounds.Y + 2,
                                             LbarWidth,
                                             e.CellBounds.Height - 4)
                End Using

            Else

                ' Negative length within the first quarter: 25 / 100 * 25 = 6.25, which rounds to
                ' 6. The bar then starts at X + 19 so that it ends at the zero point.
                LbarWidth = centrewidth / 100 * lowestWidth
                Dim Lcenterwidth As Integer = centrewidth - LbarWidth

                Using gradBrush As New Drawing2D.LinearGradientBrush(ClientRectangle, Color.Red, Color.White, Drawing2D.LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(gradBrush,
                                             e.CellBounds.X + Lcenterwidth,
                                             e.CellBounds.Y + 2,
                                             LbarWidth,
                                             e.CellBounds.Height - 4)
                End Using

            End If
            'drawing progbar text
            e.Graphics.DrawString(value.ToString, e.CellStyle.Font, Brush2, e.CellBounds.X + (e.CellBounds.Width / 2) - 5, e.CellBounds.Y + 2)
            ' The brushes are created for each painted cell and released here; only Brush2 is
            ' used, for the text.
            Brush1.Dispose()
            Brush2.Dispose()

            ' Stops the grid's default painting, which would otherwise draw over the bar and text.
            e.Handled = True

        ElseIf e.ColumnIndex = resultsgrid.Columns("ROI").Index And e.RowIndex > -1 Then
            ' Only numeric ROI values are coloured, and zero counts as a loss.
            If IsNumeric(e.Value) Then

                If e.Value > 0 Then
                    e.CellStyle.ForeColor = Color.DarkGreen
                Else
                    e.CellStyle.ForeColor = Color.DarkRed
                End If

            End If

        End If
        ' Runs for every cell painted, not just Profit or ROI, so the grid is left without a
        ' current cell after each paint.
        resultsgrid.CurrentCell = Nothing

    End Sub

    ''' <summary>
    ''' Writes the grid's filtered rows to an .xlsx file through EPPlus, with column names as the
    ''' first row.
    ''' </summary>
    Private Sub ButtonX18_Click(sender As Object, e As System.EventArgs) Handles ButtonX18.Click
        'save as excel
        If resultsgrid.RowCount = 0 Then
            MessageBox.Show("No Data to Save")
            Exit Sub
        End If
        SaveFileDialog1.Filter = "xlsx files (*.xlsx)|*.xlsx"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        Else
            If SaveFileDialog1.FileName <> "" Then
                'filename is path and filename
                Try


                    Using pck As ExcelPackage = New ExcelPackage()
                    Dim wb As ExcelWorkbook = pck.Workbook
                    Dim ws As ExcelWorksheet

                    Dim dv As DataView = New DataView()
                    ' Casting DataSource assumes runfilters has bound a DataView; ToTable copies
                    ' only the visible rows, in view order.
                    dv = resultsgrid.DataSource

                    Dim tempdt As DataTable = New DataTable
                    tempdt = dv.ToTable

                    ws = wb.Worksheets.Add("Sheet1")
                    ws.Cells.LoadFromDataTable(tempdt, True)
                    ' Clears cell locking for the whole sheet.
                    ws.Cells.Style.Locked = False


                    ' Any failure while building or saving the package lands in the Catch and
                    ' shows one generic message.
                    Dim fi As New IO.FileInfo(SaveFileDialog1.FileName)
                    pck.SaveAs(fi)
                    End Using

                    MessageBox.Show("Back Test Data Saved Succesfully !")


                Catch ex As Exception
                    MessageBox.Show("There was an error saving the file !")
                End Try
            Else
                MessageBox.Show("No File Saved!")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the filtered rows as text, using the current culture's list separator so a
    ''' spreadsheet in the same culture splits the columns.
    ''' </summary>
    Private Sub ButtonX15_Click(sender As Object, e As System.EventArgs) Handles ButtonX15.Click

        'save as csv
        If resultsgrid.RowCount = 0 Then
            MessageBox.Show("No Data To Export")
            Exit Sub
        End If

        Dim dv As DataView = New DataView()
        dv = resultsgrid.DataSource

        Dim tempdt As DataTable = New DataTable
        tempdt = dv.ToTable

        ' Examples: a comma in many English cultures, and a semicolon where the comma is the
        ' decimal mark.
        Dim separator As String = System.Globalization.CultureInfo.CurrentCulture.TextInfo.ListSeparator

        SaveFileDialog1.Filter = "CSV files (*.CSV)|*.CSV"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("Save Cancelled")
            Exit Sub
        Else
            If SaveFileDialog1.FileName <> "" Then

                Dim sw As IO.StreamWriter = Nothing
                Try
                    ' Only opening the writer is inside Try; on an IOException nothing is written
                    ' and the handler returns.
                    sw = New IO.StreamWriter(SaveFileDialog1.FileName)
                Catch ex As IO.IOException
                    MessageBox.Show("There was an error saving the file !")
                    Exit Sub
                End Try
                ' A separator follows every header and every field, so each line ends with a
                ' trailing separator.
                For Each Col As DataColumn In tempdt.Columns

                    sw.Write(Col.ColumnName)
                    sw.Write(separator)

                Next
                sw.Write(sw.NewLine)
                For Each Row As DataRow In tempdt.Rows
                    Dim c As Integer = Row.ItemArray.Count
                    Dim i As Integer = 0
                    For i = 0 To c - 1

                        ' DBNull fields come out empty, and the separator that follows keeps the
                        ' columns aligned.
                        If Not Convert.IsDBNull(Row(i)) Then
                            sw.Write(csvfield(Row(i).ToString(), separator))
                        Else
                            sw.Write("")
                        End If

                        sw.Write(separator)
                    Next
                    sw.Write(sw.NewLine)
                Next

                ' Closing flushes and releases the file before Process.Start opens it with its
                ' associated program.
                sw.Close()
                MessageBox.Show("Back Test Data Saved Succesfully !")
                Try
                    Process.Start(SaveFileDialog1.FileName)
                    Me.WindowState = FormWindowState.Minimized
                Catch
                    MessageBox.Show("Unable To Save File.")
                End Try

            Else
                MessageBox.Show("No File Saved!")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Shows the export panel for indices 0 to 6 and 19, and the info panel only for 19, then
    ''' refreshes.
    ''' </summary>
    Private Sub ComboBoxEx1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo.SelectedIndexChanged

        If firstrun = True Then
            Exit Sub
        End If

        If combo.SelectedIndex = 0 Or combo.SelectedIndex = 1 Or combo.SelectedIndex = 2 Or combo.SelectedIndex = 3 Or combo.SelectedIndex = 4 Or combo.SelectedIndex = 5 Or combo.SelectedIndex = 6 Or combo.SelectedIndex = 19 Then
            export.Visible = True
        Else
            export.Visible = False
        End If

        If combo.SelectedIndex = 19 Then
            info.Visible = True
        Else
            info.Visible = False
        End If

        ' runupdates comes first, so runfilters works on whatever table it leaves.
        runupdates()
        runfilters()

    End Sub

    ''' <summary>
    ''' Same refresh as a combo change, without changing panel visibility.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As System.EventArgs) Handles ButtonX1.Click
        runupdates()
        runfilters()
    End Sub


    ''' <summary>
    ''' Joins the first-column values of all grid rows with commas and no trailing comma, e.g. rows
    ''' A, B and C give "A,B,C".
    ''' </summary>
    Private Sub ButtonX11_Click(sender As Object, e As System.EventArgs) Handles ButtonX11.Click
        Try
            Dim holddata As String = ""
            For lp = 0 To resultsgrid.Rows.Count - 1
                holddata &= resultsgrid.Rows(lp).Cells(0).Value
                If lp <> resultsgrid.Rows.Count - 1 Then
                    holddata &= ","
                End If
            Next
            ' An empty result, such as a grid with no rows, shows a toast instead of overwriting
            ' the clipboard.
            If holddata = "" Then
                ToastNotification.Show(Me, "No Data to add to Clipboard.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.BottomCenter)
            Else
                Clipboard.SetText(holddata)
                ToastNotification.Show(Me, "Data Added to Clipboard.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.BottomCenter)
            End If
        Catch ex As Exception
            ToastNotification.Show(Me, "Error when trying to copy the data to clipboard.", Nothing, 3000, eToastGlowColor.Blue, eToastPosition.BottomCenter)
        End Try

    End Sub

End Class
