<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class racelistbuilder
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
        Me.marketlist = New System.Windows.Forms.CheckedListBox()
        Me.okbutton = New System.Windows.Forms.Button()
        Me.cancelbutton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'marketlist
        '
        Me.marketlist.CheckOnClick = True
        Me.marketlist.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.marketlist.FormattingEnabled = True
        Me.marketlist.IntegralHeight = False
        Me.marketlist.Items.AddRange(New Object() {"All UK Markets (Horse Racing)", "All IRE Markets (Horse Racing)", "All USA Markets (Horse Racing)", "All AUS Markets (Horse Racing)", "All NZL Markets (Horse Racing)", "All FRA Markets (Horse Racing)", "All GER Markets (Horse Racing)", "All RSA Markets (Horse Racing)", "All UAE Markets (Horse Racing)", "All SIN Markets (Horse Racing)", "All SWE Markets (Horse Racing)", "Display UK Greyhound F/C Before UK Win", "All UK Markets (F/C Greyhound) RPGTV Only", "All UK Markets (F/C Greyhound) SIS Only", "All UK Markets (F/C Greyhound) TRP Only", "All UK Markets (F/C Greyhound) PGR Only", "All UK Markets (Greyhound) RPGTV Only", "All UK Markets (Greyhound) SIS Only", "All UK Markets (Greyhound) TRP Only", "All UK Markets (Greyhound) PGR Only", "All AUS Markets (Greyhound)", "All NZL Markets (Greyhound)", "All Soccer Matches (All Match Odds Only)", "All Soccer Matches (All Both Teams To Score)", "All Soccer Matches (All Over/Under 1.5 Goals)", "All Soccer Matches (All Over/Under 2.5 Goals)", "All Tennis Matches (All Match Odds Only)"})
        Me.marketlist.Location = New System.Drawing.Point(8, 8)
        Me.marketlist.Name = "marketlist"
        Me.marketlist.Size = New System.Drawing.Size(364, 420)
        Me.marketlist.TabIndex = 0
        '
        'okbutton
        '
        Me.okbutton.Location = New System.Drawing.Point(8, 436)
        Me.okbutton.Name = "okbutton"
        Me.okbutton.Size = New System.Drawing.Size(178, 26)
        Me.okbutton.TabIndex = 1
        Me.okbutton.Text = "Save Race List Markets"
        '
        'cancelbutton
        '
        Me.cancelbutton.Location = New System.Drawing.Point(194, 436)
        Me.cancelbutton.Name = "cancelbutton"
        Me.cancelbutton.Size = New System.Drawing.Size(178, 26)
        Me.cancelbutton.TabIndex = 2
        Me.cancelbutton.Text = "Cancel"
        '
        'racelistbuilder
        '
        Me.CancelButton = Me.cancelbutton
        Me.ClientSize = New System.Drawing.Size(380, 470)
        Me.Controls.Add(Me.marketlist)
        Me.Controls.Add(Me.okbutton)
        Me.Controls.Add(Me.cancelbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "racelistbuilder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Race List Builder"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents marketlist As System.Windows.Forms.CheckedListBox
    Friend WithEvents okbutton As System.Windows.Forms.Button
    Friend WithEvents cancelbutton As System.Windows.Forms.Button
End Class
