<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class horsedata
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(horsedata))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.number = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.no = New DevComponents.DotNetBar.LabelX()
        Me.draw = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.earlyoddsd = New DevComponents.DotNetBar.LabelX()
        Me.earlyodds = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.horsename = New DevComponents.DotNetBar.LabelX()
        Me.dslr = New DevComponents.DotNetBar.LabelX()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.officialr = New DevComponents.DotNetBar.LabelX()
        Me.RPR = New DevComponents.DotNetBar.LabelX()
        Me.speed = New DevComponents.DotNetBar.LabelX()
        Me.mr = New DevComponents.DotNetBar.LabelX()
        Me.pp = New DevComponents.DotNetBar.LabelX()
        Me.course = New DevComponents.DotNetBar.LabelX()
        Me.distance = New DevComponents.DotNetBar.LabelX()
        Me.coursedistance = New DevComponents.DotNetBar.LabelX()
        Me.bf = New DevComponents.DotNetBar.LabelX()
        Me.tips = New DevComponents.DotNetBar.LabelX()
        Me.comments = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.jockey = New DevComponents.DotNetBar.LabelX()
        Me.trainer = New DevComponents.DotNetBar.LabelX()
        Me.Lasilks = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.form = New DevComponents.DotNetBar.LabelX()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.age = New DevComponents.DotNetBar.LabelX()
        Me.weight = New DevComponents.DotNetBar.LabelX()
        Me.silk = New System.Windows.Forms.PictureBox()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.number.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.silk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 360.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.number, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.comments, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.form, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.silk, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(980, 48)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'number
        '
        Me.number.CanvasColor = System.Drawing.SystemColors.Control
        Me.number.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.number.Controls.Add(Me.TableLayoutPanel2)
        Me.number.DisabledBackColor = System.Drawing.Color.Empty
        Me.number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.number.Location = New System.Drawing.Point(0, 0)
        Me.number.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.number.Name = "number"
        Me.number.Padding = New System.Windows.Forms.Padding(1, 10, 1, 10)
        Me.number.Size = New System.Drawing.Size(60, 47)
        Me.number.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.number.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.number.Style.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.number.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.number.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.number.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.number.Style.GradientAngle = 90
        Me.number.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.no, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.draw, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 10)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(58, 27)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'no
        '
        Me.no.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.no.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.no.ForeColor = System.Drawing.Color.Black
        Me.no.Location = New System.Drawing.Point(2, 2)
        Me.no.Margin = New System.Windows.Forms.Padding(2)
        Me.no.Name = "no"
        Me.no.Size = New System.Drawing.Size(25, 23)
        Me.SuperTooltip1.SetSuperTooltip(Me.no, New DevComponents.DotNetBar.SuperTooltipInfo("Runner Number", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.no.TabIndex = 0
        Me.no.Text = "10"
        Me.no.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'draw
        '
        Me.draw.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.draw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.draw.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.draw.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.draw.Location = New System.Drawing.Point(30, 1)
        Me.draw.Margin = New System.Windows.Forms.Padding(1)
        Me.draw.Name = "draw"
        Me.draw.Size = New System.Drawing.Size(27, 25)
        Me.SuperTooltip1.SetSuperTooltip(Me.draw, New DevComponents.DotNetBar.SuperTooltipInfo("Stall Number", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.draw.TabIndex = 1
        Me.draw.Text = "(1)"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(772, 0)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1, 48)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx2.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Right, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx3.Controls.Add(Me.TableLayoutPanel5)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(722, 0)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx3.Size = New System.Drawing.Size(50, 47)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 5
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.earlyoddsd, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.earlyodds, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(48, 45)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'earlyoddsd
        '
        Me.earlyoddsd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.earlyoddsd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.earlyoddsd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.earlyoddsd.ForeColor = System.Drawing.Color.DimGray
        Me.earlyoddsd.Location = New System.Drawing.Point(3, 28)
        Me.earlyoddsd.Name = "earlyoddsd"
        Me.earlyoddsd.Size = New System.Drawing.Size(42, 14)
        Me.SuperTooltip1.SetSuperTooltip(Me.earlyoddsd, New DevComponents.DotNetBar.SuperTooltipInfo("Provisional Odds (Decimal)", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.earlyoddsd.TabIndex = 1
        Me.earlyoddsd.Text = "9"
        Me.earlyoddsd.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'earlyodds
        '
        Me.earlyodds.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.earlyodds.Dock = System.Windows.Forms.DockStyle.Fill
        Me.earlyodds.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.earlyodds.ForeColor = System.Drawing.Color.Black
        Me.earlyodds.Location = New System.Drawing.Point(3, 3)
        Me.earlyodds.Name = "earlyodds"
        Me.earlyodds.Size = New System.Drawing.Size(42, 19)
        Me.SuperTooltip1.SetSuperTooltip(Me.earlyodds, New DevComponents.DotNetBar.SuperTooltipInfo("Provisional Odds (Fractions)", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.earlyodds.TabIndex = 0
        Me.earlyodds.Text = "10/1"
        Me.earlyodds.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel3, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(152, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(360, 48)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.horsename)
        Me.FlowLayoutPanel1.Controls.Add(Me.dslr)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(360, 24)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'horsename
        '
        Me.horsename.AutoSize = True
        Me.horsename.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.horsename.Dock = System.Windows.Forms.DockStyle.Left
        Me.horsename.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.horsename.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.horsename.Location = New System.Drawing.Point(3, 3)
        Me.horsename.Name = "horsename"
        Me.horsename.Size = New System.Drawing.Size(96, 20)
        Me.SuperTooltip1.SetSuperTooltip(Me.horsename, New DevComponents.DotNetBar.SuperTooltipInfo("Horse Name", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.horsename.TabIndex = 0
        Me.horsename.Text = "Horse Name"
        '
        'dslr
        '
        Me.dslr.AutoSize = True
        Me.dslr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dslr.Dock = System.Windows.Forms.DockStyle.Left
        Me.dslr.ForeColor = System.Drawing.Color.DimGray
        Me.dslr.Location = New System.Drawing.Point(105, 3)
        Me.dslr.Name = "dslr"
        Me.dslr.Size = New System.Drawing.Size(32, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.dslr, New DevComponents.DotNetBar.SuperTooltipInfo("Days Since Last Raced", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, True, False, New System.Drawing.Size(0, 0)))
        Me.dslr.TabIndex = 1
        Me.dslr.Text = "DSLR"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.officialr)
        Me.FlowLayoutPanel3.Controls.Add(Me.RPR)
        Me.FlowLayoutPanel3.Controls.Add(Me.speed)
        Me.FlowLayoutPanel3.Controls.Add(Me.mr)
        Me.FlowLayoutPanel3.Controls.Add(Me.pp)
        Me.FlowLayoutPanel3.Controls.Add(Me.course)
        Me.FlowLayoutPanel3.Controls.Add(Me.distance)
        Me.FlowLayoutPanel3.Controls.Add(Me.coursedistance)
        Me.FlowLayoutPanel3.Controls.Add(Me.bf)
        Me.FlowLayoutPanel3.Controls.Add(Me.tips)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 24)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(360, 24)
        Me.FlowLayoutPanel3.TabIndex = 2
        '
        'officialr
        '
        Me.officialr.AutoSize = True
        Me.officialr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.officialr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.officialr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.officialr.Location = New System.Drawing.Point(0, 3)
        Me.officialr.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.officialr.Name = "officialr"
        Me.officialr.Size = New System.Drawing.Size(45, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.officialr, New DevComponents.DotNetBar.SuperTooltipInfo("Official Rating", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.officialr.TabIndex = 0
        Me.officialr.Text = "OR:100"
        '
        'RPR
        '
        Me.RPR.AutoSize = True
        Me.RPR.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RPR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPR.ForeColor = System.Drawing.Color.Navy
        Me.RPR.Location = New System.Drawing.Point(46, 3)
        Me.RPR.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.RPR.Name = "RPR"
        Me.RPR.Size = New System.Drawing.Size(52, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.RPR, New DevComponents.DotNetBar.SuperTooltipInfo("Racing Post Rating", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, True, False, New System.Drawing.Size(0, 0)))
        Me.RPR.TabIndex = 1
        Me.RPR.Text = "RPR:100"
        '
        'speed
        '
        Me.speed.AutoSize = True
        Me.speed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.speed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.speed.Location = New System.Drawing.Point(99, 3)
        Me.speed.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.speed.Name = "speed"
        Me.speed.Size = New System.Drawing.Size(42, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.speed, New DevComponents.DotNetBar.SuperTooltipInfo("Speed Rating", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, True, False, New System.Drawing.Size(0, 0)))
        Me.speed.TabIndex = 2
        Me.speed.Text = "TS:100"
        '
        'mr
        '
        Me.mr.AutoSize = True
        Me.mr.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mr.ForeColor = System.Drawing.Color.Maroon
        Me.mr.Location = New System.Drawing.Point(142, 3)
        Me.mr.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.mr.Name = "mr"
        Me.mr.Size = New System.Drawing.Size(45, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.mr, New DevComponents.DotNetBar.SuperTooltipInfo("Merlin Rating", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, True, False, New System.Drawing.Size(0, 0)))
        Me.mr.TabIndex = 9
        Me.mr.Text = "MR:100"
        '
        'pp
        '
        Me.pp.AutoSize = True
        Me.pp.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.pp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pp.ForeColor = System.Drawing.Color.Purple
        Me.pp.Location = New System.Drawing.Point(188, 3)
        Me.pp.Margin = New System.Windows.Forms.Padding(0, 3, 1, 3)
        Me.pp.Name = "pp"
        Me.pp.Size = New System.Drawing.Size(37, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.pp, New DevComponents.DotNetBar.SuperTooltipInfo("Predicted Position", "", "Predicted Position", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, True, False, New System.Drawing.Size(0, 0)))
        Me.pp.TabIndex = 10
        Me.pp.Text = "PR:10"
        '
        'course
        '
        Me.course.AutoSize = True
        Me.course.BackColor = System.Drawing.Color.SteelBlue
        Me.course.BackgroundStyle.BackColor = System.Drawing.Color.SteelBlue
        Me.course.BackgroundStyle.BackColor2 = System.Drawing.Color.SteelBlue
        Me.course.BackgroundStyle.CornerDiameter = 12
        Me.course.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.course.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.course.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.course.FontBold = True
        Me.course.ForeColor = System.Drawing.Color.White
        Me.course.Location = New System.Drawing.Point(227, 3)
        Me.course.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.course.Name = "course"
        Me.course.PaddingLeft = 2
        Me.course.PaddingRight = 2
        Me.course.Size = New System.Drawing.Size(15, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.course, New DevComponents.DotNetBar.SuperTooltipInfo("Previous Course Winner", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.course.TabIndex = 3
        Me.course.Text = "C"
        Me.course.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'distance
        '
        Me.distance.AutoSize = True
        Me.distance.BackColor = System.Drawing.Color.SteelBlue
        Me.distance.BackgroundStyle.BackColor = System.Drawing.Color.SteelBlue
        Me.distance.BackgroundStyle.BackColor2 = System.Drawing.Color.SteelBlue
        Me.distance.BackgroundStyle.CornerDiameter = 12
        Me.distance.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.distance.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.distance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distance.FontBold = True
        Me.distance.ForeColor = System.Drawing.Color.White
        Me.distance.Location = New System.Drawing.Point(244, 3)
        Me.distance.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.distance.Name = "distance"
        Me.distance.PaddingLeft = 2
        Me.distance.PaddingRight = 2
        Me.distance.Size = New System.Drawing.Size(15, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.distance, New DevComponents.DotNetBar.SuperTooltipInfo("Previous Distance Winner", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003, True, False, New System.Drawing.Size(0, 0)))
        Me.distance.TabIndex = 7
        Me.distance.Text = "D"
        Me.distance.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'coursedistance
        '
        Me.coursedistance.AutoSize = True
        Me.coursedistance.BackColor = System.Drawing.Color.SteelBlue
        Me.coursedistance.BackgroundStyle.BackColor = System.Drawing.Color.SteelBlue
        Me.coursedistance.BackgroundStyle.BackColor2 = System.Drawing.Color.SteelBlue
        Me.coursedistance.BackgroundStyle.CornerDiameter = 12
        Me.coursedistance.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.coursedistance.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.coursedistance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coursedistance.FontBold = True
        Me.coursedistance.ForeColor = System.Drawing.Color.White
        Me.coursedistance.Location = New System.Drawing.Point(261, 3)
        Me.coursedistance.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.coursedistance.Name = "coursedistance"
        Me.coursedistance.PaddingLeft = 2
        Me.coursedistance.PaddingRight = 2
        Me.coursedistance.Size = New System.Drawing.Size(24, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.coursedistance, New DevComponents.DotNetBar.SuperTooltipInfo("Previous Winner Over Course && Distance", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.coursedistance.TabIndex = 7
        Me.coursedistance.Text = "CD"
        Me.coursedistance.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'bf
        '
        Me.bf.AutoSize = True
        Me.bf.BackColor = System.Drawing.Color.SteelBlue
        Me.bf.BackgroundStyle.BackColor = System.Drawing.Color.SteelBlue
        Me.bf.BackgroundStyle.BackColor2 = System.Drawing.Color.SteelBlue
        Me.bf.BackgroundStyle.CornerDiameter = 12
        Me.bf.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.bf.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.bf.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bf.FontBold = True
        Me.bf.ForeColor = System.Drawing.Color.White
        Me.bf.Location = New System.Drawing.Point(287, 3)
        Me.bf.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.bf.Name = "bf"
        Me.bf.PaddingLeft = 2
        Me.bf.PaddingRight = 2
        Me.bf.Size = New System.Drawing.Size(22, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.bf, New DevComponents.DotNetBar.SuperTooltipInfo("Beaten Favourite Last Time Out", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.bf.TabIndex = 7
        Me.bf.Text = "BF"
        Me.bf.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'tips
        '
        Me.tips.AutoSize = True
        Me.tips.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.tips.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(66, Byte), Integer))
        Me.tips.BackgroundStyle.CornerDiameter = 0
        Me.tips.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tips.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.tips.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tips.FontBold = True
        Me.tips.ForeColor = System.Drawing.Color.White
        Me.tips.Location = New System.Drawing.Point(311, 3)
        Me.tips.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.tips.Name = "tips"
        Me.tips.PaddingLeft = 2
        Me.tips.PaddingRight = 2
        Me.tips.Size = New System.Drawing.Size(41, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.tips, New DevComponents.DotNetBar.SuperTooltipInfo("Tipsters", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.tips.TabIndex = 8
        Me.tips.Text = "1 Tips"
        Me.tips.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'comments
        '
        Me.comments.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.comments.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.comments.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.comments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comments.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.comments.Location = New System.Drawing.Point(773, 0)
        Me.comments.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.comments.Name = "comments"
        Me.comments.PaddingBottom = 2
        Me.comments.PaddingLeft = 2
        Me.comments.PaddingRight = 20
        Me.comments.PaddingTop = 2
        Me.comments.Size = New System.Drawing.Size(206, 47)
        Me.SuperTooltip1.SetSuperTooltip(Me.comments, New DevComponents.DotNetBar.SuperTooltipInfo("Horse Comments", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.comments.TabIndex = 3
        Me.comments.Text = "Horse Comments, Horse Comments, Horse Comments, Horse Comments, Horse Comments"
        Me.comments.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.comments.WordWrap = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.jockey, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.trainer, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Lasilks, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelX1, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(567, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(155, 48)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'jockey
        '
        Me.jockey.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.jockey.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jockey.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jockey.Location = New System.Drawing.Point(23, 8)
        Me.jockey.Name = "jockey"
        Me.jockey.Size = New System.Drawing.Size(129, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.jockey, New DevComponents.DotNetBar.SuperTooltipInfo("Jockey Name", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.jockey.TabIndex = 2
        Me.jockey.Text = "Jockey"
        '
        'trainer
        '
        Me.trainer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.trainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trainer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trainer.Location = New System.Drawing.Point(23, 27)
        Me.trainer.Name = "trainer"
        Me.trainer.Size = New System.Drawing.Size(129, 13)
        Me.SuperTooltip1.SetSuperTooltip(Me.trainer, New DevComponents.DotNetBar.SuperTooltipInfo("Trainer Name", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.trainer.TabIndex = 3
        Me.trainer.Text = "Trainer"
        '
        'Lasilks
        '
        Me.Lasilks.AutoSize = True
        Me.Lasilks.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lasilks.BackgroundStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Lasilks.BackgroundStyle.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.Lasilks.BackgroundStyle.CornerDiameter = 12
        Me.Lasilks.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Lasilks.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.Lasilks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lasilks.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lasilks.FontBold = True
        Me.Lasilks.ForeColor = System.Drawing.Color.White
        Me.Lasilks.Location = New System.Drawing.Point(2, 26)
        Me.Lasilks.Margin = New System.Windows.Forms.Padding(2)
        Me.Lasilks.Name = "Lasilks"
        Me.Lasilks.PaddingLeft = 2
        Me.Lasilks.PaddingRight = 2
        Me.Lasilks.Size = New System.Drawing.Size(13, 15)
        Me.Lasilks.TabIndex = 4
        Me.Lasilks.Text = "T"
        Me.Lasilks.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        Me.LabelX1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX1.BackgroundStyle.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LabelX1.BackgroundStyle.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.LabelX1.BackgroundStyle.CornerDiameter = 12
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.LabelX1.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.LabelX1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.FontBold = True
        Me.LabelX1.ForeColor = System.Drawing.Color.White
        Me.LabelX1.Location = New System.Drawing.Point(2, 7)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.PaddingLeft = 2
        Me.LabelX1.PaddingRight = 2
        Me.LabelX1.Size = New System.Drawing.Size(13, 15)
        Me.LabelX1.TabIndex = 4
        Me.LabelX1.Text = "J"
        Me.LabelX1.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'form
        '
        Me.form.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.form.Dock = System.Windows.Forms.DockStyle.Fill
        Me.form.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.form.ImageTextSpacing = 0
        Me.form.Location = New System.Drawing.Point(63, 3)
        Me.form.Name = "form"
        Me.form.Size = New System.Drawing.Size(41, 42)
        Me.SuperTooltip1.SetSuperTooltip(Me.form, New DevComponents.DotNetBar.SuperTooltipInfo("Last 6 Races Form", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.form.TabIndex = 5
        Me.form.Text = "111111"
        Me.form.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.age)
        Me.FlowLayoutPanel2.Controls.Add(Me.weight)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(515, 3)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(49, 42)
        Me.FlowLayoutPanel2.TabIndex = 6
        '
        'age
        '
        Me.age.AutoSize = True
        Me.age.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.age.Location = New System.Drawing.Point(3, 3)
        Me.age.Name = "age"
        Me.age.Size = New System.Drawing.Size(22, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.age, New DevComponents.DotNetBar.SuperTooltipInfo("Age", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.age.TabIndex = 0
        Me.age.Text = "Age"
        '
        'weight
        '
        Me.weight.AutoSize = True
        Me.weight.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.weight.Location = New System.Drawing.Point(3, 24)
        Me.weight.Name = "weight"
        Me.weight.Size = New System.Drawing.Size(16, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.weight, New DevComponents.DotNetBar.SuperTooltipInfo("Weight", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Office2003))
        Me.weight.TabIndex = 1
        Me.weight.Text = "Wt"
        '
        'silk
        '
        Me.silk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.silk.Location = New System.Drawing.Point(108, 1)
        Me.silk.Margin = New System.Windows.Forms.Padding(1)
        Me.silk.Name = "silk"
        Me.silk.Size = New System.Drawing.Size(43, 46)
        Me.silk.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.silk.TabIndex = 7
        Me.silk.TabStop = False
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(980, 48)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.BorderSide = CType(DevComponents.DotNetBar.eBorderSide.Bottom, DevComponents.DotNetBar.eBorderSide)
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        Me.PanelEx1.Text = "PanelEx1"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon)
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "hover.png")
        '
        'horsedata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "horsedata"
        Me.Size = New System.Drawing.Size(980, 48)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.number.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.silk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents number As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents no As DevComponents.DotNetBar.LabelX
    Friend WithEvents draw As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents horsename As DevComponents.DotNetBar.LabelX
    Friend WithEvents comments As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents jockey As DevComponents.DotNetBar.LabelX
    Friend WithEvents trainer As DevComponents.DotNetBar.LabelX
    Friend WithEvents form As DevComponents.DotNetBar.LabelX
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents dslr As DevComponents.DotNetBar.LabelX
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents age As DevComponents.DotNetBar.LabelX
    Friend WithEvents weight As DevComponents.DotNetBar.LabelX
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents officialr As DevComponents.DotNetBar.LabelX
    Friend WithEvents speed As DevComponents.DotNetBar.LabelX
    Friend WithEvents RPR As DevComponents.DotNetBar.LabelX
    Friend WithEvents course As DevComponents.DotNetBar.LabelX
    Friend WithEvents distance As DevComponents.DotNetBar.LabelX
    Friend WithEvents coursedistance As DevComponents.DotNetBar.LabelX
    Friend WithEvents bf As DevComponents.DotNetBar.LabelX
    Friend WithEvents Lasilks As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents earlyodds As DevComponents.DotNetBar.LabelX
    Friend WithEvents tips As DevComponents.DotNetBar.LabelX
    Friend WithEvents silk As System.Windows.Forms.PictureBox
    Friend WithEvents mr As DevComponents.DotNetBar.LabelX
    Friend WithEvents earlyoddsd As DevComponents.DotNetBar.LabelX
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents pp As DevComponents.DotNetBar.LabelX

End Class
