' Exports the rows of the `record` grid, read through its DataView source, either to an xlsx
' workbook or to a comma-separated TSM text file. It also shows or hides the jump-to-top and
' jump-to-bottom buttons to match the grid's vertical scrollbar, and passes a copy of the grid's
' rows to the `report` form before showing that form modally. Both exports share
' `SaveFileDialog1`, so each one resets the filter before opening the dialog. Each message goes
' out inside a `Centered_MessageBox` scope created with this form.
Imports System.Runtime.InteropServices
Imports System.IO
Imports LANTAVAN.Constants
Imports OfficeOpenXml

Imports System.IO.File
Imports DevComponents.DotNetBar
Partial Public Class history
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty grid stops here, before any dialog opens, so no empty workbook is ever written.
    ''' </summary>
    Private Sub ButtonX18_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX18.Click


        If record.RowCount = 0 Then
            Using cent As New Centered_MessageBox(Me)
                MessageBox.Show("No Data to Save")
            End Using
            Exit Sub
        End If


        SaveFileDialog1.Filter = "xlsx files (*.xlsx)|*.xlsx"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Using cent As New Centered_MessageBox(Me)
                MessageBox.Show("Save Cancelled")
            End Using
            Exit Sub
        End If

        If SaveFileDialog1.FileName <> "" Then
            Try
                ' Any exception inside the Try goes to the single generic error message, including
                ' a failed cast of the DataSource or a failed SaveAs. The success message is
                ' reached only when SaveAs returns normally.
                Using pck As New OfficeOpenXml.ExcelPackage()
                Dim wb As ExcelWorkbook = pck.Workbook


                ' Add a new worksheet to the package
                Dim regDataSource As System.Data.DataView = record.DataSource


                ' ToTable copies only the rows the view currently exposes, in the view's order, so
                ' a sorted or filtered grid is exported as displayed.
                Dim regDataTable As System.Data.DataTable = regDataSource.ToTable
                Dim ws As ExcelWorksheet = wb.Worksheets.Add("Sheet1")
                ' Passing True writes the column names into row 1 and the data from row 2. For
                ' example, 3 columns and 5 rows fill A1:C6.
                ws.Cells.LoadFromDataTable(regDataTable, True)
                ' Set any additional cell styles
                ws.Cells.Style.Locked = False
                ' Save the Excel package to a file
                Dim excelFile As IO.FileInfo = New IO.FileInfo(SaveFileDialog1.FileName)
                pck.SaveAs(excelFile)
                End Using
                Using cent As New Centered_MessageBox(Me)
                    MessageBox.Show("Bet Record Saved Succesfully !")
                End Using

            Catch ex As Exception
                Using cent As New Centered_MessageBox(Me)
                    MessageBox.Show("There was an error saving the file !")
                End Using
            End Try
        Else
            Using cent As New Centered_MessageBox(Me)
                MessageBox.Show("No File Saved!")
            End Using
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Writes a header line and then one line per view row, with three comma-separated fields.
    ''' </summary>
    Private Sub ButtonX19_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX19.Click


        Dim DV As DataView
        If record.RowCount = 0 Then
            Using cent As New Centered_MessageBox(Me)
                MessageBox.Show("No Data to Save")
            End Using
            Exit Sub
        Else
            DV = record.DataSource
        End If

        SaveFileDialog1.Filter = "TSM files (*.TSM)|*.TSM"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Using cent As New Centered_MessageBox(Me)
                MessageBox.Show("Save Cancelled")
            End Using
            Exit Sub
        End If

        If SaveFileDialog1.FileName <> "" Then
            Try
                ' This StreamWriter constructor creates the chosen file or overwrites an existing
                ' one.
                Using b As New StreamWriter(SaveFileDialog1.FileName)

                ' header: selection, odds, result
                b.Write("Selection")
                b.Write(",")
                b.Write("Odds")
                b.Write(",")
                b.Write("Result")
                b.Write(b.NewLine)

                ' The first field packs three columns together. For Selection "A", Date "D", Race
                ' Dets "R", Odds "3.5" and Result "Won", the line is
                ' A<Spare1>D</Spare1><Spare2>R</Spare2>,3.5,Won.
                For Each drv As DataRowView In DV
                    Dim dr As DataRow
                    dr = drv.Row
                    Dim val As String
                    Dim sp As String
                    Dim price As String
                    val = ""
                    sp = ""
                    price = ""
                    ' A DBNull value becomes an empty string. A column name that is absent from
                    ' the table throws, which lands in the Catch and shows "Unable To Save File."
                    If Not Convert.IsDBNull(dr("Selection")) Then val = dr("Selection").ToString
                    If Not Convert.IsDBNull(dr("Date")) Then sp = dr("Date").ToString
                    If Not Convert.IsDBNull(dr("Race Dets")) Then price = dr("Race Dets").ToString
                    Dim res As String = ""
                    res = val & "<Spare1>" & sp & "</Spare1>"
                    res = res & "<Spare2>" & price & "</Spare2>"
                    b.Write(res)
                    b.Write(",")

                    If Not Convert.IsDBNull(dr("Odds")) Then
                        val = dr("Odds").ToString
                        b.Write(val)
                    Else
                        b.Write("")
                    End If

                    b.Write(",")

                    If Not Convert.IsDBNull(dr("Result")) Then
                        val = dr("Result").ToString
                        b.Write(val)
                    Else
                        b.Write("")
                    End If
                    b.Write(b.NewLine)
                Next

                b.Close()
                End Using
                Using cent As New Centered_MessageBox(Me)
                    MessageBox.Show("Bet Record Saved Succesfully !")
                End Using

            Catch ex As Exception
                Using cent As New Centered_MessageBox(Me)
                    MessageBox.Show("Unable To Save File.")
                End Using
            End Try


        Else
            Using cent As New Centered_MessageBox(Me)
                MessageBox.Show("No File Saved!")
            End Using
            Exit Sub
        End If
    End Sub

    Private Sub record_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles record.VisibleChanged
        setscroll()
    End Sub
    ''' <summary>
    ''' Looks among the grid's child controls for its VScrollBar, and both buttons copy that bar's
    ''' visibility. If no VScrollBar child is found, the buttons keep their current state.
    ''' </summary>
    Public Sub setscroll()
        For Each ctrl As Control In record.Controls
            If TypeOf ctrl Is VScrollBar Then
                If ctrl.Visible = True Then
                    topscroll.Visible = True
                    bottomscroll.Visible = True
                Else
                    topscroll.Visible = False
                    bottomscroll.Visible = False
                End If
            End If
        Next
    End Sub

    Private Sub topscroll_Click(sender As System.Object, e As System.EventArgs) Handles topscroll.Click
        Try
            ' Item takes (column, row), so this selects the first cell. On an empty grid the
            ' lookup throws and the exception is ignored.
            record.CurrentCell = record.Item(0, 0)
        Catch

        End Try

    End Sub

    Private Sub bottomscroll_Click(sender As System.Object, e As System.EventArgs) Handles bottomscroll.Click
        Try
            ' The last index is Count - 1. With zero rows this becomes -1, which throws and is
            ' ignored.
            Dim num As Integer = record.Rows.Count
            record.CurrentCell = record.Item(0, num - 1)
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Although it is named for ButtonX24, this handler is wired to `reportgo.Click`. setuprecord2
    ''' is called before updaterec2 receives a detached copy of the view's rows.
    ''' </summary>
    Private Sub ButtonX24_Click(sender As System.Object, e As EventArgs) Handles reportgo.Click
        Try
            Dim DV As DataTable

            DV = CType(record.DataSource, DataView).ToTable
            report.setuprecord2()
            report.updaterec2(DV)
        Catch ex As Exception
            ' A failure while preparing the report is only logged. The dialog below still opens,
            ' whether or not its data was loaded.
            logging.savelog("Error generating Breakdown Screen - " & ex.Message)
        End Try


        report.ShowDialog()
    End Sub


End Class
