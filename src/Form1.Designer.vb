<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.DailyLog = New System.Windows.Forms.TabPage()
        Me.FuelLog = New System.Windows.Forms.TabPage()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.RadarVar = New System.Windows.Forms.CheckBox()
        Me.OfficerBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AreaBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EndMilesBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StartMilesBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ShiftNotes = New System.Windows.Forms.RichTextBox()
        Me.CallType1 = New System.Windows.Forms.ComboBox()
        Me.Case1 = New System.Windows.Forms.TextBox()
        Me.Description1 = New System.Windows.Forms.TextBox()
        Me.Start1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DispatchCity = New System.Windows.Forms.ComboBox()
        Me.SICity = New System.Windows.Forms.ComboBox()
        Me.AssistCity = New System.Windows.Forms.ComboBox()
        Me.MovingCity = New System.Windows.Forms.ComboBox()
        Me.NonMovingCity = New System.Windows.Forms.ComboBox()
        Me.WrittenCity = New System.Windows.Forms.ComboBox()
        Me.VerbalCity = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ObligatedCity = New System.Windows.Forms.ComboBox()
        Me.ObligatedCounty = New System.Windows.Forms.ComboBox()
        Me.VerbalCounty = New System.Windows.Forms.ComboBox()
        Me.WrittenCounty = New System.Windows.Forms.ComboBox()
        Me.NonMovingCounty = New System.Windows.Forms.ComboBox()
        Me.MovingCounty = New System.Windows.Forms.ComboBox()
        Me.AssistCounty = New System.Windows.Forms.ComboBox()
        Me.SICounty = New System.Windows.Forms.ComboBox()
        Me.DispatchCounty = New System.Windows.Forms.ComboBox()
        Me.CountyJustice = New System.Windows.Forms.ComboBox()
        Me.ReportsCounty = New System.Windows.Forms.ComboBox()
        Me.PremCounty = New System.Windows.Forms.ComboBox()
        Me.AnimalCounty = New System.Windows.Forms.ComboBox()
        Me.PDCounty = New System.Windows.Forms.ComboBox()
        Me.PICounty = New System.Windows.Forms.ComboBox()
        Me.DUICounty = New System.Windows.Forms.ComboBox()
        Me.ArrestsCounty = New System.Windows.Forms.ComboBox()
        Me.CityJustice = New System.Windows.Forms.ComboBox()
        Me.ReportsCity = New System.Windows.Forms.ComboBox()
        Me.PremCity = New System.Windows.Forms.ComboBox()
        Me.AnimalCity = New System.Windows.Forms.ComboBox()
        Me.PDCity = New System.Windows.Forms.ComboBox()
        Me.PICity = New System.Windows.Forms.ComboBox()
        Me.DUICity = New System.Windows.Forms.ComboBox()
        Me.ArrestsCity = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.NonObligatedCounty = New System.Windows.Forms.ComboBox()
        Me.NonObligatedCity = New System.Windows.Forms.ComboBox()
        Me.CountyDistrict = New System.Windows.Forms.ComboBox()
        Me.CityDistrict = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TotalMilesBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.CallType5 = New System.Windows.Forms.ComboBox()
        Me.Case5 = New System.Windows.Forms.TextBox()
        Me.Description5 = New System.Windows.Forms.TextBox()
        Me.Time5 = New System.Windows.Forms.TextBox()
        Me.End5 = New System.Windows.Forms.TextBox()
        Me.Start5 = New System.Windows.Forms.TextBox()
        Me.CallType4 = New System.Windows.Forms.ComboBox()
        Me.Case4 = New System.Windows.Forms.TextBox()
        Me.Description4 = New System.Windows.Forms.TextBox()
        Me.Time4 = New System.Windows.Forms.TextBox()
        Me.End4 = New System.Windows.Forms.TextBox()
        Me.Start4 = New System.Windows.Forms.TextBox()
        Me.CallType3 = New System.Windows.Forms.ComboBox()
        Me.Case3 = New System.Windows.Forms.TextBox()
        Me.Description3 = New System.Windows.Forms.TextBox()
        Me.Time3 = New System.Windows.Forms.TextBox()
        Me.End3 = New System.Windows.Forms.TextBox()
        Me.Start3 = New System.Windows.Forms.TextBox()
        Me.CallType2 = New System.Windows.Forms.ComboBox()
        Me.Case2 = New System.Windows.Forms.TextBox()
        Me.Description2 = New System.Windows.Forms.TextBox()
        Me.Time2 = New System.Windows.Forms.TextBox()
        Me.End2 = New System.Windows.Forms.TextBox()
        Me.Start2 = New System.Windows.Forms.TextBox()
        Me.Time1 = New System.Windows.Forms.TextBox()
        Me.End1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Time11 = New System.Windows.Forms.TextBox()
        Me.End11 = New System.Windows.Forms.TextBox()
        Me.CallType15 = New System.Windows.Forms.ComboBox()
        Me.Case15 = New System.Windows.Forms.TextBox()
        Me.Description15 = New System.Windows.Forms.TextBox()
        Me.Time15 = New System.Windows.Forms.TextBox()
        Me.End15 = New System.Windows.Forms.TextBox()
        Me.Start15 = New System.Windows.Forms.TextBox()
        Me.CallType14 = New System.Windows.Forms.ComboBox()
        Me.Case14 = New System.Windows.Forms.TextBox()
        Me.Description14 = New System.Windows.Forms.TextBox()
        Me.Time14 = New System.Windows.Forms.TextBox()
        Me.End14 = New System.Windows.Forms.TextBox()
        Me.Start14 = New System.Windows.Forms.TextBox()
        Me.CallType13 = New System.Windows.Forms.ComboBox()
        Me.Case13 = New System.Windows.Forms.TextBox()
        Me.Description13 = New System.Windows.Forms.TextBox()
        Me.Time13 = New System.Windows.Forms.TextBox()
        Me.End13 = New System.Windows.Forms.TextBox()
        Me.Start13 = New System.Windows.Forms.TextBox()
        Me.CallType12 = New System.Windows.Forms.ComboBox()
        Me.Case12 = New System.Windows.Forms.TextBox()
        Me.Description12 = New System.Windows.Forms.TextBox()
        Me.Time12 = New System.Windows.Forms.TextBox()
        Me.End12 = New System.Windows.Forms.TextBox()
        Me.Start12 = New System.Windows.Forms.TextBox()
        Me.CallType11 = New System.Windows.Forms.ComboBox()
        Me.Case11 = New System.Windows.Forms.TextBox()
        Me.Description11 = New System.Windows.Forms.TextBox()
        Me.Start11 = New System.Windows.Forms.TextBox()
        Me.Time6 = New System.Windows.Forms.TextBox()
        Me.End6 = New System.Windows.Forms.TextBox()
        Me.CallType10 = New System.Windows.Forms.ComboBox()
        Me.Case10 = New System.Windows.Forms.TextBox()
        Me.Description10 = New System.Windows.Forms.TextBox()
        Me.Time10 = New System.Windows.Forms.TextBox()
        Me.End10 = New System.Windows.Forms.TextBox()
        Me.Start10 = New System.Windows.Forms.TextBox()
        Me.CallType9 = New System.Windows.Forms.ComboBox()
        Me.Case9 = New System.Windows.Forms.TextBox()
        Me.Description9 = New System.Windows.Forms.TextBox()
        Me.Time9 = New System.Windows.Forms.TextBox()
        Me.End9 = New System.Windows.Forms.TextBox()
        Me.Start9 = New System.Windows.Forms.TextBox()
        Me.CallType8 = New System.Windows.Forms.ComboBox()
        Me.Case8 = New System.Windows.Forms.TextBox()
        Me.Description8 = New System.Windows.Forms.TextBox()
        Me.Time8 = New System.Windows.Forms.TextBox()
        Me.End8 = New System.Windows.Forms.TextBox()
        Me.Start8 = New System.Windows.Forms.TextBox()
        Me.CallType7 = New System.Windows.Forms.ComboBox()
        Me.Case7 = New System.Windows.Forms.TextBox()
        Me.Description7 = New System.Windows.Forms.TextBox()
        Me.Time7 = New System.Windows.Forms.TextBox()
        Me.End7 = New System.Windows.Forms.TextBox()
        Me.Start7 = New System.Windows.Forms.TextBox()
        Me.CallType6 = New System.Windows.Forms.ComboBox()
        Me.Case6 = New System.Windows.Forms.TextBox()
        Me.Description6 = New System.Windows.Forms.TextBox()
        Me.Start6 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Time20 = New System.Windows.Forms.TextBox()
        Me.End20 = New System.Windows.Forms.TextBox()
        Me.CallType23 = New System.Windows.Forms.ComboBox()
        Me.Case23 = New System.Windows.Forms.TextBox()
        Me.Description23 = New System.Windows.Forms.TextBox()
        Me.Time23 = New System.Windows.Forms.TextBox()
        Me.End23 = New System.Windows.Forms.TextBox()
        Me.Start23 = New System.Windows.Forms.TextBox()
        Me.CallType22 = New System.Windows.Forms.ComboBox()
        Me.Case22 = New System.Windows.Forms.TextBox()
        Me.Description22 = New System.Windows.Forms.TextBox()
        Me.Time22 = New System.Windows.Forms.TextBox()
        Me.End22 = New System.Windows.Forms.TextBox()
        Me.Start22 = New System.Windows.Forms.TextBox()
        Me.CallType21 = New System.Windows.Forms.ComboBox()
        Me.Case21 = New System.Windows.Forms.TextBox()
        Me.Description21 = New System.Windows.Forms.TextBox()
        Me.Time21 = New System.Windows.Forms.TextBox()
        Me.End21 = New System.Windows.Forms.TextBox()
        Me.Start21 = New System.Windows.Forms.TextBox()
        Me.CallType20 = New System.Windows.Forms.ComboBox()
        Me.Case20 = New System.Windows.Forms.TextBox()
        Me.Description20 = New System.Windows.Forms.TextBox()
        Me.Start20 = New System.Windows.Forms.TextBox()
        Me.CallType19 = New System.Windows.Forms.ComboBox()
        Me.Case19 = New System.Windows.Forms.TextBox()
        Me.Description19 = New System.Windows.Forms.TextBox()
        Me.Time19 = New System.Windows.Forms.TextBox()
        Me.End19 = New System.Windows.Forms.TextBox()
        Me.Start19 = New System.Windows.Forms.TextBox()
        Me.CallType18 = New System.Windows.Forms.ComboBox()
        Me.Case18 = New System.Windows.Forms.TextBox()
        Me.Description18 = New System.Windows.Forms.TextBox()
        Me.Time18 = New System.Windows.Forms.TextBox()
        Me.End18 = New System.Windows.Forms.TextBox()
        Me.Start18 = New System.Windows.Forms.TextBox()
        Me.CallType17 = New System.Windows.Forms.ComboBox()
        Me.Case17 = New System.Windows.Forms.TextBox()
        Me.Description17 = New System.Windows.Forms.TextBox()
        Me.Time17 = New System.Windows.Forms.TextBox()
        Me.End17 = New System.Windows.Forms.TextBox()
        Me.Start17 = New System.Windows.Forms.TextBox()
        Me.CallType16 = New System.Windows.Forms.ComboBox()
        Me.Case16 = New System.Windows.Forms.TextBox()
        Me.Description16 = New System.Windows.Forms.TextBox()
        Me.Time16 = New System.Windows.Forms.TextBox()
        Me.End16 = New System.Windows.Forms.TextBox()
        Me.Start16 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.DailyLog.SuspendLayout()
        Me.FuelLog.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.DailyLog)
        Me.TabControl1.Controls.Add(Me.FuelLog)
        Me.TabControl1.Location = New System.Drawing.Point(6, 52)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(890, 398)
        Me.TabControl1.TabIndex = 1
        '
        'DailyLog
        '
        Me.DailyLog.AutoScroll = True
        Me.DailyLog.Controls.Add(Me.DateTimePicker1)
        Me.DailyLog.Controls.Add(Me.Label1)
        Me.DailyLog.Controls.Add(Me.StartMilesBox)
        Me.DailyLog.Controls.Add(Me.Label2)
        Me.DailyLog.Controls.Add(Me.EndMilesBox)
        Me.DailyLog.Controls.Add(Me.Label11)
        Me.DailyLog.Controls.Add(Me.TotalMilesBox)
        Me.DailyLog.Controls.Add(Me.Label3)
        Me.DailyLog.Controls.Add(Me.AreaBox)
        Me.DailyLog.Controls.Add(Me.Label4)
        Me.DailyLog.Controls.Add(Me.OfficerBox)
        Me.DailyLog.Controls.Add(Me.RadarVar)
        Me.DailyLog.Controls.Add(Me.Label12)
        Me.DailyLog.Controls.Add(Me.ComboBox1)
        Me.DailyLog.Controls.Add(Me.Label5)
        Me.DailyLog.Controls.Add(Me.Label6)
        Me.DailyLog.Controls.Add(Me.Label7)
        Me.DailyLog.Controls.Add(Me.Label8)
        Me.DailyLog.Controls.Add(Me.Label9)
        Me.DailyLog.Controls.Add(Me.Label10)
        Me.DailyLog.Location = New System.Drawing.Point(4, 22)
        Me.DailyLog.Name = "DailyLog"
        Me.DailyLog.Padding = New System.Windows.Forms.Padding(3)
        Me.DailyLog.Size = New System.Drawing.Size(882, 372)
        Me.DailyLog.TabIndex = 0
        Me.DailyLog.Text = "Daily Log"
        Me.DailyLog.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(7, 7)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(212, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Start Miles"
        '
        'StartMilesBox
        '
        Me.StartMilesBox.Location = New System.Drawing.Point(269, 7)
        Me.StartMilesBox.Name = "StartMilesBox"
        Me.StartMilesBox.Size = New System.Drawing.Size(50, 20)
        Me.StartMilesBox.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(321, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "End Miles"
        '
        'EndMilesBox
        '
        Me.EndMilesBox.Location = New System.Drawing.Point(373, 7)
        Me.EndMilesBox.Name = "EndMilesBox"
        Me.EndMilesBox.Size = New System.Drawing.Size(50, 20)
        Me.EndMilesBox.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(426, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Total Miles"
        '
        'TotalMilesBox
        '
        Me.TotalMilesBox.Location = New System.Drawing.Point(485, 7)
        Me.TotalMilesBox.Name = "TotalMilesBox"
        Me.TotalMilesBox.Size = New System.Drawing.Size(50, 20)
        Me.TotalMilesBox.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(541, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Area"
        '
        'AreaBox
        '
        Me.AreaBox.FormattingEnabled = True
        Me.AreaBox.Items.AddRange(New Object() {"Brivotra", "County", "Other"})
        Me.AreaBox.Location = New System.Drawing.Point(573, 6)
        Me.AreaBox.Name = "AreaBox"
        Me.AreaBox.Size = New System.Drawing.Size(65, 21)
        Me.AreaBox.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(670, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Deputy"
        '
        'OfficerBox
        '
        Me.OfficerBox.FormattingEnabled = True
        Me.OfficerBox.Items.AddRange(New Object() {"Sheriff", "Aldane", "Brisco", "S. Varden", "Fenn", "Garrow", "Hensley", "C. Varden", "Kimble", "Lorne", "Mayhew"})
        Me.OfficerBox.Location = New System.Drawing.Point(714, 35)
        Me.OfficerBox.MaxDropDownItems = 15
        Me.OfficerBox.Name = "OfficerBox"
        Me.OfficerBox.Size = New System.Drawing.Size(75, 21)
        Me.OfficerBox.TabIndex = 10
        '
        'RadarVar
        '
        Me.RadarVar.AutoSize = True
        Me.RadarVar.Checked = True
        Me.RadarVar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RadarVar.Location = New System.Drawing.Point(795, 10)
        Me.RadarVar.Name = "RadarVar"
        Me.RadarVar.Size = New System.Drawing.Size(74, 17)
        Me.RadarVar.TabIndex = 11
        Me.RadarVar.Text = "Radar Ver"
        Me.RadarVar.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Start"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(37, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "End"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(68, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Time"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(144, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Location/Call Type"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(400, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Description"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(580, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Case"
        '
        'Start1 ... Case23: the calls of the shift, one row each, laid out as the older form's single row
        '
        Dim callTypes As Object() = New Object() {"Brivotra Unobligated", "Brivotra 10-60", "Brivotra Prem Check", "Brivotra City Court", "Brivotra County Justice Court", "Brivotra County District Court", "Brivotra 10-47 Person/Vehicle", "Brivotra Breaks", "Brivotra Theft Investigation", "Brivotra Fraud Investigation", "Brivotra DUI", "Brivotra Assist Other Unit", "Brivotra Assist Other Jurisdiction", "Brivotra Impound/Inventory", "Brivotra Warrant Arrest", "Brivotra Paper Service", "Brivotra Public Assist", "Brivotra Phone Detail", "Brivotra Domestic Dispute", "Brivotra Car/Deer Accident", "Brivotra Non Reportable", "Brivotra Reportable", "Brivotra Report Writing", "Brivotra Meetings", "Brivotra VIN Inspection", "Brivotra Assault Investigation", "Brivotra Death", "Brivotra Burglary", "Brivotra Welfare Check", "Brivotra Assist Fire Dept.", "Brivotra Assist EMS", "Brivotra Civil Dispute", "Brivotra Animal Control", "Brivotra Audible/Silent Alarm", "Brivotra County Fair", "Brivotra Trespassing", "Brivotra S" & _
            "&R", "Brivotra Child Abuse", "Brivotra Sexual Offence", "Brivotra Prisioner Transport", "Brivotra 10-87", "Brivotra Office Detail", "", "______________________________", "", "Croyden Unobligated", "Croyden 10-60", "Croyden Prem Check", "Croyden City Court", "Croyden 10-47 Person/Vehicle", "Croyden Breaks", "Croyden Theft Investigation", "Croyden Fraud Investigation", "Croyden DUI", "Croyden Assist Other Unit", "Croyden Assist Other Jurisdiction", "Croyden Impound/Inventory", "Croyden Warrant Arrest", "Croyden Paper Service", "Croyden Public Assist", "Croyden Phone Detail", "Croyden Domestic Dispute", "Croyden Car/Deer Accident", "Croyden Non Reportable", "Croyden Reportable", "Croyden Report Writing", "Croyden Meetings", "Croyden VIN Inspection", "Croyden Assault Investigation", "Croyden Death", "Croyden Burglary", "Croyden Welfare Check", "Croyden Assist Fire Dept.", "Croyden Assist EMS", "Croyden Civil Dispute", "Croyden Animal Control", "Croyden Audible/Silent Alarm", "Croyden County Fair", "Croyden Trespassing", "Croyden S&R", "Croyden Child Abuse", "Croyden Sexual Offence", "Croyden 10" & _
            "-87", "_______________________________", "", "Enterprise Unobligated", "Enterprise 10-60", "Enterprise Prem Check", "Enterprise City Court", "Enterprise 10-47 Person/Vehicle", "Enterprise Breaks", "Enterprise Theft Investigation", "Enterprise Fraud Investigation", "Enterprise DUI", "Enterprise Assist Other Unit", "Enterprise Assist Other Jurisdiction", "Enterprise Impound/Inventory", "Enterprise Warrant Arrest", "Enterprise Paper Service", "Enterprise Public Assist", "Enterprise Phone Detail", "Enterprise Domestic Dispute", "Enterprise Car/Deer Accident", "Enterprise Non Reportable", "Enterprise Reportable", "Enterprise Report Writing", "Enterprise Meetings", "Enterprise VIN Inspection", "Enterprise Assault Investigation", "Enterprise Death", "Enterprise Burglary", "Enterprise Welfare Check", "Enterprise Assist Fire Dept.", "Enterprise Assist EMS", "Enterprise Civil Dispute", "Enterprise Animal Control", "Enterprise Audible/Silent Alarm", "Enterprise County Fair", "Enterprise Trespassing", "Enterprise S" & _
            "&R", "Enterprise Child Abuse", "Enterprise Sexual Offence", "Enterprise 10-87", "__________________________________", "", "Lost Creek Unobligated", "Lost Creek 10-60", "Lost Creek Prem Check", "Lost Creek City Court", "Lost Creek 10-47 Person/Vehicle", "Lost Creek Breaks", "Lost Creek Theft Investigation", "Lost Creek Fraud Investigation", "Lost Creek DUI", "Lost Creek Assist Other Unit", "Lost Creek Assist Other Jurisdiction", "Lost Creek Impound/Inventory", "Lost Creek Warrant Arrest", "Lost Creek Paper Service", "Lost Creek Public Assist", "Lost Creek Phone Detail", "Lost Creek Domestic Dispute", "Lost Creek Car/Deer Accident", "Lost Creek Non Reportable", "Lost Creek Reportable", "Lost Creek Report Writing", "Lost Creek Meetings", "Lost Creek VIN Inspection", "Lost Creek Assault Investigation", "Lost Creek Death", "Lost Creek Burglary", "Lost Creek Welfare Check", "Lost Creek Assist Fire Dept.", "Lost Creek Assist EMS", "Lost Creek Civil Dispute", "Lost Creek Animal Control", "Lost Creek Audible/Silent Alarm", "Lost Creek County Fair", "Lost Creek Trespassing", "Lost Creek S&" & _
            "R", "Lost Creek Child Abuse", "Lost Creek Sexual Offence", "Lost Creek 10-87", "_________________________________", "", "Mtn. Green Unobligated", "Mtn. Green 10-60", "Mtn. Green Prem Check", "Mtn. Green City Court", "Mtn. Green 10-47 Person/Vehicle", "Mtn. Green Breaks", "Mtn. Green Theft Investigation", "Mtn. Green Fraud Investigation", "Mtn. Green DUI", "Mtn. Green Assist Other Unit", "Mtn. Green Assist Other Jurisdiction", "Mtn. Green Impound/Inventory", "Mtn. Green Warrant Arrest", "Mtn. Green Paper Service", "Mtn. Green Public Assist", "Mtn. Green Phone Detail", "Mtn. Green Domestic Dispute", "Mtn. Green Car/Deer Accident", "Mtn. Green Non Reportable", "Mtn. Green Reportable", "Mtn. Green Report Writing", "Mtn. Green Meetings", "Mtn. Green VIN Inspection", "Mtn. Green Assault Investigation", "Mtn. Green Death", "Mtn. Green Burglary", "Mtn. Green Welfare Check", "Mtn. Green Assist Fire Dept.", "Mtn. Green Assist EMS", "Mtn. Green Civil Dispute", "Mtn. Green Animal Control", "Mtn. Green Audible/Silent Alarm", "Mtn. Green County Fair", "Mtn. Green Trespassing", "Mtn. Green S" & _
            "&R", "Mtn. Green Child Abuse", "Mtn. Green Sexual Offence", "Mtn. Green 10-87", "___________________________________", "", "Milton Unobligated", "Milton 10-60", "Milton Prem Check", "Milton City Court", "Milton 10-47 Person/Vehicle", "Milton Breaks", "Milton Theft Investigation", "Milton Fraud Investigation", "Milton DUI", "Milton Assist Other Unit", "Milton Assist Other Jurisdiction", "Milton Impound/Inventory", "Milton Warrant Arrest", "Milton Paper Service", "Milton Public Assist", "Milton Phone Detail", "Milton Domestic Dispute", "Milton Car/Deer Accident", "Milton Non Reportable", "Milton Reportable", "Milton Report Writing", "Milton Meetings", "Milton VIN Inspection", "Milton Assault Investigation", "Milton Death", "Milton Burglary", "Milton Welfare Check", "Milton Assist Fire Dept.", "Milton Assist EMS", "Milton Civil Dispute", "Milton Animal Control", "Milton Audible/Silent Alarm", "Milton County Fair", "Milton Trespassing", "Milton S&R", "Milton Child Abuse", "Milton Sexual Offence", "Milton 10-87", "_______________" & _
            "__________________", "", "Peterson Unobligated", "Peterson 10-60", "Peterson Prem Check", "Peterson City Court", "Peterson 10-47 Person/Vehicle", "Peterson Breaks", "Peterson Theft Investigation", "Peterson Fraud Investigation", "Peterson DUI", "Peterson Assist Other Unit", "Peterson Assist Other Jurisdiction", "Peterson Impound/Inventory", "Peterson Warrant Arrest", "Peterson Paper Service", "Peterson Public Assist", "Peterson Phone Detail", "Peterson Domestic Dispute", "Peterson Car/Deer Accident", "Peterson Non Reportable", "Peterson Reportable", "Peterson Report Writing", "Peterson Meetings", "Peterson VIN Inspection", "Peterson Assault Investigation", "Peterson Death", "Peterson Burglary", "Peterson Welfare Check", "Peterson Assist Fire Dept.", "Peterson Assist EMS", "Peterson Civil Dispute", "Peterson Animal Control", "Peterson Audible/Silent Alarm", "Peterson County Fair", "Peterson Trespassing", "Peterson S&R", "Peterson Child Abuse", "Peterson Sexual Offence", "Peterson 10-87", "________________________________", "", "Porterville Unobligated", "Porterville 10-60", "Porter" & _
            "ville Prem Check", "Porterville City Court", "Porterville 10-47 Person/Vehicle", "Porterville Breaks", "Porterville Theft Investigation", "Porterville Fraud Investigation", "Porterville DUI", "Porterville Assist Other Unit", "Porterville Assist Other Jurisdiction", "Porterville Impound/Inventory", "Porterville Warrant Arrest", "Porterville Paper Service", "Porterville Public Assist", "Porterville Phone Detail", "Porterville Domestic Dispute", "Porterville Car/Deer Accident", "Porterville Non Reportable", "Porterville Reportable", "Porterville Report Writing", "Porterville Meetings", "Porterville VIN Inspection", "Porterville Assault Investigation", "Porterville Death", "Porterville Burglary", "Porterville Welfare Check", "Porterville Assist Fire Dept.", "Porterville Assist EMS", "Porterville Civil Dispute", "Porterville Animal Control", "Porterville Audible/Silent Alarm", "Porterville County Fair", "Porterville Trespassing", "Porterville S&R", "Porterville Child Abuse", "Porterville Sexual Offence", "Porterville 10-87", "__________________________________", "", "East Cany" & _
            "on Unobligated", "East Canyon 10-60", "East Canyon Prem Check", "East Canyon City Court", "East Canyon 10-47 Person/Vehicle", "East Canyon Breaks", "East Canyon Theft Investigation", "East Canyon Fraud Investigation", "East Canyon DUI", "East Canyon Assist Other Unit", "East Canyon Assist Other Jurisdiction", "East Canyon Impound/Inventory", "East Canyon Warrant Arrest", "East Canyon Paper Service", "East Canyon Public Assist", "East Canyon Phone Detail", "East Canyon Domestic Dispute", "East Canyon Car/Deer Accident", "East Canyon Non Reportable", "East Canyon Reportable", "East Canyon Report Writing", "East Canyon Meetings", "East Canyon VIN Inspection", "East Canyon Assault Investigation", "East Canyon Death", "East Canyon Burglary", "East Canyon Welfare Check", "East Canyon Assist Fire Dept.", "East Canyon Assist EMS", "East Canyon Civil Dispute", "East Canyon Animal Control", "East Canyon Audible/Silent Alarm", "East Canyon County Fair", "East Canyon Trespassing", "East Canyon S&R", "East Canyon Child Abuse", "East Canyon Sexual Offence", "East Canyon 10-87", "__________________________________" & _
            "__", "", "Taggart Unobligated", "Taggart 10-60", "Taggart Prem Check", "Taggart City Court", "Taggart 10-47 Person/Vehicle", "Taggart Breaks", "Taggart Theft Investigation", "Taggart Fraud Investigation", "Taggart DUI", "Taggart Assist Other Unit", "Taggart Assist Other Jurisdiction", "Taggart Impound/Inventory", "Taggart Warrant Arrest", "Taggart Paper Service", "Taggart Public Assist", "Taggart Phone Detail", "Taggart Domestic Dispute", "Taggart Car/Deer Accident", "Taggart Non Reportable", "Taggart Reportable", "Taggart Report Writing", "Taggart Meetings", "Taggart VIN Inspection", "Taggart Assault Investigation", "Taggart Death", "Taggart Burglary", "Taggart Welfare Check", "Taggart Assist Fire Dept.", "Taggart Assist EMS", "Taggart Civil Dispute", "Taggart Animal Control", "Taggart Audible/Silent Alarm", "Taggart County Fair", "Taggart Trespassing", "Taggart S&R", "Taggart Child Abuse", "Taggart Sexual Offence", "Taggart 10-87", "_______________________________", "", "Round Valley Unobligated", "Round Valley 10-60", "Round Valley Prem Check", "Round Vall" & _
            "ey City Court", "Round Valley 10-47 Person/Vehicle", "Round Valley Breaks", "Round Valley Theft Investigation", "Round Valley Fraud Investigation", "Round Valley DUI", "Round Valley Assist Other Unit", "Round Valley Assist Other Jurisdiction", "Round Valley Impound/Inventory", "Round Valley Warrant Arrest", "Round Valley Paper Service", "Round Valley Public Assist", "Round Valley Phone Detail", "Round Valley Domestic Dispute", "Round Valley Car/Deer Accident", "Round Valley Non Reportable", "Round Valley Reportable", "Round Valley Report Writing", "Round Valley Meetings", "Round Valley VIN Inspection", "Round Valley Assault Investigation", "Round Valley Death", "Round Valley Burglary", "Round Valley Welfare Check", "Round Valley Assist Fire Dept.", "Round Valley Assist EMS", "Round Valley Civil Dispute", "Round Valley Animal Control", "Round Valley Audible/Silent Alarm", "Round Valley County Fair", "Round Valley Trespassing", "Round Valley S&R", "Round Valley Child Abuse", "Round Valley Sexual Offence", "Round Valley 10-87", "___________________________________" & _
            "___", "", "Stoddard Unobligated", "Stoddard 10-60", "Stoddard Prem Check", "Stoddard City Court", "Stoddard 10-47 Person/Vehicle", "Stoddard Breaks", "Stoddard Theft Investigation", "Stoddard Fraud Investigation", "Stoddard DUI", "Stoddard Assist Other Unit", "Stoddard Assist Other Jurisdiction", "Stoddard Impound/Inventory", "Stoddard Warrant Arrest", "Stoddard Paper Service", "Stoddard Public Assist", "Stoddard Phone Detail", "Stoddard Domestic Dispute", "Stoddard Car/Deer Accident", "Stoddard Non Reportable", "Stoddard Reportable", "Stoddard Report Writing", "Stoddard Meetings", "Stoddard VIN Inspection", "Stoddard Assault Investigation", "Stoddard Death", "Stoddard Burglary", "Stoddard Welfare Check", "Stoddard Assist Fire Dept.", "Stoddard Assist EMS", "Stoddard Civil Dispute", "Stoddard Animal Control", "Stoddard Audible/Silent Alarm", "Stoddard County Fair", "Stoddard Trespassing", "Stoddard S&R", "Stoddard Child Abuse", "Stoddard Sexual Offence", "Stoddard 10-87", "__________________________________", "", "I-84 Unobli" & _
            "gated", "I-84 10-60", "I-84 10-47 Person/Vehicle", "I-84 Breaks", "I-84 DUI", "I-84 Assist Other Unit", "I-84 Assist Other Jurisdiction", "I-84 Impound/Inventory", "I-84 Warrant Arrest", "I-84 Public Assist", "I-84 Car/Deer Accident", "I-84 Non Reportable", "I-84 Reportable", "I-84 Assault Investigation", "I-84 Death", "I-84 Assist Fire Dept.", "I-84 Assist EMS", "I-84 Animal Control", "I-84 Trespassing", "I-84 S&R", "I-84 10-87", "_______________________________", "", "HIGHWAY 66/65 Unobligated", "HIGHWAY 66/65 10-60", "HIGHWAY 66/65 10-47 Person/Vehicle", "HIGHWAY 66/65 Breaks", "HIGHWAY 66/65 DUI", "HIGHWAY 66/65 Assist Other Unit", "HIGHWAY 66/65 Assist Other Jurisdiction", "HIGHWAY 66/65 Impound/Inventory", "HIGHWAY 66/65 Warrant Arrest", "HIGHWAY 66/65 Public Assist", "HIGHWAY 66/65 Car/Deer Accident", "HIGHWAY 66/65 Non Reportable", "HIGHWAY 66/65 Reportable", "HIGHWAY 66/65 Assault Investigation", "HIGHWAY 66/65 Death", "HIGHWAY 66/65 Assist Fire Dept.", "HIGHWAY 66/65 Assist EMS", "HIGHWAY 66/65 Animal Control", "HIGHWAY 66/65 Trespassing", "HIGHWAY 66/65 " & _
            "S&R", "HIGHWAY 66/65 10-87", "____________________________________", "", "SR167/Trappers Loop Unobligated", "SR167/Trappers Loop 10-60", "SR167/Trappers Loop Prem Check", "SR167/Trappers Loop City Court", "SR167/Trappers Loop 10-47 Person/Vehicle", "SR167/Trappers Loop Breaks", "SR167/Trappers Loop Theft Investigation", "SR167/Trappers Loop Fraud Investigation", "SR167/Trappers Loop DUI", "SR167/Trappers Loop Assist Other Unit", "SR167/Trappers Loop Assist Other Jurisdiction", "SR167/Trappers Loop Impound/Inventory", "SR167/Trappers Loop Warrant Arrest", "SR167/Trappers Loop Paper Service", "SR167/Trappers Loop Public Assist", "SR167/Trappers Loop Phone Detail", "SR167/Trappers Loop Domestic Dispute", "SR167/Trappers Loop Car/Deer Accident", "SR167/Trappers Loop Non Reportable", "SR167/Trappers Loop Reportable", "SR167/Trappers Loop Report Writing", "SR167/Trappers Loop Meetings", "SR167/Trappers Loop VIN Inspection", "SR167/Trappers Loop Assault Investigation", "SR167/Trappers Loop Death", "SR167/Trappers Loop Bur" & _
            "glary", "SR167/Trappers Loop Welfare Check", "SR167/Trappers Loop Assist Fire Dept.", "SR167/Trappers Loop Assist EMS", "SR167/Trappers Loop Civil Dispute", "SR167/Trappers Loop Animal Control", "SR167/Trappers Loop Audible/Silent Alarm", "SR167/Trappers Loop 10-87"}
        Dim callColumns As String() = New String() {"Start", "End", "Time", "CallType", "Description", "Case"}
        Dim callBounds As System.Drawing.Rectangle() = New System.Drawing.Rectangle() {New System.Drawing.Rectangle(2, 59, 30, 20), New System.Drawing.Rectangle(36, 59, 30, 20), New System.Drawing.Rectangle(70, 59, 30, 20), New System.Drawing.Rectangle(104, 59, 190, 21), New System.Drawing.Rectangle(298, 60, 273, 20), New System.Drawing.Rectangle(574, 60, 50, 20)}
        Dim callRows As System.Windows.Forms.Control()() = New System.Windows.Forms.Control()() { _
            New System.Windows.Forms.Control() {Me.Start1, Me.End1, Me.Time1, Me.CallType1, Me.Description1, Me.Case1}, _
            New System.Windows.Forms.Control() {Me.Start2, Me.End2, Me.Time2, Me.CallType2, Me.Description2, Me.Case2}, _
            New System.Windows.Forms.Control() {Me.Start3, Me.End3, Me.Time3, Me.CallType3, Me.Description3, Me.Case3}, _
            New System.Windows.Forms.Control() {Me.Start4, Me.End4, Me.Time4, Me.CallType4, Me.Description4, Me.Case4}, _
            New System.Windows.Forms.Control() {Me.Start5, Me.End5, Me.Time5, Me.CallType5, Me.Description5, Me.Case5}, _
            New System.Windows.Forms.Control() {Me.Start6, Me.End6, Me.Time6, Me.CallType6, Me.Description6, Me.Case6}, _
            New System.Windows.Forms.Control() {Me.Start7, Me.End7, Me.Time7, Me.CallType7, Me.Description7, Me.Case7}, _
            New System.Windows.Forms.Control() {Me.Start8, Me.End8, Me.Time8, Me.CallType8, Me.Description8, Me.Case8}, _
            New System.Windows.Forms.Control() {Me.Start9, Me.End9, Me.Time9, Me.CallType9, Me.Description9, Me.Case9}, _
            New System.Windows.Forms.Control() {Me.Start10, Me.End10, Me.Time10, Me.CallType10, Me.Description10, Me.Case10}, _
            New System.Windows.Forms.Control() {Me.Start11, Me.End11, Me.Time11, Me.CallType11, Me.Description11, Me.Case11}, _
            New System.Windows.Forms.Control() {Me.Start12, Me.End12, Me.Time12, Me.CallType12, Me.Description12, Me.Case12}, _
            New System.Windows.Forms.Control() {Me.Start13, Me.End13, Me.Time13, Me.CallType13, Me.Description13, Me.Case13}, _
            New System.Windows.Forms.Control() {Me.Start14, Me.End14, Me.Time14, Me.CallType14, Me.Description14, Me.Case14}, _
            New System.Windows.Forms.Control() {Me.Start15, Me.End15, Me.Time15, Me.CallType15, Me.Description15, Me.Case15}, _
            New System.Windows.Forms.Control() {Me.Start16, Me.End16, Me.Time16, Me.CallType16, Me.Description16, Me.Case16}, _
            New System.Windows.Forms.Control() {Me.Start17, Me.End17, Me.Time17, Me.CallType17, Me.Description17, Me.Case17}, _
            New System.Windows.Forms.Control() {Me.Start18, Me.End18, Me.Time18, Me.CallType18, Me.Description18, Me.Case18}, _
            New System.Windows.Forms.Control() {Me.Start19, Me.End19, Me.Time19, Me.CallType19, Me.Description19, Me.Case19}, _
            New System.Windows.Forms.Control() {Me.Start20, Me.End20, Me.Time20, Me.CallType20, Me.Description20, Me.Case20}, _
            New System.Windows.Forms.Control() {Me.Start21, Me.End21, Me.Time21, Me.CallType21, Me.Description21, Me.Case21}, _
            New System.Windows.Forms.Control() {Me.Start22, Me.End22, Me.Time22, Me.CallType22, Me.Description22, Me.Case22}, _
            New System.Windows.Forms.Control() {Me.Start23, Me.End23, Me.Time23, Me.CallType23, Me.Description23, Me.Case23}}
        For row As Integer = 0 To callRows.Length - 1
            For column As Integer = 0 To callColumns.Length - 1
                Dim box As System.Windows.Forms.Control = callRows(row)(column)
                If TypeOf box Is System.Windows.Forms.ComboBox Then
                    Dim callType As System.Windows.Forms.ComboBox = CType(box, System.Windows.Forms.ComboBox)
                    callType.DropDownWidth = 120
                    callType.FormattingEnabled = True
                    callType.Items.AddRange(callTypes)
                    callType.MaxDropDownItems = 50
                End If
                box.Location = New System.Drawing.Point(callBounds(column).X, callBounds(column).Y + row * 24)
                box.Name = callColumns(column) & (row + 1).ToString
                box.Size = callBounds(column).Size
                box.TabIndex = 18 + row * callColumns.Length + column
                Me.DailyLog.Controls.Add(box)
            Next
        Next
        '
        'FuelLog
        '
        Me.FuelLog.Controls.Add(Me.Label39)
        Me.FuelLog.Controls.Add(Me.ReportViewer1)
        Me.FuelLog.Location = New System.Drawing.Point(4, 22)
        Me.FuelLog.Name = "FuelLog"
        Me.FuelLog.Padding = New System.Windows.Forms.Padding(3)
        Me.FuelLog.Size = New System.Drawing.Size(882, 372)
        Me.FuelLog.TabIndex = 1
        Me.FuelLog.Text = "Fuel Log"
        Me.InitializeMenusAndTallies()
        Me.InitializeTalliesAndForm()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DailyLog As System.Windows.Forms.TabPage
    Friend WithEvents FuelLog As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RadarVar As System.Windows.Forms.CheckBox
    Friend WithEvents OfficerBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AreaBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EndMilesBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StartMilesBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ShiftNotes As System.Windows.Forms.RichTextBox
    Friend WithEvents CallType1 As System.Windows.Forms.ComboBox
    Friend WithEvents Case1 As System.Windows.Forms.TextBox
    Friend WithEvents Description1 As System.Windows.Forms.TextBox
    Friend WithEvents Start1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DispatchCity As System.Windows.Forms.ComboBox
    Friend WithEvents SICity As System.Windows.Forms.ComboBox
    Friend WithEvents AssistCity As System.Windows.Forms.ComboBox
    Friend WithEvents MovingCity As System.Windows.Forms.ComboBox
    Friend WithEvents NonMovingCity As System.Windows.Forms.ComboBox
    Friend WithEvents WrittenCity As System.Windows.Forms.ComboBox
    Friend WithEvents VerbalCity As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ObligatedCity As System.Windows.Forms.ComboBox
    Friend WithEvents ObligatedCounty As System.Windows.Forms.ComboBox
    Friend WithEvents VerbalCounty As System.Windows.Forms.ComboBox
    Friend WithEvents WrittenCounty As System.Windows.Forms.ComboBox
    Friend WithEvents NonMovingCounty As System.Windows.Forms.ComboBox
    Friend WithEvents MovingCounty As System.Windows.Forms.ComboBox
    Friend WithEvents AssistCounty As System.Windows.Forms.ComboBox
    Friend WithEvents SICounty As System.Windows.Forms.ComboBox
    Friend WithEvents DispatchCounty As System.Windows.Forms.ComboBox
    Friend WithEvents CountyJustice As System.Windows.Forms.ComboBox
    Friend WithEvents ReportsCounty As System.Windows.Forms.ComboBox
    Friend WithEvents PremCounty As System.Windows.Forms.ComboBox
    Friend WithEvents AnimalCounty As System.Windows.Forms.ComboBox
    Friend WithEvents PDCounty As System.Windows.Forms.ComboBox
    Friend WithEvents PICounty As System.Windows.Forms.ComboBox
    Friend WithEvents DUICounty As System.Windows.Forms.ComboBox
    Friend WithEvents ArrestsCounty As System.Windows.Forms.ComboBox
    Friend WithEvents CityJustice As System.Windows.Forms.ComboBox
    Friend WithEvents ReportsCity As System.Windows.Forms.ComboBox
    Friend WithEvents PremCity As System.Windows.Forms.ComboBox
    Friend WithEvents AnimalCity As System.Windows.Forms.ComboBox
    Friend WithEvents PDCity As System.Windows.Forms.ComboBox
    Friend WithEvents PICity As System.Windows.Forms.ComboBox
    Friend WithEvents DUICity As System.Windows.Forms.ComboBox
    Friend WithEvents ArrestsCity As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents NonObligatedCounty As System.Windows.Forms.ComboBox
    Friend WithEvents NonObligatedCity As System.Windows.Forms.ComboBox
    Friend WithEvents CountyDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents CityDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TotalMilesBox As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CallType5 As System.Windows.Forms.ComboBox
    Friend WithEvents Case5 As System.Windows.Forms.TextBox
    Friend WithEvents Description5 As System.Windows.Forms.TextBox
    Friend WithEvents Time5 As System.Windows.Forms.TextBox
    Friend WithEvents End5 As System.Windows.Forms.TextBox
    Friend WithEvents Start5 As System.Windows.Forms.TextBox
    Friend WithEvents CallType4 As System.Windows.Forms.ComboBox
    Friend WithEvents Case4 As System.Windows.Forms.TextBox
    Friend WithEvents Description4 As System.Windows.Forms.TextBox
    Friend WithEvents Time4 As System.Windows.Forms.TextBox
    Friend WithEvents End4 As System.Windows.Forms.TextBox
    Friend WithEvents Start4 As System.Windows.Forms.TextBox
    Friend WithEvents CallType3 As System.Windows.Forms.ComboBox
    Friend WithEvents Case3 As System.Windows.Forms.TextBox
    Friend WithEvents Description3 As System.Windows.Forms.TextBox
    Friend WithEvents Time3 As System.Windows.Forms.TextBox
    Friend WithEvents End3 As System.Windows.Forms.TextBox
    Friend WithEvents Start3 As System.Windows.Forms.TextBox
    Friend WithEvents CallType2 As System.Windows.Forms.ComboBox
    Friend WithEvents Case2 As System.Windows.Forms.TextBox
    Friend WithEvents Description2 As System.Windows.Forms.TextBox
    Friend WithEvents Time2 As System.Windows.Forms.TextBox
    Friend WithEvents End2 As System.Windows.Forms.TextBox
    Friend WithEvents Start2 As System.Windows.Forms.TextBox
    Friend WithEvents Time1 As System.Windows.Forms.TextBox
    Friend WithEvents End1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Time11 As System.Windows.Forms.TextBox
    Friend WithEvents End11 As System.Windows.Forms.TextBox
    Friend WithEvents CallType15 As System.Windows.Forms.ComboBox
    Friend WithEvents Case15 As System.Windows.Forms.TextBox
    Friend WithEvents Description15 As System.Windows.Forms.TextBox
    Friend WithEvents Time15 As System.Windows.Forms.TextBox
    Friend WithEvents End15 As System.Windows.Forms.TextBox
    Friend WithEvents Start15 As System.Windows.Forms.TextBox
    Friend WithEvents CallType14 As System.Windows.Forms.ComboBox
    Friend WithEvents Case14 As System.Windows.Forms.TextBox
    Friend WithEvents Description14 As System.Windows.Forms.TextBox
    Friend WithEvents Time14 As System.Windows.Forms.TextBox
    Friend WithEvents End14 As System.Windows.Forms.TextBox
    Friend WithEvents Start14 As System.Windows.Forms.TextBox
    Friend WithEvents CallType13 As System.Windows.Forms.ComboBox
    Friend WithEvents Case13 As System.Windows.Forms.TextBox
    Friend WithEvents Description13 As System.Windows.Forms.TextBox
    Friend WithEvents Time13 As System.Windows.Forms.TextBox
    Friend WithEvents End13 As System.Windows.Forms.TextBox
    Friend WithEvents Start13 As System.Windows.Forms.TextBox
    Friend WithEvents CallType12 As System.Windows.Forms.ComboBox
    Friend WithEvents Case12 As System.Windows.Forms.TextBox
    Friend WithEvents Description12 As System.Windows.Forms.TextBox
    Friend WithEvents Time12 As System.Windows.Forms.TextBox
    Friend WithEvents End12 As System.Windows.Forms.TextBox
    Friend WithEvents Start12 As System.Windows.Forms.TextBox
    Friend WithEvents CallType11 As System.Windows.Forms.ComboBox
    Friend WithEvents Case11 As System.Windows.Forms.TextBox
    Friend WithEvents Description11 As System.Windows.Forms.TextBox
    Friend WithEvents Start11 As System.Windows.Forms.TextBox
    Friend WithEvents Time6 As System.Windows.Forms.TextBox
    Friend WithEvents End6 As System.Windows.Forms.TextBox
    Friend WithEvents CallType10 As System.Windows.Forms.ComboBox
    Friend WithEvents Case10 As System.Windows.Forms.TextBox
    Friend WithEvents Description10 As System.Windows.Forms.TextBox
    Friend WithEvents Time10 As System.Windows.Forms.TextBox
    Friend WithEvents End10 As System.Windows.Forms.TextBox
    Friend WithEvents Start10 As System.Windows.Forms.TextBox
    Friend WithEvents CallType9 As System.Windows.Forms.ComboBox
    Friend WithEvents Case9 As System.Windows.Forms.TextBox
    Friend WithEvents Description9 As System.Windows.Forms.TextBox
    Friend WithEvents Time9 As System.Windows.Forms.TextBox
    Friend WithEvents End9 As System.Windows.Forms.TextBox
    Friend WithEvents Start9 As System.Windows.Forms.TextBox
    Friend WithEvents CallType8 As System.Windows.Forms.ComboBox
    Friend WithEvents Case8 As System.Windows.Forms.TextBox
    Friend WithEvents Description8 As System.Windows.Forms.TextBox
    Friend WithEvents Time8 As System.Windows.Forms.TextBox
    Friend WithEvents End8 As System.Windows.Forms.TextBox
    Friend WithEvents Start8 As System.Windows.Forms.TextBox
    Friend WithEvents CallType7 As System.Windows.Forms.ComboBox
    Friend WithEvents Case7 As System.Windows.Forms.TextBox
    Friend WithEvents Description7 As System.Windows.Forms.TextBox
    Friend WithEvents Time7 As System.Windows.Forms.TextBox
    Friend WithEvents End7 As System.Windows.Forms.TextBox
    Friend WithEvents Start7 As System.Windows.Forms.TextBox
    Friend WithEvents CallType6 As System.Windows.Forms.ComboBox
    Friend WithEvents Case6 As System.Windows.Forms.TextBox
    Friend WithEvents Description6 As System.Windows.Forms.TextBox
    Friend WithEvents Start6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Time20 As System.Windows.Forms.TextBox
    Friend WithEvents End20 As System.Windows.Forms.TextBox
    Friend WithEvents CallType23 As System.Windows.Forms.ComboBox
    Friend WithEvents Case23 As System.Windows.Forms.TextBox
    Friend WithEvents Description23 As System.Windows.Forms.TextBox
    Friend WithEvents Time23 As System.Windows.Forms.TextBox
    Friend WithEvents End23 As System.Windows.Forms.TextBox
    Friend WithEvents Start23 As System.Windows.Forms.TextBox
    Friend WithEvents CallType22 As System.Windows.Forms.ComboBox
    Friend WithEvents Case22 As System.Windows.Forms.TextBox
    Friend WithEvents Description22 As System.Windows.Forms.TextBox
    Friend WithEvents Time22 As System.Windows.Forms.TextBox
    Friend WithEvents End22 As System.Windows.Forms.TextBox
    Friend WithEvents Start22 As System.Windows.Forms.TextBox
    Friend WithEvents CallType21 As System.Windows.Forms.ComboBox
    Friend WithEvents Case21 As System.Windows.Forms.TextBox
    Friend WithEvents Description21 As System.Windows.Forms.TextBox
    Friend WithEvents Time21 As System.Windows.Forms.TextBox
    Friend WithEvents End21 As System.Windows.Forms.TextBox
    Friend WithEvents Start21 As System.Windows.Forms.TextBox
    Friend WithEvents CallType20 As System.Windows.Forms.ComboBox
    Friend WithEvents Case20 As System.Windows.Forms.TextBox
    Friend WithEvents Description20 As System.Windows.Forms.TextBox
    Friend WithEvents Start20 As System.Windows.Forms.TextBox
    Friend WithEvents CallType19 As System.Windows.Forms.ComboBox
    Friend WithEvents Case19 As System.Windows.Forms.TextBox
    Friend WithEvents Description19 As System.Windows.Forms.TextBox
    Friend WithEvents Time19 As System.Windows.Forms.TextBox
    Friend WithEvents End19 As System.Windows.Forms.TextBox
    Friend WithEvents Start19 As System.Windows.Forms.TextBox
    Friend WithEvents CallType18 As System.Windows.Forms.ComboBox
    Friend WithEvents Case18 As System.Windows.Forms.TextBox
    Friend WithEvents Description18 As System.Windows.Forms.TextBox
    Friend WithEvents Time18 As System.Windows.Forms.TextBox
    Friend WithEvents End18 As System.Windows.Forms.TextBox
    Friend WithEvents Start18 As System.Windows.Forms.TextBox
    Friend WithEvents CallType17 As System.Windows.Forms.ComboBox
    Friend WithEvents Case17 As System.Windows.Forms.TextBox
    Friend WithEvents Description17 As System.Windows.Forms.TextBox
    Friend WithEvents Time17 As System.Windows.Forms.TextBox
    Friend WithEvents End17 As System.Windows.Forms.TextBox
    Friend WithEvents Start17 As System.Windows.Forms.TextBox
    Friend WithEvents CallType16 As System.Windows.Forms.ComboBox
    Friend WithEvents Case16 As System.Windows.Forms.TextBox
    Friend WithEvents Description16 As System.Windows.Forms.TextBox
    Friend WithEvents Time16 As System.Windows.Forms.TextBox
    Friend WithEvents End16 As System.Windows.Forms.TextBox
    Friend WithEvents Start16 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
