<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScheduleEditForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScheduleEditForm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.RangeLabel = New System.Windows.Forms.Label()
        Me.TargetLabel = New System.Windows.Forms.Label()
        Me.TrackLabel = New System.Windows.Forms.Label()
        Me.LevelTrackBar = New System.Windows.Forms.TrackBar()
        Me.MonthLabel = New System.Windows.Forms.Label()
        Me.DayUpDown = New System.Windows.Forms.NumericUpDown()
        Me.MonthUpDown = New System.Windows.Forms.NumericUpDown()
        Me.YearUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DayLabel = New System.Windows.Forms.Label()
        Me.YearLabel = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PeriodListBox = New System.Windows.Forms.ListBox()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ModeListBox = New System.Windows.Forms.ListBox()
        Me.ScheduleLabel = New System.Windows.Forms.Label()
        Me.PeriodRadioButton = New System.Windows.Forms.RadioButton()
        Me.SundayCheckBox = New System.Windows.Forms.CheckBox()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SaturdayCheckBox = New System.Windows.Forms.CheckBox()
        Me.WeeklyRadioButton = New System.Windows.Forms.RadioButton()
        Me.DaysLabel = New System.Windows.Forms.Label()
        Me.FridayCheckBox = New System.Windows.Forms.CheckBox()
        Me.DailyRadioButton = New System.Windows.Forms.RadioButton()
        Me.ThursdayCheckBox = New System.Windows.Forms.CheckBox()
        Me.MondayCheckBox = New System.Windows.Forms.CheckBox()
        Me.WednesdayCheckBox = New System.Windows.Forms.CheckBox()
        Me.TuesdayCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.EntriesGrid = New System.Windows.Forms.DataGridView()
        Me.KeyColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.TypeListBox = New System.Windows.Forms.ListBox()
        Me.TypeLabel = New System.Windows.Forms.Label()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.NoPathCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.YearUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.EntriesGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NoPathCheckBox)
        Me.GroupBox1.Controls.Add(Me.PathLabel)
        Me.GroupBox1.Controls.Add(Me.BrowseButton)
        Me.GroupBox1.Controls.Add(Me.PathTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 224)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ">>JOB<<"
        '
        'PathLabel
        '
        Me.PathLabel.AutoSize = True
        Me.PathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(6, 48)
        Me.PathLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.PathLabel.Name = "Label4"
        Me.PathLabel.Size = New System.Drawing.Size(242, 13)
        Me.PathLabel.TabIndex = 18
        Me.PathLabel.Text = "Spootsource (the directory you are going to backup):"
        '
        'BrowseButton
        '
        Me.BrowseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(173, 112)
        Me.BrowseButton.Name = "AddSpootsourceButton"
        Me.BrowseButton.Size = New System.Drawing.Size(75, 23)
        Me.BrowseButton.TabIndex = 20
        Me.BrowseButton.Text = "Add"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'PathTextBox
        '
        Me.PathTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathTextBox.Location = New System.Drawing.Point(9, 86)
        Me.PathTextBox.Name = "SpootSourceTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(239, 20)
        Me.PathTextBox.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ValueLabel)
        Me.GroupBox2.Controls.Add(Me.DescriptionLabel)
        Me.GroupBox2.Controls.Add(Me.RangeLabel)
        Me.GroupBox2.Controls.Add(Me.TargetLabel)
        Me.GroupBox2.Controls.Add(Me.TrackLabel)
        Me.GroupBox2.Controls.Add(Me.LevelTrackBar)
        Me.GroupBox2.Controls.Add(Me.MonthLabel)
        Me.GroupBox2.Controls.Add(Me.DayUpDown)
        Me.GroupBox2.Controls.Add(Me.MonthUpDown)
        Me.GroupBox2.Controls.Add(Me.YearUpDown)
        Me.GroupBox2.Controls.Add(Me.DayLabel)
        Me.GroupBox2.Controls.Add(Me.YearLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(296, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(314, 224)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Save files"
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(205, 187)
        Me.ValueLabel.Name = "Label8"
        Me.ValueLabel.Size = New System.Drawing.Size(27, 13)
        Me.ValueLabel.TabIndex = 46
        Me.ValueLabel.Text = "days"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(16, 35)
        Me.DescriptionLabel.MaximumSize = New System.Drawing.Size(270, 0)
        Me.DescriptionLabel.Name = "Label1"
        Me.DescriptionLabel.Size = New System.Drawing.Size(259, 26)
        Me.DescriptionLabel.TabIndex = 35
        Me.DescriptionLabel.Text = "Number of backups of the same folder. The newest backup will be timestamped as The" & _
    " oldest backup will be the highest number."
        '
        'RangeLabel
        '
        Me.RangeLabel.AutoSize = True
        Me.RangeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RangeLabel.Location = New System.Drawing.Point(125, 187)
        Me.RangeLabel.Name = "Label2"
        Me.RangeLabel.Size = New System.Drawing.Size(24, 13)
        Me.RangeLabel.TabIndex = 45
        Me.RangeLabel.Text = "n/a."
        '
        'TargetLabel
        '
        Me.TargetLabel.AutoEllipsis = True
        Me.TargetLabel.AutoSize = True
        Me.TargetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TargetLabel.Location = New System.Drawing.Point(16, 86)
        Me.TargetLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.TargetLabel.Name = "Label3"
        Me.TargetLabel.Size = New System.Drawing.Size(216, 13)
        Me.TargetLabel.TabIndex = 36
        Me.TargetLabel.Text = "Autoremove backup of the same folder after:"
        '
        'TrackLabel
        '
        Me.TrackLabel.AutoSize = True
        Me.TrackLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrackLabel.Location = New System.Drawing.Point(46, 157)
        Me.TrackLabel.Name = "Label41"
        Me.TrackLabel.Size = New System.Drawing.Size(52, 13)
        Me.TrackLabel.TabIndex = 44
        Me.TrackLabel.Text = "Priority:"
        '
        'LevelTrackBar
        '
        Me.LevelTrackBar.Location = New System.Drawing.Point(128, 155)
        Me.LevelTrackBar.Maximum = 100
        Me.LevelTrackBar.Name = "TrackBar1"
        Me.LevelTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LevelTrackBar.Size = New System.Drawing.Size(104, 45)
        Me.LevelTrackBar.TabIndex = 43
        Me.LevelTrackBar.TickFrequency = 10
        '
        'MonthLabel
        '
        Me.MonthLabel.AutoSize = True
        Me.MonthLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthLabel.Location = New System.Drawing.Point(159, 114)
        Me.MonthLabel.Name = "Label7"
        Me.MonthLabel.Size = New System.Drawing.Size(42, 13)
        Me.MonthLabel.TabIndex = 40
        Me.MonthLabel.Text = "Months"
        '
        'DayUpDown
        '
        Me.DayUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayUpDown.Location = New System.Drawing.Point(207, 112)
        Me.DayUpDown.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.DayUpDown.Name = "UpDownMinute"
        Me.DayUpDown.Size = New System.Drawing.Size(41, 20)
        Me.DayUpDown.TabIndex = 41
        '
        'MonthUpDown
        '
        Me.MonthUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthUpDown.Location = New System.Drawing.Point(112, 112)
        Me.MonthUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthUpDown.Name = "UpDownHour"
        Me.MonthUpDown.Size = New System.Drawing.Size(41, 20)
        Me.MonthUpDown.TabIndex = 39
        '
        'YearUpDown
        '
        Me.YearUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearUpDown.Location = New System.Drawing.Point(32, 112)
        Me.YearUpDown.Name = "UpDownDay"
        Me.YearUpDown.Size = New System.Drawing.Size(41, 20)
        Me.YearUpDown.TabIndex = 37
        '
        'DayLabel
        '
        Me.DayLabel.AutoSize = True
        Me.DayLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayLabel.Location = New System.Drawing.Point(254, 114)
        Me.DayLabel.Name = "Label6"
        Me.DayLabel.Size = New System.Drawing.Size(31, 13)
        Me.DayLabel.TabIndex = 42
        Me.DayLabel.Text = "Days"
        '
        'YearLabel
        '
        Me.YearLabel.AutoSize = True
        Me.YearLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YearLabel.Location = New System.Drawing.Point(79, 114)
        Me.YearLabel.Name = "Label5"
        Me.YearLabel.Size = New System.Drawing.Size(34, 13)
        Me.YearLabel.TabIndex = 38
        Me.YearLabel.Text = "Hours"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PeriodListBox)
        Me.GroupBox3.Controls.Add(Me.StartDatePicker)
        Me.GroupBox3.Controls.Add(Me.ModeListBox)
        Me.GroupBox3.Controls.Add(Me.ScheduleLabel)
        Me.GroupBox3.Controls.Add(Me.PeriodRadioButton)
        Me.GroupBox3.Controls.Add(Me.SundayCheckBox)
        Me.GroupBox3.Controls.Add(Me.TimePicker)
        Me.GroupBox3.Controls.Add(Me.SaturdayCheckBox)
        Me.GroupBox3.Controls.Add(Me.WeeklyRadioButton)
        Me.GroupBox3.Controls.Add(Me.DaysLabel)
        Me.GroupBox3.Controls.Add(Me.FridayCheckBox)
        Me.GroupBox3.Controls.Add(Me.DailyRadioButton)
        Me.GroupBox3.Controls.Add(Me.ThursdayCheckBox)
        Me.GroupBox3.Controls.Add(Me.MondayCheckBox)
        Me.GroupBox3.Controls.Add(Me.WednesdayCheckBox)
        Me.GroupBox3.Controls.Add(Me.TuesdayCheckBox)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 242)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(350, 267)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Schedule of the job"
        '
        'PeriodListBox
        '
        Me.PeriodListBox.Enabled = False
        Me.PeriodListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodListBox.FormattingEnabled = True
        Me.PeriodListBox.Items.AddRange(New Object() {"years", "months", "weeks", "days", "hours", "minutes", "seconds"})
        Me.PeriodListBox.Location = New System.Drawing.Point(147, 218)
        Me.PeriodListBox.Name = "listbox_Interval"
        Me.PeriodListBox.Size = New System.Drawing.Size(122, 43)
        Me.PeriodListBox.TabIndex = 53
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(75, 105)
        Me.StartDatePicker.Name = "StartDateTimePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(110, 20)
        Me.StartDatePicker.TabIndex = 54
        '
        'ModeListBox
        '
        Me.ModeListBox.Enabled = False
        Me.ModeListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeListBox.FormattingEnabled = True
        Me.ModeListBox.Items.AddRange(New Object() {"Hours", "Minutes"})
        Me.ModeListBox.Location = New System.Drawing.Point(68, 218)
        Me.ModeListBox.Name = "listbox_MinOrHour"
        Me.ModeListBox.Size = New System.Drawing.Size(70, 30)
        Me.ModeListBox.TabIndex = 52
        '
        'ScheduleLabel
        '
        Me.ScheduleLabel.AutoSize = True
        Me.ScheduleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleLabel.Location = New System.Drawing.Point(15, 33)
        Me.ScheduleLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.ScheduleLabel.Name = "Label10"
        Me.ScheduleLabel.Size = New System.Drawing.Size(233, 13)
        Me.ScheduleLabel.TabIndex = 39
        Me.ScheduleLabel.Text = "Start Schedule date and time (if not use this date):"
        '
        'PeriodRadioButton
        '
        Me.PeriodRadioButton.AutoSize = True
        Me.PeriodRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodRadioButton.Location = New System.Drawing.Point(18, 200)
        Me.PeriodRadioButton.Name = "RadioButton_Interval"
        Me.PeriodRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.PeriodRadioButton.TabIndex = 43
        Me.PeriodRadioButton.Text = "Interval during day"
        Me.PeriodRadioButton.UseVisualStyleBackColor = True
        '
        'SundayCheckBox
        '
        Me.SundayCheckBox.AutoSize = True
        Me.SundayCheckBox.Enabled = False
        Me.SundayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SundayCheckBox.Location = New System.Drawing.Point(155, 177)
        Me.SundayCheckBox.Name = "CheckBox24H"
        Me.SundayCheckBox.Size = New System.Drawing.Size(68, 17)
        Me.SundayCheckBox.TabIndex = 50
        Me.SundayCheckBox.Text = "Every 24h"
        Me.SundayCheckBox.UseVisualStyleBackColor = True
        '
        'TimePicker
        '
        Me.TimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicker.Location = New System.Drawing.Point(18, 52)
        Me.TimePicker.Name = "StopDateTimePicker"
        Me.TimePicker.ShowUpDown = True
        Me.TimePicker.Size = New System.Drawing.Size(110, 20)
        Me.TimePicker.TabIndex = 40
        '
        'SaturdayCheckBox
        '
        Me.SaturdayCheckBox.AutoSize = True
        Me.SaturdayCheckBox.Enabled = False
        Me.SaturdayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaturdayCheckBox.Location = New System.Drawing.Point(86, 177)
        Me.SaturdayCheckBox.Name = "CheckBoxStopDate"
        Me.SaturdayCheckBox.Size = New System.Drawing.Size(54, 17)
        Me.SaturdayCheckBox.TabIndex = 49
        Me.SaturdayCheckBox.Text = "If list"
        Me.SaturdayCheckBox.UseVisualStyleBackColor = True
        '
        'WeeklyRadioButton
        '
        Me.WeeklyRadioButton.AutoSize = True
        Me.WeeklyRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyRadioButton.Location = New System.Drawing.Point(18, 131)
        Me.WeeklyRadioButton.Name = "RadioButtonWeekday"
        Me.WeeklyRadioButton.Size = New System.Drawing.Size(61, 17)
        Me.WeeklyRadioButton.TabIndex = 42
        Me.WeeklyRadioButton.Text = "Weekday:"
        Me.WeeklyRadioButton.UseVisualStyleBackColor = True
        '
        'DaysLabel
        '
        Me.DaysLabel.AutoSize = True
        Me.DaysLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysLabel.Location = New System.Drawing.Point(15, 82)
        Me.DaysLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.DaysLabel.Name = "Label9"
        Me.DaysLabel.Size = New System.Drawing.Size(218, 13)
        Me.DaysLabel.TabIndex = 51
        Me.DaysLabel.Text = "End schedule date and time (optional, by list):"
        '
        'FridayCheckBox
        '
        Me.FridayCheckBox.AutoSize = True
        Me.FridayCheckBox.Enabled = False
        Me.FridayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FridayCheckBox.Location = New System.Drawing.Point(18, 177)
        Me.FridayCheckBox.Name = "CheckBoxSunday"
        Me.FridayCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.FridayCheckBox.TabIndex = 48
        Me.FridayCheckBox.Text = "Sunday"
        Me.FridayCheckBox.UseVisualStyleBackColor = True
        '
        'DailyRadioButton
        '
        Me.DailyRadioButton.AutoSize = True
        Me.DailyRadioButton.Checked = True
        Me.DailyRadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DailyRadioButton.Location = New System.Drawing.Point(18, 108)
        Me.DailyRadioButton.Name = "RadioButtonTime"
        Me.DailyRadioButton.Size = New System.Drawing.Size(51, 17)
        Me.DailyRadioButton.TabIndex = 41
        Me.DailyRadioButton.TabStop = True
        Me.DailyRadioButton.Text = "Time:"
        Me.DailyRadioButton.UseVisualStyleBackColor = True
        '
        'ThursdayCheckBox
        '
        Me.ThursdayCheckBox.AutoSize = True
        Me.ThursdayCheckBox.Enabled = False
        Me.ThursdayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThursdayCheckBox.Location = New System.Drawing.Point(229, 154)
        Me.ThursdayCheckBox.Name = "CheckBoxMonday"
        Me.ThursdayCheckBox.Size = New System.Drawing.Size(83, 17)
        Me.ThursdayCheckBox.TabIndex = 47
        Me.ThursdayCheckBox.Text = "Wednesday"
        Me.ThursdayCheckBox.UseVisualStyleBackColor = True
        '
        'MondayCheckBox
        '
        Me.MondayCheckBox.AutoSize = True
        Me.MondayCheckBox.Enabled = False
        Me.MondayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MondayCheckBox.Location = New System.Drawing.Point(18, 154)
        Me.MondayCheckBox.Name = "CheckBoxFriday"
        Me.MondayCheckBox.Size = New System.Drawing.Size(62, 17)
        Me.MondayCheckBox.TabIndex = 44
        Me.MondayCheckBox.Text = "Monday"
        Me.MondayCheckBox.UseVisualStyleBackColor = True
        '
        'WednesdayCheckBox
        '
        Me.WednesdayCheckBox.AutoSize = True
        Me.WednesdayCheckBox.Enabled = False
        Me.WednesdayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WednesdayCheckBox.Location = New System.Drawing.Point(156, 154)
        Me.WednesdayCheckBox.Name = "CheckBoxTuesday"
        Me.WednesdayCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.WednesdayCheckBox.TabIndex = 46
        Me.WednesdayCheckBox.Text = "Thursday"
        Me.WednesdayCheckBox.UseVisualStyleBackColor = True
        '
        'TuesdayCheckBox
        '
        Me.TuesdayCheckBox.AutoSize = True
        Me.TuesdayCheckBox.Enabled = False
        Me.TuesdayCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuesdayCheckBox.Location = New System.Drawing.Point(86, 154)
        Me.TuesdayCheckBox.Name = "CheckBoxSaturday"
        Me.TuesdayCheckBox.Size = New System.Drawing.Size(64, 17)
        Me.TuesdayCheckBox.TabIndex = 45
        Me.TuesdayCheckBox.Text = "Tuesday"
        Me.TuesdayCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RemoveButton)
        Me.GroupBox4.Controls.Add(Me.EntriesGrid)
        Me.GroupBox4.Controls.Add(Me.AddButton)
        Me.GroupBox4.Controls.Add(Me.TypeListBox)
        Me.GroupBox4.Controls.Add(Me.TypeLabel)
        Me.GroupBox4.Controls.Add(Me.AddressTextBox)
        Me.GroupBox4.Controls.Add(Me.AddressLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(377, 242)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(233, 236)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Send email on backup"
        '
        'RemoveButton
        '
        Me.RemoveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveButton.Location = New System.Drawing.Point(144, 200)
        Me.RemoveButton.Name = "AddButton"
        Me.RemoveButton.Size = New System.Drawing.Size(75, 23)
        Me.RemoveButton.TabIndex = 29
        Me.RemoveButton.Text = "Add"
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'EntriesGrid
        '
        Me.EntriesGrid.AllowUserToAddRows = False
        Me.EntriesGrid.AllowUserToDeleteRows = False
        Me.EntriesGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.EntriesGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.EntriesGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KeyColumn, Me.ValueColumn})
        Me.EntriesGrid.Location = New System.Drawing.Point(12, 105)
        Me.EntriesGrid.Name = "DataGridView1"
        Me.EntriesGrid.RowHeadersVisible = False
        Me.EntriesGrid.Size = New System.Drawing.Size(207, 89)
        Me.EntriesGrid.TabIndex = 28
        '
        'KeyColumn
        '
        Me.KeyColumn.HeaderText = "Email adress"
        Me.KeyColumn.Name = "Column1"
        Me.KeyColumn.ReadOnly = True
        '
        'ValueColumn
        '
        Me.ValueColumn.HeaderText = "Type of email"
        Me.ValueColumn.Name = "Column2"
        Me.ValueColumn.ReadOnly = True
        '
        'AddButton
        '
        Me.AddButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(12, 72)
        Me.AddButton.Name = "AddMailValueButton"
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 34
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'TypeListBox
        '
        Me.TypeListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeListBox.FormattingEnabled = True
        Me.TypeListBox.Items.AddRange(New Object() {"On failure", "On success"})
        Me.TypeListBox.Location = New System.Drawing.Point(165, 47)
        Me.TypeListBox.Name = "ListBoxTypesOfMails"
        Me.TypeListBox.Size = New System.Drawing.Size(54, 30)
        Me.TypeListBox.TabIndex = 32
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(164, 28)
        Me.TypeLabel.Name = "Label11"
        Me.TypeLabel.Size = New System.Drawing.Size(31, 13)
        Me.TypeLabel.TabIndex = 33
        Me.TypeLabel.Text = "Type"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.Location = New System.Drawing.Point(12, 47)
        Me.AddressTextBox.Name = "MailTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(147, 20)
        Me.AddressTextBox.TabIndex = 30
        '
        'AddressLabel
        '
        Me.AddressLabel.AutoSize = True
        Me.AddressLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressLabel.Location = New System.Drawing.Point(12, 28)
        Me.AddressLabel.Name = "Label12"
        Me.AddressLabel.Size = New System.Drawing.Size(45, 13)
        Me.AddressLabel.TabIndex = 31
        Me.AddressLabel.Text = "E-mail:"
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(454, 497)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 7
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(535, 497)
        Me.SaveButton.Name = "OkButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 6
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'NoPathCheckBox
        '
        Me.NoPathCheckBox.AutoSize = True
        Me.NoPathCheckBox.Location = New System.Drawing.Point(18, 153)
        Me.NoPathCheckBox.Name = "CheckBox1"
        Me.NoPathCheckBox.Size = New System.Drawing.Size(215, 17)
        Me.NoPathCheckBox.TabIndex = 21
        Me.NoPathCheckBox.Text = "Open the source with current program"
        Me.NoPathCheckBox.UseVisualStyleBackColor = True
        '
        'ScheduleEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 532)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "JobsEdit"
        Me.Text = "Edit job"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.YearUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.EntriesGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents TrackLabel As System.Windows.Forms.Label
    Friend WithEvents LevelTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents MonthLabel As System.Windows.Forms.Label
    Friend WithEvents DayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MonthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents YearUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DayLabel As System.Windows.Forms.Label
    Friend WithEvents YearLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ScheduleLabel As System.Windows.Forms.Label
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SaturdayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DaysLabel As System.Windows.Forms.Label
    Friend WithEvents FridayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DailyRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ThursdayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents WednesdayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TuesdayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MondayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SundayCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PeriodRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ModeListBox As System.Windows.Forms.ListBox
    Friend WithEvents PeriodListBox As System.Windows.Forms.ListBox
    Friend WithEvents EntriesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents KeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents TypeListBox As System.Windows.Forms.ListBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents NoPathCheckBox As System.Windows.Forms.CheckBox
End Class
