<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dogdata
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dogdata))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.number = New DevComponents.DotNetBar.PanelEx()
        Me.no = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.PanelEx3 = New DevComponents.DotNetBar.PanelEx()
        Me.earlyoddsd = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.horsename = New DevComponents.DotNetBar.LabelX()
        Me.sex = New DevComponents.DotNetBar.LabelX()
        Me.age = New DevComponents.DotNetBar.LabelX()
        Me.best = New DevComponents.DotNetBar.LabelX()
        Me.tips = New DevComponents.DotNetBar.LabelX()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.speed = New DevComponents.DotNetBar.LabelX()
        Me.averagesplittrackdist = New DevComponents.DotNetBar.LabelX()
        Me.course = New DevComponents.DotNetBar.LabelX()
        Me.distance = New DevComponents.DotNetBar.LabelX()
        Me.coursedistance = New DevComponents.DotNetBar.LabelX()
        Me.comments = New DevComponents.DotNetBar.LabelX()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.trainer = New DevComponents.DotNetBar.LabelX()
        Me.siredam = New DevComponents.DotNetBar.LabelX()
        Me.form = New DevComponents.DotNetBar.LabelX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.number.SuspendLayout()
        Me.PanelEx3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 480.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.number, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx2, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelEx3, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.comments, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.form, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(980, 52)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'number
        '
        Me.number.CanvasColor = System.Drawing.SystemColors.Control
        Me.number.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.number.Controls.Add(Me.no)
        Me.number.DisabledBackColor = System.Drawing.Color.Empty
        Me.number.Dock = System.Windows.Forms.DockStyle.Fill
        Me.number.Location = New System.Drawing.Point(0, 0)
        Me.number.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.number.Name = "number"
        Me.number.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.number.Size = New System.Drawing.Size(50, 51)
        Me.number.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.number.Style.BackColor1.Color = System.Drawing.Color.White
        Me.number.Style.BackColor2.Color = System.Drawing.Color.White
        Me.number.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.number.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.number.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.number.Style.GradientAngle = 90
        Me.number.TabIndex = 1
        '
        'no
        '
        Me.no.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.no.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.no.ForeColor = System.Drawing.Color.Black
        Me.no.Location = New System.Drawing.Point(1, 2)
        Me.no.Margin = New System.Windows.Forms.Padding(0)
        Me.no.Name = "no"
        Me.no.Size = New System.Drawing.Size(48, 47)
        Me.SuperTooltip1.SetSuperTooltip(Me.no, New DevComponents.DotNetBar.SuperTooltipInfo("Trap Number", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.no.TabIndex = 0
        Me.no.Text = "10"
        Me.no.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx2.Location = New System.Drawing.Point(840, 0)
        Me.PanelEx2.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1, 52)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Right
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 0
        '
        'PanelEx3
        '
        Me.PanelEx3.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx3.Controls.Add(Me.earlyoddsd)
        Me.PanelEx3.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx3.Location = New System.Drawing.Point(800, 0)
        Me.PanelEx3.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.PanelEx3.Name = "PanelEx3"
        Me.PanelEx3.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelEx3.Size = New System.Drawing.Size(40, 51)
        Me.PanelEx3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx3.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx3.Style.GradientAngle = 90
        Me.PanelEx3.TabIndex = 5
        '
        'earlyoddsd
        '
        Me.earlyoddsd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.earlyoddsd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.earlyoddsd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.earlyoddsd.ForeColor = System.Drawing.Color.DimGray
        Me.earlyoddsd.Location = New System.Drawing.Point(1, 1)
        Me.earlyoddsd.Name = "earlyoddsd"
        Me.earlyoddsd.Size = New System.Drawing.Size(38, 49)
        Me.SuperTooltip1.SetSuperTooltip(Me.earlyoddsd, New DevComponents.DotNetBar.SuperTooltipInfo("Provisional Odds (Decimal)", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.earlyoddsd.TabIndex = 1
        Me.earlyoddsd.Text = "9"
        Me.earlyoddsd.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel3, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(100, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(480, 52)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.horsename)
        Me.FlowLayoutPanel1.Controls.Add(Me.sex)
        Me.FlowLayoutPanel1.Controls.Add(Me.age)
        Me.FlowLayoutPanel1.Controls.Add(Me.best)
        Me.FlowLayoutPanel1.Controls.Add(Me.tips)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(480, 26)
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
        Me.horsename.Size = New System.Drawing.Size(82, 20)
        Me.SuperTooltip1.SetSuperTooltip(Me.horsename, New DevComponents.DotNetBar.SuperTooltipInfo("Dog Name", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.horsename.TabIndex = 0
        Me.horsename.Text = "Dog Name"
        '
        'sex
        '
        Me.sex.AutoSize = True
        Me.sex.BackgroundStyle.BackColor = System.Drawing.Color.SteelBlue
        Me.sex.BackgroundStyle.BackColor2 = System.Drawing.Color.SteelBlue
        Me.sex.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.sex.Dock = System.Windows.Forms.DockStyle.Left
        Me.sex.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sex.ForeColor = System.Drawing.Color.White
        Me.sex.Location = New System.Drawing.Point(91, 3)
        Me.sex.Name = "sex"
        Me.sex.Size = New System.Drawing.Size(19, 17)
        Me.SuperTooltip1.SetSuperTooltip(Me.sex, New DevComponents.DotNetBar.SuperTooltipInfo("Sex (b = bitch, d = dog)", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White, True, False, New System.Drawing.Size(0, 0)))
        Me.sex.TabIndex = 1
        Me.sex.Text = "(b)"
        '
        'age
        '
        Me.age.AutoSize = True
        Me.age.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.age.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.age.Location = New System.Drawing.Point(116, 3)
        Me.age.Name = "age"
        Me.age.Size = New System.Drawing.Size(26, 17)
        Me.SuperTooltip1.SetSuperTooltip(Me.age, New DevComponents.DotNetBar.SuperTooltipInfo("Age in Months", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.age.TabIndex = 0
        Me.age.Text = "Age"
        '
        'best
        '
        Me.best.AutoSize = True
        Me.best.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.best.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.best.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.best.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.best.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.best.Location = New System.Drawing.Point(148, 3)
        Me.best.Name = "best"
        Me.best.Size = New System.Drawing.Size(55, 17)
        Me.SuperTooltip1.SetSuperTooltip(Me.best, New DevComponents.DotNetBar.SuperTooltipInfo("Best Time Over Track and Distance", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White, True, False, New System.Drawing.Size(0, 0)))
        Me.best.TabIndex = 10
        Me.best.Text = "BEST:10"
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
        Me.tips.Location = New System.Drawing.Point(209, 3)
        Me.tips.Name = "tips"
        Me.tips.PaddingLeft = 2
        Me.tips.PaddingRight = 2
        Me.tips.Size = New System.Drawing.Size(41, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.tips, New DevComponents.DotNetBar.SuperTooltipInfo("Tipsters", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.tips.TabIndex = 8
        Me.tips.Text = "1 Tips"
        Me.tips.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.speed)
        Me.FlowLayoutPanel3.Controls.Add(Me.averagesplittrackdist)
        Me.FlowLayoutPanel3.Controls.Add(Me.course)
        Me.FlowLayoutPanel3.Controls.Add(Me.distance)
        Me.FlowLayoutPanel3.Controls.Add(Me.coursedistance)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 26)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(480, 26)
        Me.FlowLayoutPanel3.TabIndex = 2
        '
        'speed
        '
        Me.speed.AutoSize = True
        Me.speed.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.speed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.speed.Location = New System.Drawing.Point(3, 3)
        Me.speed.Name = "speed"
        Me.speed.Size = New System.Drawing.Size(42, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.speed, New DevComponents.DotNetBar.SuperTooltipInfo("Speed Rating", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White, True, False, New System.Drawing.Size(0, 0)))
        Me.speed.TabIndex = 2
        Me.speed.Text = "TS:100"
        '
        'averagesplittrackdist
        '
        Me.averagesplittrackdist.AutoSize = True
        Me.averagesplittrackdist.BackColor = System.Drawing.Color.White
        Me.averagesplittrackdist.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.averagesplittrackdist.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.averagesplittrackdist.ForeColor = System.Drawing.Color.Navy
        Me.averagesplittrackdist.Location = New System.Drawing.Point(51, 3)
        Me.averagesplittrackdist.Name = "averagesplittrackdist"
        Me.averagesplittrackdist.Size = New System.Drawing.Size(59, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.averagesplittrackdist, New DevComponents.DotNetBar.SuperTooltipInfo("Average Split Track Distance", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White, True, False, New System.Drawing.Size(0, 0)))
        Me.averagesplittrackdist.TabIndex = 9
        Me.averagesplittrackdist.Text = "ASTD:100"
        '
        'course
        '
        Me.course.AutoSize = True
        Me.course.BackColor = System.Drawing.Color.White
        Me.course.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.course.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.course.BackgroundStyle.CornerDiameter = 12
        Me.course.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.course.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.course.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.course.FontBold = True
        Me.course.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.course.Location = New System.Drawing.Point(116, 3)
        Me.course.Name = "course"
        Me.course.PaddingLeft = 2
        Me.course.PaddingRight = 2
        Me.course.Size = New System.Drawing.Size(74, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.course, New DevComponents.DotNetBar.SuperTooltipInfo("Career Track Strike Rate", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.course.TabIndex = 3
        Me.course.Text = "CTSR:00:00"
        Me.course.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'distance
        '
        Me.distance.AutoSize = True
        Me.distance.BackColor = System.Drawing.Color.White
        Me.distance.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.distance.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.distance.BackgroundStyle.CornerDiameter = 12
        Me.distance.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.distance.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.distance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distance.FontBold = True
        Me.distance.ForeColor = System.Drawing.Color.SteelBlue
        Me.distance.Location = New System.Drawing.Point(196, 3)
        Me.distance.Name = "distance"
        Me.distance.PaddingLeft = 2
        Me.distance.PaddingRight = 2
        Me.distance.Size = New System.Drawing.Size(85, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.distance, New DevComponents.DotNetBar.SuperTooltipInfo("Career Track Strike Rate for Trap", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White, True, False, New System.Drawing.Size(0, 0)))
        Me.distance.TabIndex = 7
        Me.distance.Text = "CTSRT :00:00"
        Me.distance.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'coursedistance
        '
        Me.coursedistance.AutoSize = True
        Me.coursedistance.BackColor = System.Drawing.Color.White
        Me.coursedistance.BackgroundStyle.BackColor = System.Drawing.Color.White
        Me.coursedistance.BackgroundStyle.BackColor2 = System.Drawing.Color.White
        Me.coursedistance.BackgroundStyle.CornerDiameter = 12
        Me.coursedistance.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.coursedistance.BackgroundStyle.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Rounded
        Me.coursedistance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coursedistance.FontBold = True
        Me.coursedistance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.coursedistance.Location = New System.Drawing.Point(287, 3)
        Me.coursedistance.Name = "coursedistance"
        Me.coursedistance.PaddingLeft = 2
        Me.coursedistance.PaddingRight = 2
        Me.coursedistance.Size = New System.Drawing.Size(91, 16)
        Me.SuperTooltip1.SetSuperTooltip(Me.coursedistance, New DevComponents.DotNetBar.SuperTooltipInfo("Career Track Strike Rate for Trap and Grade", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.coursedistance.TabIndex = 7
        Me.coursedistance.Text = "CTSRTG:00:00"
        Me.coursedistance.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'comments
        '
        Me.comments.BackgroundStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.comments.BackgroundStyle.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.comments.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.comments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comments.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comments.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.comments.Location = New System.Drawing.Point(841, 0)
        Me.comments.Margin = New System.Windows.Forms.Padding(0, 0, 1, 1)
        Me.comments.Name = "comments"
        Me.comments.PaddingBottom = 2
        Me.comments.PaddingLeft = 2
        Me.comments.PaddingRight = 20
        Me.comments.PaddingTop = 2
        Me.comments.Size = New System.Drawing.Size(138, 51)
        Me.SuperTooltip1.SetSuperTooltip(Me.comments, New DevComponents.DotNetBar.SuperTooltipInfo("Dog Comments (Racing Post)", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.comments.TabIndex = 3
        Me.comments.Text = "Dog Comments, Dog Comments, Dog Comments, Dog Comments, Dog Comments"
        Me.comments.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.comments.WordWrap = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(580, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(220, 52)
        Me.TableLayoutPanel4.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.trainer, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.siredam, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 5)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(220, 42)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'trainer
        '
        Me.trainer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.trainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trainer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trainer.Location = New System.Drawing.Point(3, 3)
        Me.trainer.Name = "trainer"
        Me.trainer.Size = New System.Drawing.Size(214, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.trainer, New DevComponents.DotNetBar.SuperTooltipInfo("Trainer Name", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.trainer.TabIndex = 3
        Me.trainer.Text = "Trainer"
        '
        'siredam
        '
        Me.siredam.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.siredam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.siredam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.siredam.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.siredam.Location = New System.Drawing.Point(3, 24)
        Me.siredam.Name = "siredam"
        Me.siredam.Size = New System.Drawing.Size(214, 15)
        Me.SuperTooltip1.SetSuperTooltip(Me.siredam, New DevComponents.DotNetBar.SuperTooltipInfo("Sire/Dam", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.siredam.TabIndex = 4
        Me.siredam.Text = "Sire/Dam"
        '
        'form
        '
        Me.form.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.form.Dock = System.Windows.Forms.DockStyle.Fill
        Me.form.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.form.ImageTextSpacing = 0
        Me.form.Location = New System.Drawing.Point(53, 3)
        Me.form.Name = "form"
        Me.form.Size = New System.Drawing.Size(44, 46)
        Me.SuperTooltip1.SetSuperTooltip(Me.form, New DevComponents.DotNetBar.SuperTooltipInfo("Last 6 Races Form", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.White))
        Me.form.TabIndex = 5
        Me.form.Text = "111111"
        Me.form.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.VS2010
        Me.PanelEx1.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(980, 52)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        Me.PanelEx1.Text = "PanelEx1"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "hover2.png")
        '
        'dogdata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "dogdata"
        Me.Size = New System.Drawing.Size(980, 52)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.number.ResumeLayout(False)
        Me.PanelEx3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents number As DevComponents.DotNetBar.PanelEx
    Friend WithEvents no As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents horsename As DevComponents.DotNetBar.LabelX
    Friend WithEvents comments As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents trainer As DevComponents.DotNetBar.LabelX
    Friend WithEvents form As DevComponents.DotNetBar.LabelX
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents sex As DevComponents.DotNetBar.LabelX
    Friend WithEvents age As DevComponents.DotNetBar.LabelX
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents speed As DevComponents.DotNetBar.LabelX
    Friend WithEvents course As DevComponents.DotNetBar.LabelX
    Friend WithEvents distance As DevComponents.DotNetBar.LabelX
    Friend WithEvents coursedistance As DevComponents.DotNetBar.LabelX
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents PanelEx3 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents tips As DevComponents.DotNetBar.LabelX
    Friend WithEvents averagesplittrackdist As DevComponents.DotNetBar.LabelX
    Friend WithEvents earlyoddsd As DevComponents.DotNetBar.LabelX
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents best As DevComponents.DotNetBar.LabelX
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents siredam As DevComponents.DotNetBar.LabelX

End Class
