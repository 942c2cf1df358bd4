<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class linkselect
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.systemlist = New System.Windows.Forms.ListBox()
        Me.okbutton = New System.Windows.Forms.Button()
        Me.cancelbutton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'systemlist
        '
        Me.systemlist.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.systemlist.FormattingEnabled = True
        Me.systemlist.IntegralHeight = False
        Me.systemlist.Location = New System.Drawing.Point(8, 8)
        Me.systemlist.Name = "systemlist"
        Me.systemlist.Size = New System.Drawing.Size(204, 150)
        Me.systemlist.TabIndex = 0
        '
        'okbutton
        '
        Me.okbutton.Location = New System.Drawing.Point(8, 166)
        Me.okbutton.Name = "okbutton"
        Me.okbutton.Size = New System.Drawing.Size(98, 26)
        Me.okbutton.TabIndex = 1
        Me.okbutton.Text = "OK"
        '
        'cancelbutton
        '
        Me.cancelbutton.Location = New System.Drawing.Point(114, 166)
        Me.cancelbutton.Name = "cancelbutton"
        Me.cancelbutton.Size = New System.Drawing.Size(98, 26)
        Me.cancelbutton.TabIndex = 2
        Me.cancelbutton.Text = "Cancel"
        '
        'linkselect
        '
        Me.AcceptButton = Me.okbutton
        Me.CancelButton = Me.cancelbutton
        Me.ClientSize = New System.Drawing.Size(220, 200)
        Me.Controls.Add(Me.systemlist)
        Me.Controls.Add(Me.okbutton)
        Me.Controls.Add(Me.cancelbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "linkselect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Link System To"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents systemlist As System.Windows.Forms.ListBox
    Friend WithEvents okbutton As System.Windows.Forms.Button
    Friend WithEvents cancelbutton As System.Windows.Forms.Button
End Class
