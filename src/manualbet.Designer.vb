<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class manualbet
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
        Me.systembox = New System.Windows.Forms.ComboBox()
        Me.racebox = New System.Windows.Forms.TextBox()
        Me.selectionbox = New System.Windows.Forms.TextBox()
        Me.oddsbox = New DevComponents.Editors.DoubleInput()
        Me.stakebox = New DevComponents.Editors.DoubleInput()
        Me.typebox = New System.Windows.Forms.ComboBox()
        Me.marketbox = New System.Windows.Forms.ComboBox()
        Me.resultbox = New System.Windows.Forms.ComboBox()
        Me.addbutton = New System.Windows.Forms.Button()
        Me.cancelbutton = New System.Windows.Forms.Button()
        CType(Me.oddsbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stakebox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Dim names() As String = {"System :", "Race Details :", "Selection :", "Odds :", "Stake :", "Back / Lay :", "Market :", "Result :"}
        Dim inputs() As System.Windows.Forms.Control = {Me.systembox, Me.racebox, Me.selectionbox, Me.oddsbox, Me.stakebox, Me.typebox, Me.marketbox, Me.resultbox}
        For i As Integer = 0 To 7
            Dim label As New System.Windows.Forms.Label With {.Text = names(i), .Location = New System.Drawing.Point(10, 14 + i * 30), .Size = New System.Drawing.Size(100, 20)}
            Me.Controls.Add(label)
            inputs(i).Location = New System.Drawing.Point(115, 10 + i * 30)
            inputs(i).Size = New System.Drawing.Size(220, 22)
            inputs(i).TabIndex = i
            Me.Controls.Add(inputs(i))
        Next
        For Each box As System.Windows.Forms.ComboBox In {Me.systembox, Me.typebox, Me.marketbox, Me.resultbox}
            box.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Next
        Me.systembox.Items.AddRange(New Object() {"System1", "System2", "System3", "System4", "System5", "System6", "System7", "System8"})
        Me.typebox.Items.AddRange(New Object() {"BACK", "LAY"})
        Me.marketbox.Items.AddRange(New Object() {"WIN", "PLACE", "EXTRA"})
        Me.resultbox.Items.AddRange(New Object() {"Won", "Lost"})
        Me.oddsbox.DecimalPlaces = 2
        Me.oddsbox.Minimum = New Decimal(New Integer() {101, 0, 0, 131072})
        Me.oddsbox.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.oddsbox.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.stakebox.DecimalPlaces = 2
        Me.stakebox.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.stakebox.MinValue = 0.0R
        '
        'addbutton
        '
        Me.addbutton.Location = New System.Drawing.Point(115, 255)
        Me.addbutton.Name = "addbutton"
        Me.addbutton.Size = New System.Drawing.Size(106, 26)
        Me.addbutton.TabIndex = 8
        Me.addbutton.Text = "Add Bet"
        '
        'cancelbutton
        '
        Me.cancelbutton.Location = New System.Drawing.Point(229, 255)
        Me.cancelbutton.Name = "cancelbutton"
        Me.cancelbutton.Size = New System.Drawing.Size(106, 26)
        Me.cancelbutton.TabIndex = 9
        Me.cancelbutton.Text = "Cancel"
        '
        'manualbet
        '
        Me.CancelButton = Me.cancelbutton
        Me.ClientSize = New System.Drawing.Size(345, 291)
        Me.Controls.Add(Me.addbutton)
        Me.Controls.Add(Me.cancelbutton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "manualbet"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Manual Bet"
        CType(Me.oddsbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stakebox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents systembox As System.Windows.Forms.ComboBox
    Friend WithEvents racebox As System.Windows.Forms.TextBox
    Friend WithEvents selectionbox As System.Windows.Forms.TextBox
    Friend WithEvents oddsbox As DevComponents.Editors.DoubleInput
    Friend WithEvents stakebox As DevComponents.Editors.DoubleInput
    Friend WithEvents typebox As System.Windows.Forms.ComboBox
    Friend WithEvents marketbox As System.Windows.Forms.ComboBox
    Friend WithEvents resultbox As System.Windows.Forms.ComboBox
    Friend WithEvents addbutton As System.Windows.Forms.Button
    Friend WithEvents cancelbutton As System.Windows.Forms.Button
End Class
