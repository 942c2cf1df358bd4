<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class racelistremoveraces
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
        Me.info = New System.Windows.Forms.Label()
        Me.okbutton = New System.Windows.Forms.Button()
        Me.cancelbutton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'info
        '
        Me.info.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.info.Location = New System.Drawing.Point(8, 8)
        Me.info.Name = "info"
        Me.info.Size = New System.Drawing.Size(304, 60)
        Me.info.TabIndex = 0
        '
        'okbutton
        '
        Me.okbutton.Location = New System.Drawing.Point(8, 76)
        Me.okbutton.Name = "okbutton"
        Me.okbutton.Size = New System.Drawing.Size(148, 26)
        Me.okbutton.TabIndex = 1
        Me.okbutton.Text = "Remove Race"
        '
        'cancelbutton
        '
        Me.cancelbutton.Location = New System.Drawing.Point(164, 76)
        Me.cancelbutton.Name = "cancelbutton"
        Me.cancelbutton.Size = New System.Drawing.Size(148, 26)
        Me.cancelbutton.TabIndex = 2
        Me.cancelbutton.Text = "Cancel"
        '
        'racelistremoveraces
        '
        Me.CancelButton = Me.cancelbutton
        Me.ClientSize = New System.Drawing.Size(320, 110)
        Me.Controls.Add(Me.info)
        Me.Controls.Add(Me.okbutton)
        Me.Controls.Add(Me.cancelbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "racelistremoveraces"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Remove Race"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents info As System.Windows.Forms.Label
    Friend WithEvents okbutton As System.Windows.Forms.Button
    Friend WithEvents cancelbutton As System.Windows.Forms.Button
End Class
