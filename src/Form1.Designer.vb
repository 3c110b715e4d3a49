<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DiaryDS1 = New ObteRel.DiaryDS()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.LblDistance = New System.Windows.Forms.Label()
        Me.LblNumericTotal = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LblWeather = New System.Windows.Forms.Label()
        Me.WeatherType = New System.Windows.Forms.ComboBox()
        Me.LblDistanceType = New System.Windows.Forms.Label()
        Me.LblAverageFormatter = New System.Windows.Forms.Label()
        Me.CalculateTotals = New System.Windows.Forms.Button()
        Me.SecondsNumeric = New System.Windows.Forms.NumericUpDown()
        Me.MinutesNumeric = New System.Windows.Forms.NumericUpDown()
        Me.HoursNumeric = New System.Windows.Forms.NumericUpDown()
        Me.LblAveragePace = New System.Windows.Forms.Label()
        Me.Time = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DistanceType = New System.Windows.Forms.ComboBox()
        Me.Distance = New System.Windows.Forms.NumericUpDown()
        Me.SurfaceType = New System.Windows.Forms.ComboBox()
        Me.WindType = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.QuitBtn = New System.Windows.Forms.Button()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.EntryInfo = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EntrySelector = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateSelector = New System.Windows.Forms.MonthCalendar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DiaryDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.SecondsNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinutesNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoursNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Distance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DiaryEntry"
        Me.BindingSource1.DataSource = Me.DiaryDS1
        '
        'DiaryDS1
        '
        Me.DiaryDS1.DataSetName = "DiaryDS"
        Me.DiaryDS1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(702, 472)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Time"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.LblDistance)
        Me.TabPage1.Controls.Add(Me.LblNumericTotal)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.QuitBtn)
        Me.TabPage1.Controls.Add(Me.SaveBtn)
        Me.TabPage1.Controls.Add(Me.EntryInfo)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.EntrySelector)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.DateSelector)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(812, 479)
        Me.TabPage1.TabIndex = 0
        '
        'LblDistance
        '
        Me.LblDistance.AutoSize = True
        Me.LblDistance.Location = New System.Drawing.Point(666, 17)
        Me.LblDistance.Name = "LblDistance"
        Me.LblDistance.Size = New System.Drawing.Size(63, 13)
        Me.LblDistance.TabIndex = 26
        Me.LblDistance.Text = "LblDistance"
        Me.LblDistance.Visible = False
        '
        'LblNumericTotal
        '
        Me.LblNumericTotal.AutoSize = True
        Me.LblNumericTotal.Location = New System.Drawing.Point(552, 17)
        Me.LblNumericTotal.Name = "LblNumericTotal"
        Me.LblNumericTotal.Size = New System.Drawing.Size(84, 13)
        Me.LblNumericTotal.TabIndex = 24
        Me.LblNumericTotal.Text = "LblNumericTotal"
        Me.LblNumericTotal.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.LblWeather)
        Me.Panel4.Controls.Add(Me.WeatherType)
        Me.Panel4.Controls.Add(Me.LblDistanceType)
        Me.Panel4.Controls.Add(Me.LblAverageFormatter)
        Me.Panel4.Controls.Add(Me.CalculateTotals)
        Me.Panel4.Controls.Add(Me.SecondsNumeric)
        Me.Panel4.Controls.Add(Me.MinutesNumeric)
        Me.Panel4.Controls.Add(Me.HoursNumeric)
        Me.Panel4.Controls.Add(Me.LblAveragePace)
        Me.Panel4.Controls.Add(Me.Time)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.DistanceType)
        Me.Panel4.Controls.Add(Me.Distance)
        Me.Panel4.Controls.Add(Me.SurfaceType)
        Me.Panel4.Controls.Add(Me.WindType)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Location = New System.Drawing.Point(248, 17)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(284, 233)
        Me.Panel4.TabIndex = 19
        '
        'LblWeather
        '
        Me.LblWeather.AutoSize = True
        Me.LblWeather.BackColor = System.Drawing.Color.Transparent
        Me.LblWeather.Location = New System.Drawing.Point(3, 165)
        Me.LblWeather.Name = "LblWeather"
        Me.LblWeather.Size = New System.Drawing.Size(48, 13)
        Me.LblWeather.TabIndex = 30
        Me.LblWeather.Text = "Weather"
        '
        'WeatherType
        '
        Me.WeatherType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Weather", True))
        Me.WeatherType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource1, "Weather", True))
        Me.WeatherType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.BindingSource1, "Weather", True))
        Me.WeatherType.DisplayMember = "Weather"
        Me.WeatherType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WeatherType.FormattingEnabled = True
        Me.WeatherType.Items.AddRange(New Object() {"Sunny", "Overcast", "Showers", "Light Rain", "Heavy Rain", "Hail", "Snow"})
        Me.WeatherType.Location = New System.Drawing.Point(122, 157)
        Me.WeatherType.Name = "WeatherType"
        Me.WeatherType.Size = New System.Drawing.Size(142, 21)
        Me.WeatherType.TabIndex = 29
        '
        'LblDistanceType
        '
        Me.LblDistanceType.AutoSize = True
        Me.LblDistanceType.Location = New System.Drawing.Point(166, 198)
        Me.LblDistanceType.Name = "LblDistanceType"
        Me.LblDistanceType.Size = New System.Drawing.Size(0, 13)
        Me.LblDistanceType.TabIndex = 28
        '
        'LblAverageFormatter
        '
        Me.LblAverageFormatter.AutoSize = True
        Me.LblAverageFormatter.BackColor = System.Drawing.Color.Transparent
        Me.LblAverageFormatter.Location = New System.Drawing.Point(168, 196)
        Me.LblAverageFormatter.Name = "LblAverageFormatter"
        Me.LblAverageFormatter.Size = New System.Drawing.Size(118, 13)
        Me.LblAverageFormatter.TabIndex = 27
        Me.LblAverageFormatter.Text = "                                     "
        '
        'CalculateTotals
        '
        Me.CalculateTotals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateTotals.Location = New System.Drawing.Point(3, 192)
        Me.CalculateTotals.Name = "CalculateTotals"
        Me.CalculateTotals.Size = New System.Drawing.Size(126, 28)
        Me.CalculateTotals.TabIndex = 20
        Me.CalculateTotals.Text = "Show Average Speed"
        Me.CalculateTotals.UseVisualStyleBackColor = True
        '
        'SecondsNumeric
        '
        Me.SecondsNumeric.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "SecondsNumeric", True))
        Me.SecondsNumeric.Location = New System.Drawing.Point(217, 33)
        Me.SecondsNumeric.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.SecondsNumeric.Name = "SecondsNumeric"
        Me.SecondsNumeric.Size = New System.Drawing.Size(43, 20)
        Me.SecondsNumeric.TabIndex = 21
        '
        'MinutesNumeric
        '
        Me.MinutesNumeric.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "MinutesNumeric", True))
        Me.MinutesNumeric.Location = New System.Drawing.Point(171, 33)
        Me.MinutesNumeric.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.MinutesNumeric.Name = "MinutesNumeric"
        Me.MinutesNumeric.Size = New System.Drawing.Size(43, 20)
        Me.MinutesNumeric.TabIndex = 20
        '
        'HoursNumeric
        '
        Me.HoursNumeric.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "HoursNumeric", True))
        Me.HoursNumeric.Location = New System.Drawing.Point(122, 33)
        Me.HoursNumeric.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.HoursNumeric.Name = "HoursNumeric"
        Me.HoursNumeric.Size = New System.Drawing.Size(43, 20)
        Me.HoursNumeric.TabIndex = 19
        '
        'LblAveragePace
        '
        Me.LblAveragePace.AutoSize = True
        Me.LblAveragePace.Location = New System.Drawing.Point(142, 198)
        Me.LblAveragePace.Name = "LblAveragePace"
        Me.LblAveragePace.Size = New System.Drawing.Size(0, 13)
        Me.LblAveragePace.TabIndex = 23
        '
        'Time
        '
        Me.Time.CustomFormat = "HH:mm"
        Me.Time.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "Time", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "t"))
        Me.Time.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Time.Location = New System.Drawing.Point(122, 7)
        Me.Time.Name = "Time"
        Me.Time.ShowUpDown = True
        Me.Time.Size = New System.Drawing.Size(142, 20)
        Me.Time.TabIndex = 4
        Me.Time.Value = New Date(2008, 3, 30, 12, 0, 0, 0)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(3, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Run Length (hh:mm:ss)"
        '
        'DistanceType
        '
        Me.DistanceType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Distance2", True))
        Me.DistanceType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource1, "Distance2", True))
        Me.DistanceType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.BindingSource1, "Distance2", True))
        Me.DistanceType.DisplayMember = "Distance2"
        Me.DistanceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DistanceType.FormattingEnabled = True
        Me.DistanceType.Items.AddRange(New Object() {"KM", "Miles"})
        Me.DistanceType.Location = New System.Drawing.Point(202, 75)
        Me.DistanceType.Name = "DistanceType"
        Me.DistanceType.Size = New System.Drawing.Size(62, 21)
        Me.DistanceType.TabIndex = 15
        '
        'Distance
        '
        Me.Distance.Cursor = System.Windows.Forms.Cursors.Default
        Me.Distance.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "Distance", True))
        Me.Distance.DecimalPlaces = 2
        Me.Distance.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Distance.Location = New System.Drawing.Point(122, 75)
        Me.Distance.Maximum = New Decimal(New Integer() {10011, 0, 0, 131072})
        Me.Distance.Name = "Distance"
        Me.Distance.Size = New System.Drawing.Size(71, 20)
        Me.Distance.TabIndex = 5
        '
        'SurfaceType
        '
        Me.SurfaceType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Surface", True))
        Me.SurfaceType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource1, "Surface", True))
        Me.SurfaceType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.BindingSource1, "Surface", True))
        Me.SurfaceType.DisplayMember = "Surface"
        Me.SurfaceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SurfaceType.FormattingEnabled = True
        Me.SurfaceType.Items.AddRange(New Object() {"Road", "Trail", "Fell", "Track"})
        Me.SurfaceType.Location = New System.Drawing.Point(122, 101)
        Me.SurfaceType.Name = "SurfaceType"
        Me.SurfaceType.Size = New System.Drawing.Size(142, 21)
        Me.SurfaceType.TabIndex = 5
        '
        'WindType
        '
        Me.WindType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Wind", True))
        Me.WindType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource1, "Wind", True))
        Me.WindType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.BindingSource1, "Wind", True))
        Me.WindType.DisplayMember = "Wind"
        Me.WindType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WindType.FormattingEnabled = True
        Me.WindType.Items.AddRange(New Object() {"Calm", "Light", "Moderate", "High"})
        Me.WindType.Location = New System.Drawing.Point(122, 128)
        Me.WindType.Name = "WindType"
        Me.WindType.Size = New System.Drawing.Size(142, 21)
        Me.WindType.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Time Started"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(3, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Wind"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Distance"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(3, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Run Type"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Wind"
        '
        'QuitBtn
        '
        Me.QuitBtn.Location = New System.Drawing.Point(457, 404)
        Me.QuitBtn.Name = "QuitBtn"
        Me.QuitBtn.Size = New System.Drawing.Size(75, 32)
        Me.QuitBtn.TabIndex = 10
        Me.QuitBtn.Text = "Quit"
        Me.QuitBtn.UseVisualStyleBackColor = True
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(311, 404)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(75, 32)
        Me.SaveBtn.TabIndex = 9
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = True
        Me.SaveBtn.Visible = False
        '
        'EntryInfo
        '
        Me.EntryInfo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "EntryInfo", True))
        Me.EntryInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryInfo.Location = New System.Drawing.Point(3, 270)
        Me.EntryInfo.Name = "EntryInfo"
        Me.EntryInfo.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.EntryInfo.Size = New System.Drawing.Size(529, 128)
        Me.EntryInfo.TabIndex = 3
        Me.EntryInfo.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(2, 244)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Activity Notes"
        '
        'EntrySelector
        '
        Me.EntrySelector.DataSource = Me.BindingSource1
        Me.EntrySelector.DisplayMember = "Date"
        Me.EntrySelector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EntrySelector.FormattingEnabled = True
        Me.EntrySelector.Location = New System.Drawing.Point(3, 208)
        Me.EntrySelector.Name = "EntrySelector"
        Me.EntrySelector.Size = New System.Drawing.Size(227, 21)
        Me.EntrySelector.TabIndex = 2
        Me.EntrySelector.ValueMember = "Date"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(0, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Recently Viewed"
        '
        'DateSelector
        '
        Me.DateSelector.BackColor = System.Drawing.SystemColors.Window
        Me.DateSelector.DataBindings.Add(New System.Windows.Forms.Binding("SelectionStart", Me.BindingSource1, "Date", True))
        Me.DateSelector.Location = New System.Drawing.Point(3, 17)
        Me.DateSelector.Name = "DateSelector"
        Me.DateSelector.TabIndex = 1
        Me.DateSelector.TitleBackColor = System.Drawing.Color.Silver
        Me.DateSelector.TitleForeColor = System.Drawing.SystemColors.ControlText
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(820, 505)
        Me.TabControl1.TabIndex = 20
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(819, 24)
        Me.MenuStrip1.TabIndex = 21
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripSeparator, Me.toolStripSeparator1, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(145, 6)
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(145, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(145, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialToolStripMenuItem})
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ContentsToolStripMenuItem.Text = "&Help Files"
        '
        'TutorialToolStripMenuItem
        '
        Me.TutorialToolStripMenuItem.Name = "TutorialToolStripMenuItem"
        Me.TutorialToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.TutorialToolStripMenuItem.Text = "Functionality"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(127, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(747, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 403)
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CadetBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(819, 504)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObteRel"
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DiaryDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.SecondsNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinutesNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoursNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Distance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DiaryDS1 As ObteRel.DiaryDS
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents LblDistance As System.Windows.Forms.Label
    Friend WithEvents LblNumericTotal As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LblWeather As System.Windows.Forms.Label
    Friend WithEvents WeatherType As System.Windows.Forms.ComboBox
    Friend WithEvents LblDistanceType As System.Windows.Forms.Label
    Friend WithEvents LblAverageFormatter As System.Windows.Forms.Label
    Friend WithEvents CalculateTotals As System.Windows.Forms.Button
    Friend WithEvents SecondsNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents MinutesNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents HoursNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblAveragePace As System.Windows.Forms.Label
    Friend WithEvents Time As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DistanceType As System.Windows.Forms.ComboBox
    Friend WithEvents Distance As System.Windows.Forms.NumericUpDown
    Friend WithEvents SurfaceType As System.Windows.Forms.ComboBox
    Friend WithEvents WindType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents QuitBtn As System.Windows.Forms.Button
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents EntryInfo As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EntrySelector As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateSelector As System.Windows.Forms.MonthCalendar
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
