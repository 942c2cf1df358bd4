<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class pastehelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.info = New System.Windows.Forms.Label()
        Me.ButtonX1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'info
        '
        Me.info.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info.Location = New System.Drawing.Point(12, 12)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(576, 150)
        Me.info.TabIndex = 0
        Me.info.Text = "Paste Conditions from Excel" & vbCrLf & vbCrLf &
            "Copy the cells in Excel, then press Paste. Each row gives one condition:" & vbCrLf &
            "    Column A - the selection or condition" & vbCrLf &
            "    Column B - the stake (1 when left out)" & vbCrLf &
            "    Column C - the maximum bet (1000 when left out)" & vbCrLf & vbCrLf &
            "Conditions are stored in upper case. A condition already in the list keeps its stake and maximum bet."
        '
        'ButtonX1
        '
        Me.ButtonX1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonX1.Location = New System.Drawing.Point(488, 170)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(100, 30)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "OK"
        '
        'pastehelp
        '
        Me.AcceptButton = Me.ButtonX1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(600, 212)
        Me.Controls.Add(Me.info)
        Me.Controls.Add(Me.ButtonX1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pastehelp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Paste Help"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents ButtonX1 As System.Windows.Forms.Button
End Class
