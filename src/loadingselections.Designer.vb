<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class loadingselections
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(loadingselections))
        Me.bar = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.SuspendLayout
        '
        'bar
        '
        Me.bar.BackColor = System.Drawing.Color.White
        Me.bar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.bar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bar.Location = New System.Drawing.Point(0, 0)
        Me.bar.Margin = New System.Windows.Forms.Padding(5)
        Me.bar.Maximum = 8
        Me.bar.Name = "bar"
        Me.bar.Size = New System.Drawing.Size(384, 36)
        Me.bar.Style = CType(2, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.bar.TabIndex = 0
        Me.bar.Text = "ProgressBarX1"
        Me.bar.Value = 1
        '
        'loadingselections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 36)
        Me.ControlBox = false
        Me.Controls.Add(Me.bar)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "loadingselections"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Loading Tipster Selections......."
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents bar As DevComponents.DotNetBar.Controls.ProgressBarX
End Class
