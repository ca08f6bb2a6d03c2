Partial Class MainForm
    Inherits System.Windows.Forms.Form

      <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Annotations1 As System.Windows.Forms.DataVisualization.Charting.LineAnnotation = New System.Windows.Forms.DataVisualization.Charting.LineAnnotation()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.StepDraw = New System.Windows.Forms.Button()
        Me.Timerw = New System.Windows.Forms.Timer(Me.components)
        Me.NUD1 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Rb2 = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ND4 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ND2 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Axis_Area = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ND3 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ND1 = New System.Windows.Forms.NumericUpDown()
        Me.CB3 = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rf2 = New System.Windows.Forms.RadioButton()
        Me.rf1 = New System.Windows.Forms.RadioButton()
        Me.squar = New System.Windows.Forms.PictureBox()
        Me.Saw = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.w = New System.Windows.Forms.NumericUpDown()
        Me.beta = New System.Windows.Forms.NumericUpDown()
        Me.k = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.alpha = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dw = New System.Windows.Forms.NumericUpDown()
        Me.dk = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.wn = New System.Windows.Forms.NumericUpDown()
        Me.kn = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dwn = New System.Windows.Forms.NumericUpDown()
        Me.dkn = New System.Windows.Forms.NumericUpDown()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Domain2 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.speed2 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Domain1 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Speed1 = New System.Windows.Forms.NumericUpDown()
        Me.CB2 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NUD2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.lf = New System.Windows.Forms.Label()
        Me.nudf = New System.Windows.Forms.NumericUpDown()
        Me.Timerf = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PlayButton = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Help_Menu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tt_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.tt_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.right_C_Calc = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ComboBoxPrecision = New System.Windows.Forms.ToolStripComboBox()
        Me.Tool_Menu = New System.Windows.Forms.MenuStrip()
        Me.tt_Tool = New System.Windows.Forms.ToolStripMenuItem()
        Me.DrawWavesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JonzMatrixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Jonse2ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveSessionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tt_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Change = New System.Windows.Forms.Button()
        Me.Labelsample = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.up = New System.Windows.Forms.Button()
        Me.Down = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelMatter = New System.Windows.Forms.Label()
        Me.LW = New System.Windows.Forms.GroupBox()
        Me.R45 = New System.Windows.Forms.RadioButton()
        Me.GHAEM = New System.Windows.Forms.RadioButton()
        Me.OFOGHI = New System.Windows.Forms.RadioButton()
        Me.L4W = New System.Windows.Forms.GroupBox()
        Me.T45 = New System.Windows.Forms.RadioButton()
        Me.TGHAEM = New System.Windows.Forms.RadioButton()
        Me.TOFOGHI = New System.Windows.Forms.RadioButton()
        Me.PhaseBox = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PhaseY = New System.Windows.Forms.NumericUpDown()
        Me.PhaseX = New System.Windows.Forms.NumericUpDown()
        Me.Sign45 = New System.Windows.Forms.GroupBox()
        Me.mn = New System.Windows.Forms.RadioButton()
        Me.pl = New System.Windows.Forms.RadioButton()
        Me.AddToList = New System.Windows.Forms.Button()
        Me.NUDJZ1 = New System.Windows.Forms.NumericUpDown()
        Me.Input = New System.Windows.Forms.GroupBox()
        Me.in1 = New System.Windows.Forms.TextBox()
        Me.in3 = New System.Windows.Forms.TextBox()
        Me.in2 = New System.Windows.Forms.TextBox()
        Me.in4 = New System.Windows.Forms.TextBox()
        Me.CW = New System.Windows.Forms.GroupBox()
        Me.Chap = New System.Windows.Forms.RadioButton()
        Me.Rast = New System.Windows.Forms.RadioButton()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Output = New System.Windows.Forms.GroupBox()
        Me.PnlOut = New System.Windows.Forms.GroupBox()
        Me.ot2 = New System.Windows.Forms.TextBox()
        Me.ot1 = New System.Windows.Forms.TextBox()
        Me.PnlEighn = New System.Windows.Forms.GroupBox()
        Me.lam2_val = New System.Windows.Forms.Label()
        Me.lam1_val = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.otl11 = New System.Windows.Forms.TextBox()
        Me.Lamda2 = New System.Windows.Forms.Label()
        Me.otl22 = New System.Windows.Forms.TextBox()
        Me.Lamda1 = New System.Windows.Forms.Label()
        Me.otl12 = New System.Windows.Forms.TextBox()
        Me.otl21 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Calculate = New System.Windows.Forms.Button()
        Me.TotalMatter = New System.Windows.Forms.GroupBox()
        Me.TM1 = New System.Windows.Forms.TextBox()
        Me.TM3 = New System.Windows.Forms.TextBox()
        Me.TM2 = New System.Windows.Forms.TextBox()
        Me.TM4 = New System.Windows.Forms.TextBox()
        Me.Lights = New System.Windows.Forms.ComboBox()
        Me.Label_Empty = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Matters = New System.Windows.Forms.ComboBox()
        Me.Topl = New System.Windows.Forms.Button()
        Me.Bottoml = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ClearList = New System.Windows.Forms.Button()
        Me.SelectedDelete = New System.Windows.Forms.RadioButton()
        Me.AllDelete = New System.Windows.Forms.RadioButton()
        Me.Labelcount = New System.Windows.Forms.Label()
        Me.LabelIndex = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PnlInpt = New System.Windows.Forms.GroupBox()
        Me.pli2 = New System.Windows.Forms.TextBox()
        Me.pli1 = New System.Windows.Forms.TextBox()
        Me.testing2 = New System.Windows.Forms.GroupBox()
        Me.tb21 = New System.Windows.Forms.TextBox()
        Me.tb23 = New System.Windows.Forms.TextBox()
        Me.tb22 = New System.Windows.Forms.TextBox()
        Me.tb24 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.removeLight = New System.Windows.Forms.Button()
        Me.addLight = New System.Windows.Forms.Button()
        Me.testing1 = New System.Windows.Forms.GroupBox()
        Me.tb11 = New System.Windows.Forms.TextBox()
        Me.tb13 = New System.Windows.Forms.TextBox()
        Me.tb12 = New System.Windows.Forms.TextBox()
        Me.tb14 = New System.Windows.Forms.TextBox()
        Me.SFDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OFDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ND4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ND2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Axis_Area.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ND3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ND1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.squar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Saw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.w, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.alpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dwn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dkn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Domain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Domain1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Speed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Help_Menu.SuspendLayout()
        Me.right_C_Calc.SuspendLayout()
        Me.Tool_Menu.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.LW.SuspendLayout()
        Me.L4W.SuspendLayout()
        Me.PhaseBox.SuspendLayout()
        CType(Me.PhaseY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhaseX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sign45.SuspendLayout()
        CType(Me.NUDJZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Input.SuspendLayout()
        Me.CW.SuspendLayout()
        Me.Output.SuspendLayout()
        Me.PnlOut.SuspendLayout()
        Me.PnlEighn.SuspendLayout()
        Me.TotalMatter.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PnlInpt.SuspendLayout()
        Me.testing2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.testing1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Chart1
        '
        Me.Chart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Annotations1.LineColor = System.Drawing.Color.DarkRed
        Annotations1.Name = "LineAnnotation1"
        Me.Chart1.Annotations.Add(Annotations1)
        Me.Chart1.BorderSkin.BorderColor = System.Drawing.Color.DarkRed
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(0, 24)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.IsVisibleInLegend = False
        Series1.Legend = "Legend1"
        Series1.Name = "Wave"
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Double]
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Legend = "Legend1"
        Series2.Name = "Packet_up"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Legend = "Legend1"
        Series3.Name = "Packet_down"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastPoint
        Series4.Legend = "Legend1"
        Series4.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series4.Name = "Fourier"
        Series4.YValuesPerPoint = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastPoint
        Series5.Legend = "Legend1"
        Series5.MarkerSize = 1
        Series5.Name = "Axis_Area"
        Series5.YValuesPerPoint = 2
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Size = New System.Drawing.Size(834, 427)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        Title1.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        Title1.DockedToChartArea = "ChartArea1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Text = "Time= 0"
        Title2.Alignment = System.Drawing.ContentAlignment.TopLeft
        Title2.DockedToChartArea = "ChartArea1"
        Title2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.Name = "Title2"
        Title2.Text = "Number of terms= 0"
        Title2.Visible = False
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.Titles.Add(Title2)
        '
        'StepDraw
        '
        Me.StepDraw.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.StepDraw.Location = New System.Drawing.Point(0, 3)
        Me.StepDraw.Name = "StepDraw"
        Me.StepDraw.Size = New System.Drawing.Size(69, 22)
        Me.StepDraw.TabIndex = 1
        Me.StepDraw.Text = "Step Draw"
        Me.StepDraw.UseVisualStyleBackColor = True
        '
        'Timerw
        '
        '
        'NUD1
        '
        Me.NUD1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NUD1.DecimalPlaces = 1
        Me.NUD1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD1.Location = New System.Drawing.Point(36, 29)
        Me.NUD1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD1.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NUD1.Name = "NUD1"
        Me.NUD1.Size = New System.Drawing.Size(56, 20)
        Me.NUD1.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Rb2)
        Me.GroupBox1.Controls.Add(Me.RB1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(363, 48)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wave type"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(270, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "Fourier Serise"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(115, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(52, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "Beats"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Rb2
        '
        Me.Rb2.AutoSize = True
        Me.Rb2.Location = New System.Drawing.Point(173, 19)
        Me.Rb2.Name = "Rb2"
        Me.Rb2.Size = New System.Drawing.Size(91, 17)
        Me.Rb2.TabIndex = 3
        Me.Rb2.Text = "Wave Packet"
        Me.Rb2.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Checked = True
        Me.RB1.Location = New System.Drawing.Point(6, 19)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(103, 17)
        Me.RB1.TabIndex = 1
        Me.RB1.TabStop = True
        Me.RB1.Text = "Salitons Collision"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(780, 489)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(53, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Advance"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(0, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Time"
        '
        'ND4
        '
        Me.ND4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ND4.DecimalPlaces = 1
        Me.ND4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ND4.Location = New System.Drawing.Point(49, 64)
        Me.ND4.Name = "ND4"
        Me.ND4.Size = New System.Drawing.Size(59, 20)
        Me.ND4.TabIndex = 5
        Me.ND4.Value = New Decimal(New Integer() {25, 0, 0, 65536})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Axis-X"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(36, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Axis-Y"
        '
        'ND2
        '
        Me.ND2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ND2.DecimalPlaces = 1
        Me.ND2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ND2.Location = New System.Drawing.Point(117, 130)
        Me.ND2.Maximum = New Decimal(New Integer() {65, 0, 0, 65536})
        Me.ND2.Name = "ND2"
        Me.ND2.Size = New System.Drawing.Size(59, 20)
        Me.ND2.TabIndex = 3
        Me.ND2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(130, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Max"
        '
        'Axis_Area
        '
        Me.Axis_Area.Controls.Add(Me.Label28)
        Me.Axis_Area.Controls.Add(Me.Label2)
        Me.Axis_Area.Controls.Add(Me.TrackBar1)
        Me.Axis_Area.Controls.Add(Me.Label21)
        Me.Axis_Area.Controls.Add(Me.Label11)
        Me.Axis_Area.Controls.Add(Me.ND3)
        Me.Axis_Area.Controls.Add(Me.Label22)
        Me.Axis_Area.Controls.Add(Me.ND1)
        Me.Axis_Area.Controls.Add(Me.CB3)
        Me.Axis_Area.Controls.Add(Me.Label12)
        Me.Axis_Area.Controls.Add(Me.ND4)
        Me.Axis_Area.Controls.Add(Me.Label9)
        Me.Axis_Area.Controls.Add(Me.Label10)
        Me.Axis_Area.Controls.Add(Me.ND2)
        Me.Axis_Area.Location = New System.Drawing.Point(3, 3)
        Me.Axis_Area.Name = "Axis_Area"
        Me.Axis_Area.Size = New System.Drawing.Size(182, 156)
        Me.Axis_Area.TabIndex = 7
        Me.Axis_Area.TabStop = False
        Me.Axis_Area.Text = "Axis area and Speed draw"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(141, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 19
        Me.Label28.Text = "Speed"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Quality"
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(37, 17)
        Me.TrackBar1.Maximum = 5
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(108, 20)
        Me.TrackBar1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "تنظیم سرعت رسم" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "برای استفاده از این ابزار حتماً قسمت کمک را مطالعه کن" & _
                "ید.")
        Me.TrackBar1.Value = 2
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(113, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Min"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(62, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Min"
        '
        'ND3
        '
        Me.ND3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ND3.DecimalPlaces = 1
        Me.ND3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ND3.Location = New System.Drawing.Point(49, 90)
        Me.ND3.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ND3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.ND3.Name = "ND3"
        Me.ND3.Size = New System.Drawing.Size(59, 20)
        Me.ND3.TabIndex = 4
        Me.ND3.Value = New Decimal(New Integer() {25, 0, 0, -2147418112})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(114, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(27, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Max"
        '
        'ND1
        '
        Me.ND1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ND1.DecimalPlaces = 1
        Me.ND1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.ND1.Location = New System.Drawing.Point(50, 130)
        Me.ND1.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ND1.Minimum = New Decimal(New Integer() {65, 0, 0, -2147418112})
        Me.ND1.Name = "ND1"
        Me.ND1.Size = New System.Drawing.Size(59, 20)
        Me.ND1.TabIndex = 2
        Me.ND1.Value = New Decimal(New Integer() {3, 0, 0, -2147483648})
        '
        'CB3
        '
        Me.CB3.AutoSize = True
        Me.CB3.Location = New System.Drawing.Point(8, 41)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(83, 17)
        Me.CB3.TabIndex = 1
        Me.CB3.Text = "Auto Resize"
        Me.CB3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.squar)
        Me.TabPage4.Controls.Add(Me.Saw)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(569, 130)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fourier Serise Option"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rf2)
        Me.GroupBox3.Controls.Add(Me.rf1)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(116, 61)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Type"
        '
        'rf2
        '
        Me.rf2.AutoSize = True
        Me.rf2.Location = New System.Drawing.Point(6, 36)
        Me.rf2.Name = "rf2"
        Me.rf2.Size = New System.Drawing.Size(102, 17)
        Me.rf2.TabIndex = 1
        Me.rf2.Text = "Sawtooth Wave"
        Me.rf2.UseVisualStyleBackColor = True
        '
        'rf1
        '
        Me.rf1.AutoSize = True
        Me.rf1.Checked = True
        Me.rf1.Location = New System.Drawing.Point(6, 13)
        Me.rf1.Name = "rf1"
        Me.rf1.Size = New System.Drawing.Size(85, 17)
        Me.rf1.TabIndex = 1
        Me.rf1.TabStop = True
        Me.rf1.Text = "Squar Wave"
        Me.rf1.UseVisualStyleBackColor = True
        '
        'squar
        '
        Me.squar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.squar.Image = CType(resources.GetObject("squar.Image"), System.Drawing.Image)
        Me.squar.Location = New System.Drawing.Point(125, 0)
        Me.squar.Name = "squar"
        Me.squar.Size = New System.Drawing.Size(345, 101)
        Me.squar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.squar.TabIndex = 18
        Me.squar.TabStop = False
        '
        'Saw
        '
        Me.Saw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Saw.Image = CType(resources.GetObject("Saw.Image"), System.Drawing.Image)
        Me.Saw.Location = New System.Drawing.Point(125, 0)
        Me.Saw.Name = "Saw"
        Me.Saw.Size = New System.Drawing.Size(345, 101)
        Me.Saw.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Saw.TabIndex = 17
        Me.Saw.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.w)
        Me.TabPage2.Controls.Add(Me.beta)
        Me.TabPage2.Controls.Add(Me.k)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.alpha)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.dw)
        Me.TabPage2.Controls.Add(Me.dk)
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(569, 130)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Wave Packet Option"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "w"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Beta"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "k"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Alpha"
        '
        'w
        '
        Me.w.DecimalPlaces = 2
        Me.w.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.w.Location = New System.Drawing.Point(25, 18)
        Me.w.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.w.Name = "w"
        Me.w.Size = New System.Drawing.Size(52, 20)
        Me.w.TabIndex = 1
        Me.w.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'beta
        '
        Me.beta.DecimalPlaces = 2
        Me.beta.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.beta.Location = New System.Drawing.Point(72, 96)
        Me.beta.Name = "beta"
        Me.beta.Size = New System.Drawing.Size(52, 20)
        Me.beta.TabIndex = 6
        Me.beta.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'k
        '
        Me.k.DecimalPlaces = 2
        Me.k.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.k.Location = New System.Drawing.Point(25, 44)
        Me.k.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.k.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.k.Name = "k"
        Me.k.Size = New System.Drawing.Size(52, 20)
        Me.k.TabIndex = 3
        Me.k.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(93, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "dk"
        '
        'alpha
        '
        Me.alpha.DecimalPlaces = 2
        Me.alpha.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.alpha.Location = New System.Drawing.Point(72, 70)
        Me.alpha.Name = "alpha"
        Me.alpha.Size = New System.Drawing.Size(52, 20)
        Me.alpha.TabIndex = 5
        Me.alpha.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(93, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(21, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "dw"
        '
        'dw
        '
        Me.dw.DecimalPlaces = 2
        Me.dw.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dw.Location = New System.Drawing.Point(114, 18)
        Me.dw.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.dw.Name = "dw"
        Me.dw.Size = New System.Drawing.Size(52, 20)
        Me.dw.TabIndex = 2
        Me.dw.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'dk
        '
        Me.dk.DecimalPlaces = 2
        Me.dk.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dk.Location = New System.Drawing.Point(114, 44)
        Me.dk.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.dk.Name = "dk"
        Me.dk.Size = New System.Drawing.Size(52, 20)
        Me.dk.TabIndex = 4
        Me.dk.Value = New Decimal(New Integer() {7, 0, 0, 65536})
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(170, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(397, 129)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.wn)
        Me.TabPage3.Controls.Add(Me.kn)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.dwn)
        Me.TabPage3.Controls.Add(Me.dkn)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(569, 130)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Beats Option"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(114, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(453, 107)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "w"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "k"
        '
        'wn
        '
        Me.wn.DecimalPlaces = 2
        Me.wn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.wn.Location = New System.Drawing.Point(24, 8)
        Me.wn.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.wn.Name = "wn"
        Me.wn.Size = New System.Drawing.Size(52, 20)
        Me.wn.TabIndex = 1
        Me.wn.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'kn
        '
        Me.kn.DecimalPlaces = 2
        Me.kn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.kn.Location = New System.Drawing.Point(24, 34)
        Me.kn.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.kn.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.kn.Name = "kn"
        Me.kn.Size = New System.Drawing.Size(52, 20)
        Me.kn.TabIndex = 3
        Me.kn.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "dk"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "dw"
        '
        'dwn
        '
        Me.dwn.DecimalPlaces = 2
        Me.dwn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dwn.Location = New System.Drawing.Point(24, 65)
        Me.dwn.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.dwn.Name = "dwn"
        Me.dwn.Size = New System.Drawing.Size(52, 20)
        Me.dwn.TabIndex = 2
        Me.dwn.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'dkn
        '
        Me.dkn.DecimalPlaces = 2
        Me.dkn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.dkn.Location = New System.Drawing.Point(24, 91)
        Me.dkn.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.dkn.Name = "dkn"
        Me.dkn.Size = New System.Drawing.Size(52, 20)
        Me.dkn.TabIndex = 4
        Me.dkn.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Domain2)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.speed2)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Domain1)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Speed1)
        Me.TabPage1.Controls.Add(Me.CB2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.NUD2)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(569, 130)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Salitons Collision Option"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(260, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(307, 123)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(95, 87)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Peak 2"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(95, 29)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Peak 1"
        '
        'Domain2
        '
        Me.Domain2.DecimalPlaces = 1
        Me.Domain2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Domain2.Location = New System.Drawing.Point(203, 98)
        Me.Domain2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Domain2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Domain2.Name = "Domain2"
        Me.Domain2.Size = New System.Drawing.Size(51, 20)
        Me.Domain2.TabIndex = 12
        Me.Domain2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(142, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Amplitude"
        '
        'speed2
        '
        Me.speed2.Location = New System.Drawing.Point(203, 72)
        Me.speed2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.speed2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speed2.Name = "speed2"
        Me.speed2.Size = New System.Drawing.Size(51, 20)
        Me.speed2.TabIndex = 10
        Me.speed2.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(142, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Speed(m/s)"
        '
        'Domain1
        '
        Me.Domain1.DecimalPlaces = 1
        Me.Domain1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Domain1.Location = New System.Drawing.Point(203, 39)
        Me.Domain1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Domain1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Domain1.Name = "Domain1"
        Me.Domain1.Size = New System.Drawing.Size(51, 20)
        Me.Domain1.TabIndex = 8
        Me.Domain1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(142, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Amplitude"
        '
        'Speed1
        '
        Me.Speed1.Location = New System.Drawing.Point(203, 14)
        Me.Speed1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Speed1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Speed1.Name = "Speed1"
        Me.Speed1.Size = New System.Drawing.Size(51, 20)
        Me.Speed1.TabIndex = 6
        Me.Speed1.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'CB2
        '
        Me.CB2.AutoSize = True
        Me.CB2.Location = New System.Drawing.Point(6, 6)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(87, 17)
        Me.CB2.TabIndex = 4
        Me.CB2.Text = "Reverse one"
        Me.CB2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Approx."
        '
        'NUD2
        '
        Me.NUD2.Location = New System.Drawing.Point(3, 47)
        Me.NUD2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD2.Name = "NUD2"
        Me.NUD2.Size = New System.Drawing.Size(51, 20)
        Me.NUD2.TabIndex = 5
        Me.NUD2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(142, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Speed(m/s)"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(194, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(577, 156)
        Me.TabControl1.TabIndex = 7
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Location = New System.Drawing.Point(368, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(180, 48)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "View"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "2-Dimension"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(95, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "3-Dimension"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'lf
        '
        Me.lf.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lf.AutoSize = True
        Me.lf.Location = New System.Drawing.Point(0, 31)
        Me.lf.Name = "lf"
        Me.lf.Size = New System.Drawing.Size(52, 13)
        Me.lf.TabIndex = 0
        Me.lf.Text = "No. terms"
        '
        'nudf
        '
        Me.nudf.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.nudf.Location = New System.Drawing.Point(53, 29)
        Me.nudf.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudf.Name = "nudf"
        Me.nudf.Size = New System.Drawing.Size(56, 20)
        Me.nudf.TabIndex = 11
        '
        'Timerf
        '
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Axis_Area)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(3, 522)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(771, 163)
        Me.Panel2.TabIndex = 14
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PlayButton)
        Me.Panel1.Controls.Add(Me.StepDraw)
        Me.Panel1.Controls.Add(Me.NUD1)
        Me.Panel1.Controls.Add(Me.lf)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.nudf)
        Me.Panel1.Location = New System.Drawing.Point(3, 459)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(179, 55)
        Me.Panel1.TabIndex = 15
        '
        'PlayButton
        '
        Me.PlayButton.BackgroundImage = CType(resources.GetObject("PlayButton.BackgroundImage"), System.Drawing.Image)
        Me.PlayButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PlayButton.FlatAppearance.BorderSize = 0
        Me.PlayButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.PlayButton.Image = CType(resources.GetObject("PlayButton.Image"), System.Drawing.Image)
        Me.PlayButton.Location = New System.Drawing.Point(118, 21)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(42, 31)
        Me.PlayButton.TabIndex = 17
        Me.PlayButton.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Location = New System.Drawing.Point(194, 457)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(580, 58)
        Me.Panel3.TabIndex = 16
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "Waves v1.5"
        Me.NotifyIcon1.BalloonTipTitle = "N.Q.Example"
        Me.NotifyIcon1.ContextMenuStrip = Me.Help_Menu
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Waves v1.5 (N.Q.Example)"
        Me.NotifyIcon1.Visible = True
        '
        'Help_Menu
        '
        Me.Help_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tt_About, Me.tt_Exit})
        Me.Help_Menu.Name = "ContextMenuStrip1"
        Me.Help_Menu.Size = New System.Drawing.Size(108, 48)
        '
        'tt_About
        '
        Me.tt_About.Name = "tt_About"
        Me.tt_About.Size = New System.Drawing.Size(107, 22)
        Me.tt_About.Text = "&About"
        '
        'tt_Exit
        '
        Me.tt_Exit.Name = "tt_Exit"
        Me.tt_Exit.Size = New System.Drawing.Size(107, 22)
        Me.tt_Exit.Text = "&Exit"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Play.png")
        Me.ImageList1.Images.SetKeyName(1, "Pause.bmp")
        Me.ImageList1.Images.SetKeyName(2, "Play.png")
        Me.ImageList1.Images.SetKeyName(3, "Pause.bmp")
        '
        'right_C_Calc
        '
        Me.right_C_Calc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComboBoxPrecision})
        Me.right_C_Calc.Name = "right_C_Calc"
        Me.right_C_Calc.Size = New System.Drawing.Size(182, 31)
        '
        'ComboBoxPrecision
        '
        Me.ComboBoxPrecision.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxPrecision.AutoToolTip = True
        Me.ComboBoxPrecision.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.ComboBoxPrecision.Name = "ComboBoxPrecision"
        Me.ComboBoxPrecision.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBoxPrecision.Size = New System.Drawing.Size(121, 23)
        Me.ComboBoxPrecision.Text = "دقت=۲"
        Me.ComboBoxPrecision.ToolTipText = "گرد کردن ارقام اعشار"
        '
        'Tool_Menu
        '
        Me.Tool_Menu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tt_Tool, Me.tt_Help})
        Me.Tool_Menu.Location = New System.Drawing.Point(0, 0)
        Me.Tool_Menu.Name = "Tool_Menu"
        Me.Tool_Menu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.Tool_Menu.Size = New System.Drawing.Size(834, 24)
        Me.Tool_Menu.TabIndex = 20
        Me.Tool_Menu.Text = "MenuStrip1"
        '
        'tt_Tool
        '
        Me.tt_Tool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DrawWavesToolStripMenuItem, Me.JonzMatrixToolStripMenuItem})
        Me.tt_Tool.Name = "tt_Tool"
        Me.tt_Tool.Size = New System.Drawing.Size(48, 20)
        Me.tt_Tool.Text = "Tools"
        '
        'DrawWavesToolStripMenuItem
        '
        Me.DrawWavesToolStripMenuItem.Checked = True
        Me.DrawWavesToolStripMenuItem.CheckOnClick = True
        Me.DrawWavesToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DrawWavesToolStripMenuItem.Name = "DrawWavesToolStripMenuItem"
        Me.DrawWavesToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.DrawWavesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.DrawWavesToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.DrawWavesToolStripMenuItem.Text = "Draw &Waves"
        '
        'JonzMatrixToolStripMenuItem
        '
        Me.JonzMatrixToolStripMenuItem.CheckOnClick = True
        Me.JonzMatrixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Jonse2ToolStripMenuItem1, Me.OpenFileToolStripMenuItem2, Me.SaveSessionToolStripMenuItem})
        Me.JonzMatrixToolStripMenuItem.Name = "JonzMatrixToolStripMenuItem"
        Me.JonzMatrixToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.JonzMatrixToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.JonzMatrixToolStripMenuItem.Text = "&Jonse Calc."
        '
        'Jonse2ToolStripMenuItem1
        '
        Me.Jonse2ToolStripMenuItem1.Name = "Jonse2ToolStripMenuItem1"
        Me.Jonse2ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.Jonse2ToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.Jonse2ToolStripMenuItem1.Text = "&Jonse Calc."
        '
        'OpenFileToolStripMenuItem2
        '
        Me.OpenFileToolStripMenuItem2.Image = CType(resources.GetObject("OpenFileToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.OpenFileToolStripMenuItem2.Name = "OpenFileToolStripMenuItem2"
        Me.OpenFileToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenFileToolStripMenuItem2.Size = New System.Drawing.Size(194, 22)
        Me.OpenFileToolStripMenuItem2.Text = "&Open Session"
        '
        'SaveSessionToolStripMenuItem
        '
        Me.SaveSessionToolStripMenuItem.Image = CType(resources.GetObject("SaveSessionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveSessionToolStripMenuItem.Name = "SaveSessionToolStripMenuItem"
        Me.SaveSessionToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveSessionToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SaveSessionToolStripMenuItem.Text = "&Save Session as"
        '
        'tt_Help
        '
        Me.tt_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.tt_Help.Name = "tt_Help"
        Me.tt_Help.Size = New System.Drawing.Size(44, 20)
        Me.tt_Help.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Image = CType(resources.GetObject("HelpToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeyDisplayString = ""
        Me.HelpToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        Me.HelpToolStripMenuItem1.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AboutToolStripMenuItem.Text = "&About Waves"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        Me.ToolTip1.ShowAlways = True
        '
        'Change
        '
        Me.Change.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Change.BackColor = System.Drawing.SystemColors.Control
        Me.Change.Enabled = False
        Me.Change.Font = New System.Drawing.Font("B Yekan", 11.25!)
        Me.Change.Location = New System.Drawing.Point(460, 3)
        Me.Change.Name = "Change"
        Me.Change.Size = New System.Drawing.Size(59, 35)
        Me.Change.TabIndex = 1
        Me.Change.Text = "تغییر"
        Me.ToolTip1.SetToolTip(Me.Change, "می" & Global.Microsoft.VisualBasic.ChrW(8204) & "توانید عنصر انتخابی را عوض کنید")
        Me.Change.UseVisualStyleBackColor = True
        '
        'Labelsample
        '
        Me.Labelsample.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Labelsample.AutoSize = True
        Me.Labelsample.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Labelsample.Location = New System.Drawing.Point(474, 41)
        Me.Labelsample.Name = "Labelsample"
        Me.Labelsample.Size = New System.Drawing.Size(352, 16)
        Me.Labelsample.TabIndex = 0
        Me.Labelsample.Text = "1e-2i, exp(4i), -2.5i, -i, 3.5:" & Global.Microsoft.VisualBasic.ChrW(8207) & Global.Microsoft.VisualBasic.ChrW(8206) & "نمونه" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی ورودی" & Global.Microsoft.VisualBasic.ChrW(8206)
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Font = New System.Drawing.Font("B Homa", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 29
        Me.ListBox1.Location = New System.Drawing.Point(102, 108)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBox1.Size = New System.Drawing.Size(478, 236)
        Me.ListBox1.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Font = New System.Drawing.Font("B Yekan", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.Location = New System.Drawing.Point(294, 81)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 26)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "لیست مواد"
        '
        'up
        '
        Me.up.BackgroundImage = CType(resources.GetObject("up.BackgroundImage"), System.Drawing.Image)
        Me.up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.up.Enabled = False
        Me.up.Location = New System.Drawing.Point(61, 242)
        Me.up.Name = "up"
        Me.up.Size = New System.Drawing.Size(31, 30)
        Me.up.TabIndex = 7
        Me.up.UseVisualStyleBackColor = True
        '
        'Down
        '
        Me.Down.BackgroundImage = CType(resources.GetObject("Down.BackgroundImage"), System.Drawing.Image)
        Me.Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Down.Enabled = False
        Me.Down.Location = New System.Drawing.Point(61, 278)
        Me.Down.Name = "Down"
        Me.Down.Size = New System.Drawing.Size(31, 30)
        Me.Down.TabIndex = 8
        Me.Down.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.LabelMatter)
        Me.GroupBox5.Controls.Add(Me.LW)
        Me.GroupBox5.Controls.Add(Me.L4W)
        Me.GroupBox5.Controls.Add(Me.PhaseBox)
        Me.GroupBox5.Controls.Add(Me.Sign45)
        Me.GroupBox5.Controls.Add(Me.AddToList)
        Me.GroupBox5.Controls.Add(Me.NUDJZ1)
        Me.GroupBox5.Controls.Add(Me.Input)
        Me.GroupBox5.Controls.Add(Me.CW)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(597, 95)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox5.Size = New System.Drawing.Size(227, 307)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ویرایش گزینه" & Global.Microsoft.VisualBasic.ChrW(8204) & "ها"
        '
        'LabelMatter
        '
        Me.LabelMatter.AutoSize = True
        Me.LabelMatter.Font = New System.Drawing.Font("B Homa", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelMatter.Location = New System.Drawing.Point(8, 13)
        Me.LabelMatter.Name = "LabelMatter"
        Me.LabelMatter.Size = New System.Drawing.Size(39, 23)
        Me.LabelMatter.TabIndex = 0
        Me.LabelMatter.Text = "(ماده)"
        '
        'LW
        '
        Me.LW.Controls.Add(Me.R45)
        Me.LW.Controls.Add(Me.GHAEM)
        Me.LW.Controls.Add(Me.OFOGHI)
        Me.LW.Enabled = False
        Me.LW.Font = New System.Drawing.Font("B Yekan", 11.0!)
        Me.LW.Location = New System.Drawing.Point(6, 25)
        Me.LW.Name = "LW"
        Me.LW.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LW.Size = New System.Drawing.Size(216, 48)
        Me.LW.TabIndex = 1
        Me.LW.TabStop = False
        Me.LW.Text = "محور تراگسیل"
        '
        'R45
        '
        Me.R45.AutoSize = True
        Me.R45.Location = New System.Drawing.Point(62, 19)
        Me.R45.Name = "R45"
        Me.R45.Size = New System.Drawing.Size(78, 27)
        Me.R45.TabIndex = 2
        Me.R45.TabStop = True
        Me.R45.Text = "45 درجه"
        Me.R45.UseVisualStyleBackColor = True
        '
        'GHAEM
        '
        Me.GHAEM.AutoSize = True
        Me.GHAEM.Location = New System.Drawing.Point(5, 19)
        Me.GHAEM.Name = "GHAEM"
        Me.GHAEM.Size = New System.Drawing.Size(51, 27)
        Me.GHAEM.TabIndex = 1
        Me.GHAEM.Text = "قائم"
        Me.GHAEM.UseVisualStyleBackColor = True
        '
        'OFOGHI
        '
        Me.OFOGHI.AutoSize = True
        Me.OFOGHI.Checked = True
        Me.OFOGHI.Location = New System.Drawing.Point(146, 19)
        Me.OFOGHI.Name = "OFOGHI"
        Me.OFOGHI.Size = New System.Drawing.Size(54, 27)
        Me.OFOGHI.TabIndex = 0
        Me.OFOGHI.TabStop = True
        Me.OFOGHI.Text = "افقی"
        Me.OFOGHI.UseVisualStyleBackColor = True
        '
        'L4W
        '
        Me.L4W.Controls.Add(Me.T45)
        Me.L4W.Controls.Add(Me.TGHAEM)
        Me.L4W.Controls.Add(Me.TOFOGHI)
        Me.L4W.Enabled = False
        Me.L4W.Font = New System.Drawing.Font("B Yekan", 11.0!)
        Me.L4W.Location = New System.Drawing.Point(6, 67)
        Me.L4W.Name = "L4W"
        Me.L4W.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.L4W.Size = New System.Drawing.Size(216, 48)
        Me.L4W.TabIndex = 2
        Me.L4W.TabStop = False
        Me.L4W.Text = "محور تند"
        '
        'T45
        '
        Me.T45.AutoSize = True
        Me.T45.Location = New System.Drawing.Point(62, 19)
        Me.T45.Name = "T45"
        Me.T45.Size = New System.Drawing.Size(78, 27)
        Me.T45.TabIndex = 2
        Me.T45.TabStop = True
        Me.T45.Text = "45 درجه"
        Me.T45.UseVisualStyleBackColor = True
        '
        'TGHAEM
        '
        Me.TGHAEM.AutoSize = True
        Me.TGHAEM.Location = New System.Drawing.Point(6, 19)
        Me.TGHAEM.Name = "TGHAEM"
        Me.TGHAEM.Size = New System.Drawing.Size(51, 27)
        Me.TGHAEM.TabIndex = 1
        Me.TGHAEM.TabStop = True
        Me.TGHAEM.Text = "قائم"
        Me.TGHAEM.UseVisualStyleBackColor = True
        '
        'TOFOGHI
        '
        Me.TOFOGHI.AutoSize = True
        Me.TOFOGHI.Checked = True
        Me.TOFOGHI.Location = New System.Drawing.Point(146, 19)
        Me.TOFOGHI.Name = "TOFOGHI"
        Me.TOFOGHI.Size = New System.Drawing.Size(54, 27)
        Me.TOFOGHI.TabIndex = 0
        Me.TOFOGHI.TabStop = True
        Me.TOFOGHI.Text = "افقی"
        Me.TOFOGHI.UseVisualStyleBackColor = True
        '
        'PhaseBox
        '
        Me.PhaseBox.Controls.Add(Me.Label34)
        Me.PhaseBox.Controls.Add(Me.Label33)
        Me.PhaseBox.Controls.Add(Me.PhaseY)
        Me.PhaseBox.Controls.Add(Me.PhaseX)
        Me.PhaseBox.Enabled = False
        Me.PhaseBox.Font = New System.Drawing.Font("B Yekan", 10.0!)
        Me.PhaseBox.Location = New System.Drawing.Point(9, 111)
        Me.PhaseBox.Name = "PhaseBox"
        Me.PhaseBox.Size = New System.Drawing.Size(90, 87)
        Me.PhaseBox.TabIndex = 3
        Me.PhaseBox.TabStop = False
        Me.PhaseBox.Text = "فاز(درجه)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(67, 55)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 21)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Y"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(67, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 21)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "X"
        '
        'PhaseY
        '
        Me.PhaseY.DecimalPlaces = 2
        Me.PhaseY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PhaseY.Location = New System.Drawing.Point(6, 55)
        Me.PhaseY.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.PhaseY.Name = "PhaseY"
        Me.PhaseY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhaseY.Size = New System.Drawing.Size(59, 20)
        Me.PhaseY.TabIndex = 1
        '
        'PhaseX
        '
        Me.PhaseX.DecimalPlaces = 2
        Me.PhaseX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PhaseX.Location = New System.Drawing.Point(6, 24)
        Me.PhaseX.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.PhaseX.Name = "PhaseX"
        Me.PhaseX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PhaseX.Size = New System.Drawing.Size(59, 20)
        Me.PhaseX.TabIndex = 0
        '
        'Sign45
        '
        Me.Sign45.Controls.Add(Me.mn)
        Me.Sign45.Controls.Add(Me.pl)
        Me.Sign45.Enabled = False
        Me.Sign45.Font = New System.Drawing.Font("B Yekan", 9.0!)
        Me.Sign45.Location = New System.Drawing.Point(101, 157)
        Me.Sign45.Name = "Sign45"
        Me.Sign45.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Sign45.Size = New System.Drawing.Size(121, 40)
        Me.Sign45.TabIndex = 5
        Me.Sign45.TabStop = False
        Me.Sign45.Text = "علامت 45 درجه"
        '
        'mn
        '
        Me.mn.AutoSize = True
        Me.mn.Location = New System.Drawing.Point(3, 15)
        Me.mn.Name = "mn"
        Me.mn.Size = New System.Drawing.Size(48, 22)
        Me.mn.TabIndex = 1
        Me.mn.Text = "منفی"
        Me.mn.UseVisualStyleBackColor = True
        '
        'pl
        '
        Me.pl.AutoSize = True
        Me.pl.Checked = True
        Me.pl.Location = New System.Drawing.Point(58, 15)
        Me.pl.Name = "pl"
        Me.pl.Size = New System.Drawing.Size(49, 22)
        Me.pl.TabIndex = 0
        Me.pl.TabStop = True
        Me.pl.Text = "مثبت"
        Me.pl.UseVisualStyleBackColor = True
        '
        'AddToList
        '
        Me.AddToList.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AddToList.Location = New System.Drawing.Point(100, 271)
        Me.AddToList.Name = "AddToList"
        Me.AddToList.Size = New System.Drawing.Size(119, 29)
        Me.AddToList.TabIndex = 8
        Me.AddToList.Text = "اضافه به لیست"
        Me.AddToList.UseVisualStyleBackColor = True
        '
        'NUDJZ1
        '
        Me.NUDJZ1.Location = New System.Drawing.Point(6, 270)
        Me.NUDJZ1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUDJZ1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDJZ1.Name = "NUDJZ1"
        Me.NUDJZ1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NUDJZ1.Size = New System.Drawing.Size(34, 30)
        Me.NUDJZ1.TabIndex = 7
        Me.NUDJZ1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Input
        '
        Me.Input.Controls.Add(Me.in1)
        Me.Input.Controls.Add(Me.in3)
        Me.Input.Controls.Add(Me.in2)
        Me.Input.Controls.Add(Me.in4)
        Me.Input.Location = New System.Drawing.Point(12, 191)
        Me.Input.Name = "Input"
        Me.Input.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Input.Size = New System.Drawing.Size(200, 77)
        Me.Input.TabIndex = 6
        Me.Input.TabStop = False
        Me.Input.Text = "ماتریس ورودی"
        '
        'in1
        '
        Me.in1.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.in1.Location = New System.Drawing.Point(6, 24)
        Me.in1.Name = "in1"
        Me.in1.ReadOnly = True
        Me.in1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.in1.Size = New System.Drawing.Size(90, 21)
        Me.in1.TabIndex = 0
        Me.in1.Text = "1"
        Me.in1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'in3
        '
        Me.in3.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.in3.Location = New System.Drawing.Point(6, 50)
        Me.in3.Name = "in3"
        Me.in3.ReadOnly = True
        Me.in3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.in3.Size = New System.Drawing.Size(90, 21)
        Me.in3.TabIndex = 0
        Me.in3.Text = "0"
        Me.in3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'in2
        '
        Me.in2.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.in2.Location = New System.Drawing.Point(103, 24)
        Me.in2.Name = "in2"
        Me.in2.ReadOnly = True
        Me.in2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.in2.Size = New System.Drawing.Size(90, 21)
        Me.in2.TabIndex = 0
        Me.in2.Text = "0"
        Me.in2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'in4
        '
        Me.in4.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.in4.Location = New System.Drawing.Point(103, 50)
        Me.in4.Name = "in4"
        Me.in4.ReadOnly = True
        Me.in4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.in4.Size = New System.Drawing.Size(90, 21)
        Me.in4.TabIndex = 0
        Me.in4.Text = "1"
        Me.in4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CW
        '
        Me.CW.Controls.Add(Me.Chap)
        Me.CW.Controls.Add(Me.Rast)
        Me.CW.Enabled = False
        Me.CW.Font = New System.Drawing.Font("B Yekan", 11.0!)
        Me.CW.Location = New System.Drawing.Point(101, 110)
        Me.CW.Name = "CW"
        Me.CW.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CW.Size = New System.Drawing.Size(121, 48)
        Me.CW.TabIndex = 4
        Me.CW.TabStop = False
        Me.CW.Text = "محور گردش"
        '
        'Chap
        '
        Me.Chap.AutoSize = True
        Me.Chap.Location = New System.Drawing.Point(4, 18)
        Me.Chap.Name = "Chap"
        Me.Chap.Size = New System.Drawing.Size(49, 27)
        Me.Chap.TabIndex = 1
        Me.Chap.Text = "چپ"
        Me.Chap.UseVisualStyleBackColor = True
        '
        'Rast
        '
        Me.Rast.AutoSize = True
        Me.Rast.Checked = True
        Me.Rast.Location = New System.Drawing.Point(49, 18)
        Me.Rast.Name = "Rast"
        Me.Rast.Size = New System.Drawing.Size(62, 27)
        Me.Rast.TabIndex = 0
        Me.Rast.TabStop = True
        Me.Rast.Text = "راست"
        Me.Rast.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label27.Location = New System.Drawing.Point(43, 274)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "تعداد"
        '
        'Output
        '
        Me.Output.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Output.Controls.Add(Me.PnlOut)
        Me.Output.Controls.Add(Me.PnlEighn)
        Me.Output.Controls.Add(Me.Button1)
        Me.Output.Controls.Add(Me.Calculate)
        Me.Output.Controls.Add(Me.TotalMatter)
        Me.Output.Font = New System.Drawing.Font("B Mitra", 12.0!)
        Me.Output.Location = New System.Drawing.Point(61, 407)
        Me.Output.Name = "Output"
        Me.Output.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Output.Size = New System.Drawing.Size(773, 88)
        Me.Output.TabIndex = 11
        Me.Output.TabStop = False
        Me.Output.Text = "خروجی"
        '
        'PnlOut
        '
        Me.PnlOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PnlOut.Controls.Add(Me.ot2)
        Me.PnlOut.Controls.Add(Me.ot1)
        Me.PnlOut.Location = New System.Drawing.Point(392, 12)
        Me.PnlOut.Name = "PnlOut"
        Me.PnlOut.Size = New System.Drawing.Size(123, 71)
        Me.PnlOut.TabIndex = 23
        Me.PnlOut.TabStop = False
        Me.PnlOut.Text = "نتیجه" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی اپتیکی"
        '
        'ot2
        '
        Me.ot2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ot2.Location = New System.Drawing.Point(6, 46)
        Me.ot2.Name = "ot2"
        Me.ot2.ReadOnly = True
        Me.ot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ot2.Size = New System.Drawing.Size(110, 22)
        Me.ot2.TabIndex = 3
        Me.ot2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ot1
        '
        Me.ot1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ot1.Location = New System.Drawing.Point(6, 21)
        Me.ot1.Name = "ot1"
        Me.ot1.ReadOnly = True
        Me.ot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ot1.Size = New System.Drawing.Size(110, 22)
        Me.ot1.TabIndex = 2
        Me.ot1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PnlEighn
        '
        Me.PnlEighn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PnlEighn.Controls.Add(Me.lam2_val)
        Me.PnlEighn.Controls.Add(Me.lam1_val)
        Me.PnlEighn.Controls.Add(Me.Label36)
        Me.PnlEighn.Controls.Add(Me.otl11)
        Me.PnlEighn.Controls.Add(Me.Lamda2)
        Me.PnlEighn.Controls.Add(Me.otl22)
        Me.PnlEighn.Controls.Add(Me.Lamda1)
        Me.PnlEighn.Controls.Add(Me.otl12)
        Me.PnlEighn.Controls.Add(Me.otl21)
        Me.PnlEighn.Font = New System.Drawing.Font("B Mitra", 12.0!)
        Me.PnlEighn.Location = New System.Drawing.Point(5, 12)
        Me.PnlEighn.Name = "PnlEighn"
        Me.PnlEighn.Size = New System.Drawing.Size(380, 71)
        Me.PnlEighn.TabIndex = 22
        Me.PnlEighn.TabStop = False
        Me.PnlEighn.Text = "نتیجه" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی ویژه بردار"
        '
        'lam2_val
        '
        Me.lam2_val.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lam2_val.AutoSize = True
        Me.lam2_val.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lam2_val.Location = New System.Drawing.Point(196, 35)
        Me.lam2_val.Name = "lam2_val"
        Me.lam2_val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lam2_val.Size = New System.Drawing.Size(0, 15)
        Me.lam2_val.TabIndex = 12
        '
        'lam1_val
        '
        Me.lam1_val.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lam1_val.AutoSize = True
        Me.lam1_val.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lam1_val.Location = New System.Drawing.Point(6, 35)
        Me.lam1_val.Name = "lam1_val"
        Me.lam1_val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lam1_val.Size = New System.Drawing.Size(0, 15)
        Me.lam1_val.TabIndex = 11
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label36.Location = New System.Drawing.Point(189, 12)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(1, 57)
        Me.Label36.TabIndex = 0
        '
        'otl11
        '
        Me.otl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.otl11.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.otl11.Location = New System.Drawing.Point(91, 19)
        Me.otl11.Name = "otl11"
        Me.otl11.ReadOnly = True
        Me.otl11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.otl11.Size = New System.Drawing.Size(92, 22)
        Me.otl11.TabIndex = 7
        Me.otl11.Tag = ""
        Me.otl11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lamda2
        '
        Me.Lamda2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Lamda2.AutoSize = True
        Me.Lamda2.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.Lamda2.Location = New System.Drawing.Point(193, 19)
        Me.Lamda2.Name = "Lamda2"
        Me.Lamda2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lamda2.Size = New System.Drawing.Size(35, 14)
        Me.Lamda2.TabIndex = 6
        Me.Lamda2.Text = "Lam2"
        '
        'otl22
        '
        Me.otl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.otl22.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.otl22.Location = New System.Drawing.Point(283, 45)
        Me.otl22.Name = "otl22"
        Me.otl22.ReadOnly = True
        Me.otl22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.otl22.Size = New System.Drawing.Size(92, 22)
        Me.otl22.TabIndex = 10
        Me.otl22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lamda1
        '
        Me.Lamda1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lamda1.AutoSize = True
        Me.Lamda1.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.Lamda1.Location = New System.Drawing.Point(1, 19)
        Me.Lamda1.Name = "Lamda1"
        Me.Lamda1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lamda1.Size = New System.Drawing.Size(35, 14)
        Me.Lamda1.TabIndex = 5
        Me.Lamda1.Text = "Lam1"
        '
        'otl12
        '
        Me.otl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.otl12.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.otl12.Location = New System.Drawing.Point(91, 46)
        Me.otl12.Name = "otl12"
        Me.otl12.ReadOnly = True
        Me.otl12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.otl12.Size = New System.Drawing.Size(92, 22)
        Me.otl12.TabIndex = 8
        Me.otl12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'otl21
        '
        Me.otl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.otl21.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold)
        Me.otl21.Location = New System.Drawing.Point(283, 21)
        Me.otl21.Name = "otl21"
        Me.otl21.ReadOnly = True
        Me.otl21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.otl21.Size = New System.Drawing.Size(92, 22)
        Me.otl21.TabIndex = 9
        Me.otl21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Button1.Location = New System.Drawing.Point(719, 58)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(53, 25)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Advance"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Calculate
        '
        Me.Calculate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Calculate.ContextMenuStrip = Me.right_C_Calc
        Me.Calculate.Font = New System.Drawing.Font("B Mitra", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calculate.Location = New System.Drawing.Point(708, 21)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.Size = New System.Drawing.Size(60, 36)
        Me.Calculate.TabIndex = 1
        Me.Calculate.Text = "محاسبه"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'TotalMatter
        '
        Me.TotalMatter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalMatter.Controls.Add(Me.TM1)
        Me.TotalMatter.Controls.Add(Me.TM3)
        Me.TotalMatter.Controls.Add(Me.TM2)
        Me.TotalMatter.Controls.Add(Me.TM4)
        Me.TotalMatter.Font = New System.Drawing.Font("B Mitra", 12.0!)
        Me.TotalMatter.Location = New System.Drawing.Point(522, 12)
        Me.TotalMatter.Name = "TotalMatter"
        Me.TotalMatter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotalMatter.Size = New System.Drawing.Size(179, 71)
        Me.TotalMatter.TabIndex = 2
        Me.TotalMatter.TabStop = False
        Me.TotalMatter.Text = "ماده خروجی"
        '
        'TM1
        '
        Me.TM1.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TM1.Location = New System.Drawing.Point(6, 21)
        Me.TM1.Name = "TM1"
        Me.TM1.ReadOnly = True
        Me.TM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TM1.Size = New System.Drawing.Size(82, 21)
        Me.TM1.TabIndex = 0
        Me.TM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TM3
        '
        Me.TM3.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TM3.Location = New System.Drawing.Point(6, 47)
        Me.TM3.Name = "TM3"
        Me.TM3.ReadOnly = True
        Me.TM3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TM3.Size = New System.Drawing.Size(82, 21)
        Me.TM3.TabIndex = 2
        Me.TM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TM2
        '
        Me.TM2.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TM2.Location = New System.Drawing.Point(93, 21)
        Me.TM2.Name = "TM2"
        Me.TM2.ReadOnly = True
        Me.TM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TM2.Size = New System.Drawing.Size(82, 21)
        Me.TM2.TabIndex = 1
        Me.TM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TM4
        '
        Me.TM4.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TM4.Location = New System.Drawing.Point(93, 47)
        Me.TM4.Name = "TM4"
        Me.TM4.ReadOnly = True
        Me.TM4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TM4.Size = New System.Drawing.Size(82, 21)
        Me.TM4.TabIndex = 3
        Me.TM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lights
        '
        Me.Lights.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lights.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Lights.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Lights.Font = New System.Drawing.Font("B Mitra", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lights.ForeColor = System.Drawing.Color.DimGray
        Me.Lights.FormattingEnabled = True
        Me.Lights.Items.AddRange(New Object() {"1) نور قطبیده خطی", "2) نور قطبیده دایره ای", "3) نور قطبیده بیضوی"})
        Me.Lights.Location = New System.Drawing.Point(472, 6)
        Me.Lights.Name = "Lights"
        Me.Lights.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Lights.Size = New System.Drawing.Size(352, 32)
        Me.Lights.TabIndex = 1
        Me.Lights.Text = "یک نور انتخاب کنید"
        '
        'Label_Empty
        '
        Me.Label_Empty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label_Empty.AutoSize = True
        Me.Label_Empty.BackColor = System.Drawing.Color.White
        Me.Label_Empty.Font = New System.Drawing.Font("B Kamran", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label_Empty.Location = New System.Drawing.Point(300, 204)
        Me.Label_Empty.Name = "Label_Empty"
        Me.Label_Empty.Size = New System.Drawing.Size(64, 40)
        Me.Label_Empty.TabIndex = 0
        Me.Label_Empty.Text = "(خالی)"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(-3, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(839, 1)
        Me.Label3.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BackColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(-8, 405)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(845, 1)
        Me.Label30.TabIndex = 0
        '
        'Matters
        '
        Me.Matters.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Matters.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.Matters.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Matters.Font = New System.Drawing.Font("B Mitra", 13.0!)
        Me.Matters.ForeColor = System.Drawing.Color.DimGray
        Me.Matters.FormattingEnabled = True
        Me.Matters.Items.AddRange(New Object() {"1) قطبی" & Global.Microsoft.VisualBasic.ChrW(8204) & "گر خطی", "2) تیغه" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی یک چهارم موج", "3) تیغه" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی یک دوم موج", "4) تغییر دهنده" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی نسبی فاز", "5) قطبی" & Global.Microsoft.VisualBasic.ChrW(8204) & "گر دایره" & Global.Microsoft.VisualBasic.ChrW(8204) & "ای"})
        Me.Matters.Location = New System.Drawing.Point(597, 67)
        Me.Matters.Name = "Matters"
        Me.Matters.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Matters.Size = New System.Drawing.Size(227, 32)
        Me.Matters.TabIndex = 3
        Me.Matters.Text = "یک ماده انتخاب کنید"
        '
        'Topl
        '
        Me.Topl.BackgroundImage = CType(resources.GetObject("Topl.BackgroundImage"), System.Drawing.Image)
        Me.Topl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Topl.Enabled = False
        Me.Topl.Location = New System.Drawing.Point(61, 206)
        Me.Topl.Name = "Topl"
        Me.Topl.Size = New System.Drawing.Size(31, 30)
        Me.Topl.TabIndex = 6
        Me.Topl.UseVisualStyleBackColor = True
        '
        'Bottoml
        '
        Me.Bottoml.BackgroundImage = CType(resources.GetObject("Bottoml.BackgroundImage"), System.Drawing.Image)
        Me.Bottoml.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Bottoml.Enabled = False
        Me.Bottoml.Location = New System.Drawing.Point(61, 314)
        Me.Bottoml.Name = "Bottoml"
        Me.Bottoml.Size = New System.Drawing.Size(31, 30)
        Me.Bottoml.TabIndex = 9
        Me.Bottoml.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.Change)
        Me.Panel5.Controls.Add(Me.ClearList)
        Me.Panel5.Controls.Add(Me.SelectedDelete)
        Me.Panel5.Controls.Add(Me.AllDelete)
        Me.Panel5.Controls.Add(Me.Labelcount)
        Me.Panel5.Controls.Add(Me.LabelIndex)
        Me.Panel5.Location = New System.Drawing.Point(61, 355)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel5.Size = New System.Drawing.Size(530, 42)
        Me.Panel5.TabIndex = 10
        '
        'ClearList
        '
        Me.ClearList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClearList.Enabled = False
        Me.ClearList.Font = New System.Drawing.Font("B Yekan", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ClearList.Location = New System.Drawing.Point(0, 4)
        Me.ClearList.Name = "ClearList"
        Me.ClearList.Size = New System.Drawing.Size(108, 35)
        Me.ClearList.TabIndex = 4
        Me.ClearList.Text = "پاک کردن لیست"
        Me.ClearList.UseVisualStyleBackColor = True
        '
        'SelectedDelete
        '
        Me.SelectedDelete.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SelectedDelete.AutoSize = True
        Me.SelectedDelete.Checked = True
        Me.SelectedDelete.Font = New System.Drawing.Font("B Mitra", 13.25!)
        Me.SelectedDelete.Location = New System.Drawing.Point(155, 5)
        Me.SelectedDelete.Name = "SelectedDelete"
        Me.SelectedDelete.Size = New System.Drawing.Size(66, 29)
        Me.SelectedDelete.TabIndex = 3
        Me.SelectedDelete.TabStop = True
        Me.SelectedDelete.Text = "انتخابی"
        Me.SelectedDelete.UseVisualStyleBackColor = True
        '
        'AllDelete
        '
        Me.AllDelete.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AllDelete.AutoSize = True
        Me.AllDelete.Font = New System.Drawing.Font("B Mitra", 13.25!)
        Me.AllDelete.Location = New System.Drawing.Point(104, 5)
        Me.AllDelete.Name = "AllDelete"
        Me.AllDelete.Size = New System.Drawing.Size(51, 29)
        Me.AllDelete.TabIndex = 2
        Me.AllDelete.Text = "همه"
        Me.AllDelete.UseVisualStyleBackColor = True
        '
        'Labelcount
        '
        Me.Labelcount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Labelcount.AutoSize = True
        Me.Labelcount.Font = New System.Drawing.Font("B Mitra", 12.75!)
        Me.Labelcount.Location = New System.Drawing.Point(252, 10)
        Me.Labelcount.Name = "Labelcount"
        Me.Labelcount.Size = New System.Drawing.Size(31, 24)
        Me.Labelcount.TabIndex = 0
        Me.Labelcount.Text = "تعداد"
        '
        'LabelIndex
        '
        Me.LabelIndex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelIndex.AutoSize = True
        Me.LabelIndex.Font = New System.Drawing.Font("B Mitra", 12.75!)
        Me.LabelIndex.Location = New System.Drawing.Point(354, 9)
        Me.LabelIndex.Name = "LabelIndex"
        Me.LabelIndex.Size = New System.Drawing.Size(40, 24)
        Me.LabelIndex.TabIndex = 0
        Me.LabelIndex.Text = "اندیس"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("B Yekan", 14.25!)
        Me.Label31.Location = New System.Drawing.Point(0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 62)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "گام ۱"
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("B Yekan", 14.25!)
        Me.Label32.Location = New System.Drawing.Point(0, 63)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 342)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "گام ۲"
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.BackColor = System.Drawing.Color.Teal
        Me.Label35.Font = New System.Drawing.Font("B Yekan", 14.25!)
        Me.Label35.Location = New System.Drawing.Point(0, 406)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 89)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "گام ۳"
        '
        'PnlInpt
        '
        Me.PnlInpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlInpt.Controls.Add(Me.pli2)
        Me.PnlInpt.Controls.Add(Me.pli1)
        Me.PnlInpt.Font = New System.Drawing.Font("B Mitra", 12.75!)
        Me.PnlInpt.Location = New System.Drawing.Point(60, 1)
        Me.PnlInpt.Name = "PnlInpt"
        Me.PnlInpt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PnlInpt.Size = New System.Drawing.Size(370, 60)
        Me.PnlInpt.TabIndex = 2
        Me.PnlInpt.TabStop = False
        Me.PnlInpt.Text = "نور قطبیده" & Global.Microsoft.VisualBasic.ChrW(8204) & "ی ورودی "
        '
        'pli2
        '
        Me.pli2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pli2.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pli2.Location = New System.Drawing.Point(199, 26)
        Me.pli2.Name = "pli2"
        Me.pli2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pli2.Size = New System.Drawing.Size(166, 26)
        Me.pli2.TabIndex = 1
        Me.pli2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pli1
        '
        Me.pli1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pli1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pli1.Location = New System.Drawing.Point(7, 26)
        Me.pli1.Name = "pli1"
        Me.pli1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pli1.Size = New System.Drawing.Size(166, 26)
        Me.pli1.TabIndex = 0
        Me.pli1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'testing2
        '
        Me.testing2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.testing2.Controls.Add(Me.tb21)
        Me.testing2.Controls.Add(Me.tb23)
        Me.testing2.Controls.Add(Me.tb22)
        Me.testing2.Controls.Add(Me.tb24)
        Me.testing2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.testing2.Location = New System.Drawing.Point(287, 273)
        Me.testing2.Name = "testing2"
        Me.testing2.Size = New System.Drawing.Size(179, 71)
        Me.testing2.TabIndex = 5
        Me.testing2.TabStop = False
        Me.testing2.Text = "B2"
        Me.testing2.Visible = False
        '
        'tb21
        '
        Me.tb21.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb21.Location = New System.Drawing.Point(6, 21)
        Me.tb21.Name = "tb21"
        Me.tb21.ReadOnly = True
        Me.tb21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb21.Size = New System.Drawing.Size(82, 21)
        Me.tb21.TabIndex = 0
        Me.tb21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb23
        '
        Me.tb23.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb23.Location = New System.Drawing.Point(6, 47)
        Me.tb23.Name = "tb23"
        Me.tb23.ReadOnly = True
        Me.tb23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb23.Size = New System.Drawing.Size(82, 21)
        Me.tb23.TabIndex = 2
        Me.tb23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb22
        '
        Me.tb22.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb22.Location = New System.Drawing.Point(93, 21)
        Me.tb22.Name = "tb22"
        Me.tb22.ReadOnly = True
        Me.tb22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb22.Size = New System.Drawing.Size(82, 21)
        Me.tb22.TabIndex = 1
        Me.tb22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb24
        '
        Me.tb24.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb24.Location = New System.Drawing.Point(93, 47)
        Me.tb24.Name = "tb24"
        Me.tb24.ReadOnly = True
        Me.tb24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb24.Size = New System.Drawing.Size(82, 21)
        Me.tb24.TabIndex = 3
        Me.tb24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.removeLight)
        Me.Panel4.Controls.Add(Me.addLight)
        Me.Panel4.Controls.Add(Me.testing2)
        Me.Panel4.Controls.Add(Me.testing1)
        Me.Panel4.Controls.Add(Me.PnlInpt)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Bottoml)
        Me.Panel4.Controls.Add(Me.Topl)
        Me.Panel4.Controls.Add(Me.Matters)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label_Empty)
        Me.Panel4.Controls.Add(Me.Lights)
        Me.Panel4.Controls.Add(Me.Output)
        Me.Panel4.Controls.Add(Me.GroupBox5)
        Me.Panel4.Controls.Add(Me.Down)
        Me.Panel4.Controls.Add(Me.up)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.ListBox1)
        Me.Panel4.Controls.Add(Me.Labelsample)
        Me.Panel4.Location = New System.Drawing.Point(0, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(834, 577)
        Me.Panel4.TabIndex = 0
        Me.Panel4.Visible = False
        '
        'removeLight
        '
        Me.removeLight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.removeLight.BackColor = System.Drawing.Color.Transparent
        Me.removeLight.BackgroundImage = CType(resources.GetObject("removeLight.BackgroundImage"), System.Drawing.Image)
        Me.removeLight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.removeLight.Font = New System.Drawing.Font("Lucida Bright", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.removeLight.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.removeLight.Location = New System.Drawing.Point(436, 33)
        Me.removeLight.Name = "removeLight"
        Me.removeLight.Size = New System.Drawing.Size(28, 28)
        Me.removeLight.TabIndex = 15
        Me.removeLight.UseVisualStyleBackColor = False
        '
        'addLight
        '
        Me.addLight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.addLight.BackColor = System.Drawing.Color.Transparent
        Me.addLight.BackgroundImage = CType(resources.GetObject("addLight.BackgroundImage"), System.Drawing.Image)
        Me.addLight.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.addLight.Font = New System.Drawing.Font("Lucida Bright", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addLight.ForeColor = System.Drawing.Color.Lime
        Me.addLight.Location = New System.Drawing.Point(436, 6)
        Me.addLight.Name = "addLight"
        Me.addLight.Size = New System.Drawing.Size(28, 28)
        Me.addLight.TabIndex = 14
        Me.addLight.UseVisualStyleBackColor = False
        '
        'testing1
        '
        Me.testing1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.testing1.Controls.Add(Me.tb11)
        Me.testing1.Controls.Add(Me.tb13)
        Me.testing1.Controls.Add(Me.tb12)
        Me.testing1.Controls.Add(Me.tb14)
        Me.testing1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.testing1.Location = New System.Drawing.Point(102, 273)
        Me.testing1.Name = "testing1"
        Me.testing1.Size = New System.Drawing.Size(179, 71)
        Me.testing1.TabIndex = 4
        Me.testing1.TabStop = False
        Me.testing1.Text = "B1"
        Me.testing1.Visible = False
        '
        'tb11
        '
        Me.tb11.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb11.Location = New System.Drawing.Point(6, 21)
        Me.tb11.Name = "tb11"
        Me.tb11.ReadOnly = True
        Me.tb11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb11.Size = New System.Drawing.Size(82, 21)
        Me.tb11.TabIndex = 0
        Me.tb11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb13
        '
        Me.tb13.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb13.Location = New System.Drawing.Point(6, 47)
        Me.tb13.Name = "tb13"
        Me.tb13.ReadOnly = True
        Me.tb13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb13.Size = New System.Drawing.Size(82, 21)
        Me.tb13.TabIndex = 2
        Me.tb13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb12
        '
        Me.tb12.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb12.Location = New System.Drawing.Point(93, 21)
        Me.tb12.Name = "tb12"
        Me.tb12.ReadOnly = True
        Me.tb12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb12.Size = New System.Drawing.Size(82, 21)
        Me.tb12.TabIndex = 1
        Me.tb12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tb14
        '
        Me.tb14.Font = New System.Drawing.Font("Courier New", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tb14.Location = New System.Drawing.Point(93, 47)
        Me.tb14.Name = "tb14"
        Me.tb14.ReadOnly = True
        Me.tb14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tb14.Size = New System.Drawing.Size(82, 21)
        Me.tb14.TabIndex = 3
        Me.tb14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OFDialog1
        '
        Me.OFDialog1.FileName = "*.txt"
        '
        'MainForm
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 516)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Tool_Menu)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Resolution requirment:1024*768"
        Me.Text = "Waves v1.5"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ND4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ND2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Axis_Area.ResumeLayout(False)
        Me.Axis_Area.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ND3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ND1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.squar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Saw, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.w, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.alpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dwn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dkn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Domain2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Domain1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Speed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Help_Menu.ResumeLayout(False)
        Me.right_C_Calc.ResumeLayout(False)
        Me.Tool_Menu.ResumeLayout(False)
        Me.Tool_Menu.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.LW.ResumeLayout(False)
        Me.LW.PerformLayout()
        Me.L4W.ResumeLayout(False)
        Me.L4W.PerformLayout()
        Me.PhaseBox.ResumeLayout(False)
        Me.PhaseBox.PerformLayout()
        CType(Me.PhaseY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhaseX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sign45.ResumeLayout(False)
        Me.Sign45.PerformLayout()
        CType(Me.NUDJZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Input.ResumeLayout(False)
        Me.Input.PerformLayout()
        Me.CW.ResumeLayout(False)
        Me.CW.PerformLayout()
        Me.Output.ResumeLayout(False)
        Me.PnlOut.ResumeLayout(False)
        Me.PnlOut.PerformLayout()
        Me.PnlEighn.ResumeLayout(False)
        Me.PnlEighn.PerformLayout()
        Me.TotalMatter.ResumeLayout(False)
        Me.TotalMatter.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.PnlInpt.ResumeLayout(False)
        Me.PnlInpt.PerformLayout()
        Me.testing2.ResumeLayout(False)
        Me.testing2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.testing1.ResumeLayout(False)
        Me.testing1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
