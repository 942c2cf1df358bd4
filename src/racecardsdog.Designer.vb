<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class racecardsdog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.racelabel = New System.Windows.Forms.Label()
        Me.racelist = New System.Windows.Forms.ComboBox()
        Me.cardpanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.toppanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'toppanel
        '
        Me.toppanel.Controls.Add(Me.racelist)
        Me.toppanel.Controls.Add(Me.racelabel)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1010, 34)
        Me.toppanel.TabIndex = 0
        '
        'racelabel
        '
        Me.racelabel.AutoSize = True
        Me.racelabel.Location = New System.Drawing.Point(9, 10)
        Me.racelabel.Name = "racelabel"
        Me.racelabel.Size = New System.Drawing.Size(39, 13)
        Me.racelabel.TabIndex = 0
        Me.racelabel.Text = "Race :"
        '
        'racelist
        '
        Me.racelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.racelist.Location = New System.Drawing.Point(54, 6)
        Me.racelist.Name = "racelist"
        Me.racelist.Size = New System.Drawing.Size(260, 21)
        Me.racelist.TabIndex = 1
        '
        'cardpanel
        '
        Me.cardpanel.AutoScroll = True
        Me.cardpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cardpanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.cardpanel.Location = New System.Drawing.Point(0, 34)
        Me.cardpanel.Name = "cardpanel"
        Me.cardpanel.Size = New System.Drawing.Size(1010, 566)
        Me.cardpanel.TabIndex = 2
        Me.cardpanel.WrapContents = False
        Me.SuspendLayout()
        '
        'racecardsdog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1010, 600)
        Me.Controls.Add(Me.cardpanel)
        Me.Controls.Add(Me.toppanel)
        Me.Name = "racecardsdog"
        Me.Text = "Greyhound Race Cards"
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents racelabel As System.Windows.Forms.Label
    Friend WithEvents racelist As System.Windows.Forms.ComboBox
    Friend WithEvents cardpanel As System.Windows.Forms.FlowLayoutPanel

End Class
