' Checks whether a file can be opened with an exclusive read/write lock, and mirrors the
' visibility of systembetsgrid's vertical scroll bar onto topscroll and bottomscroll.
Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports ZedGraph
Imports System.Drawing.Drawing2D
Imports Newtonsoft.Json.Linq
Imports DevComponents.DotNetBar

Partial Public Class universal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception while opening an existing file, such as another process holding it, yields
    ''' True; a missing file yields False.
    ''' </summary>
    Public Function FileInUse(ByVal sFile As String) As Boolean
        If (File.Exists(sFile)) Then
            Try
                Dim f As Short = CShort(FreeFile())
                FileOpen(f, sFile, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite) ' open file for read/write lockout
                FileClose(f)
            Catch
                Return True
            End Try
        End If
        Return False
    End Function

    Private Sub systembetsgrid_VisibleChanged(sender As Object, e As EventArgs) Handles systembetsgrid.VisibleChanged
        setcolumnwidths()

        setscroll()

    End Sub

    Public Sub setscroll()
        ' Only a VScrollBar child counts; if the grid has none, topscroll and bottomscroll keep
        ' their current visibility.
        For Each ctl2 As Control In systembetsgrid.Controls
            If TypeOf ctl2 Is VScrollBar Then
                If ctl2.Visible = True Then
                    topscroll.Visible = True
                    bottomscroll.Visible = True
                Else
                    topscroll.Visible = False

                    bottomscroll.Visible = False
                End If
            End If
        Next
    End Sub


End Class
