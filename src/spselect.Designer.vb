<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class spselect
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
        Me.planlist = New System.Windows.Forms.ListBox()
        Me.okbutton = New System.Windows.Forms.Button()
        Me.cancelbutton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'planlist
        '
        Me.planlist.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.planlist.FormattingEnabled = True
        Me.planlist.IntegralHeight = False
        Me.planlist.Location = New System.Drawing.Point(8, 8)
        Me.planlist.Name = "planlist"
        Me.planlist.Size = New System.Drawing.Size(204, 300)
        Me.planlist.TabIndex = 0
        '
        'okbutton
        '
        Me.okbutton.Location = New System.Drawing.Point(8, 316)
        Me.okbutton.Name = "okbutton"
        Me.okbutton.Size = New System.Drawing.Size(98, 26)
        Me.okbutton.TabIndex = 1
        Me.okbutton.Text = "OK"
        '
        'cancelbutton
        '
        Me.cancelbutton.Location = New System.Drawing.Point(114, 316)
        Me.cancelbutton.Name = "cancelbutton"
        Me.cancelbutton.Size = New System.Drawing.Size(98, 26)
        Me.cancelbutton.TabIndex = 2
        Me.cancelbutton.Text = "Cancel"
        '
        'spselect
        '
        Me.AcceptButton = Me.okbutton
        Me.CancelButton = Me.cancelbutton
        Me.ClientSize = New System.Drawing.Size(220, 350)
        Me.Controls.Add(Me.planlist)
        Me.Controls.Add(Me.okbutton)
        Me.Controls.Add(Me.cancelbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "spselect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Select Staking Plan"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents planlist As System.Windows.Forms.ListBox
    Friend WithEvents okbutton As System.Windows.Forms.Button
    Friend WithEvents cancelbutton As System.Windows.Forms.Button
End Class
