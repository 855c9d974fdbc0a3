<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobEditForm
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobEditForm))
        Me.ItemsGroup = New System.Windows.Forms.GroupBox()
        Me.ItemsList = New System.Windows.Forms.ListBox()
        Me.NewItemBox = New System.Windows.Forms.TextBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.ReminderCheck = New System.Windows.Forms.CheckBox()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.StatusList = New System.Windows.Forms.ListBox()
        Me.LevelTrackBar = New System.Windows.Forms.TrackBar()
        Me.LevelLabel = New System.Windows.Forms.Label()
        Me.ActiveCheck = New System.Windows.Forms.CheckBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.IntervalLabel = New System.Windows.Forms.Label()
        Me.LimitUpDown = New System.Windows.Forms.NumericUpDown()
        Me.PeriodList = New System.Windows.Forms.ListBox()
        Me.PeriodLabel = New System.Windows.Forms.Label()
        Me.DayLabel = New System.Windows.Forms.Label()
        Me.MonthUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DayUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RepeatLabel = New System.Windows.Forms.Label()
        Me.LogCheck = New System.Windows.Forms.CheckBox()
        Me.ScheduleGroup = New System.Windows.Forms.GroupBox()
        Me.StartDateLabel = New System.Windows.Forms.Label()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.MonthDayList = New System.Windows.Forms.ListBox()
        Me.OrdinalList = New System.Windows.Forms.ListBox()
        Me.TimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.DailyRadio = New System.Windows.Forms.RadioButton()
        Me.SaturdayCheck = New System.Windows.Forms.CheckBox()
        Me.WeeklyRadio = New System.Windows.Forms.RadioButton()
        Me.FridayCheck = New System.Windows.Forms.CheckBox()
        Me.MonthlyRadio = New System.Windows.Forms.RadioButton()
        Me.ThursdayCheck = New System.Windows.Forms.CheckBox()
        Me.SundayCheck = New System.Windows.Forms.CheckBox()
        Me.WednesdayCheck = New System.Windows.Forms.CheckBox()
        Me.MondayCheck = New System.Windows.Forms.CheckBox()
        Me.TuesdayCheck = New System.Windows.Forms.CheckBox()
        Me.RecipientsGroup = New System.Windows.Forms.GroupBox()
        Me.AddRecipientButton = New System.Windows.Forms.Button()
        Me.RecipientLabel = New System.Windows.Forms.Label()
        Me.RecipientTypeList = New System.Windows.Forms.ListBox()
        Me.RecipientsGrid = New System.Windows.Forms.DataGridView()
        Me.AddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridLabel = New System.Windows.Forms.Label()
        Me.RemoveRecipientButton = New System.Windows.Forms.Button()
        Me.RecipientBox = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.LogGroup = New System.Windows.Forms.GroupBox()
        Me.LockDetailsCheck = New System.Windows.Forms.CheckBox()
        Me.DetailsButton = New System.Windows.Forms.Button()
        Me.ItemsGroup.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.LevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LimitUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScheduleGroup.SuspendLayout()
        Me.RecipientsGroup.SuspendLayout()
        CType(Me.RecipientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'ItemsGroup
        '
        Me.ItemsGroup.Controls.Add(Me.ItemsList)
        Me.ItemsGroup.Controls.Add(Me.NewItemBox)
        Me.ItemsGroup.Controls.Add(Me.BrowseButton)
        Me.ItemsGroup.Controls.Add(Me.RemoveButton)
        Me.ItemsGroup.Controls.Add(Me.AddButton)
        Me.ItemsGroup.Font = New System.Drawing.Font(Decryptor.jj, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemsGroup.Location = New System.Drawing.Point(17, 28)
        Me.ItemsGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ItemsGroup.Name = Decryptor.jl
        Me.ItemsGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ItemsGroup.Size = New System.Drawing.Size(359, 226)
        Me.ItemsGroup.TabIndex = 0
        Me.ItemsGroup.TabStop = False
        Me.ItemsGroup.Text = Decryptor.ᝠ
        '
        'ItemsList
        '
        Me.ItemsList.Font = New System.Drawing.Font(Decryptor.ᝢ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemsList.FormattingEnabled = True
        Me.ItemsList.HorizontalScrollbar = True
        Me.ItemsList.ItemHeight = 17
        Me.ItemsList.Location = New System.Drawing.Point(33, 91)
        Me.ItemsList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ItemsList.Name = Decryptor.ᝤ
        Me.ItemsList.Size = New System.Drawing.Size(302, 72)
        Me.ItemsList.TabIndex = 11
        '
        'NewItemBox
        '
        Me.NewItemBox.Font = New System.Drawing.Font(Decryptor.ᝦ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewItemBox.Location = New System.Drawing.Point(33, 23)
        Me.NewItemBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NewItemBox.Name = Decryptor.ᝨ
        Me.NewItemBox.Size = New System.Drawing.Size(192, 23)
        Me.NewItemBox.TabIndex = 12
        '
        'BrowseButton
        '
        Me.BrowseButton.Font = New System.Drawing.Font(Decryptor.ᝪ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.Location = New System.Drawing.Point(235, 21)
        Me.BrowseButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrowseButton.Name = Decryptor.ᝬ
        Me.BrowseButton.Size = New System.Drawing.Size(100, 28)
        Me.BrowseButton.TabIndex = 13
        Me.BrowseButton.Text = Decryptor.ᝮ
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'RemoveButton
        '
        Me.RemoveButton.Font = New System.Drawing.Font(Decryptor.ᝰ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveButton.Location = New System.Drawing.Point(33, 190)
        Me.RemoveButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RemoveButton.Name = Decryptor.jp
        Me.RemoveButton.Size = New System.Drawing.Size(100, 28)
        Me.RemoveButton.TabIndex = 15
        Me.RemoveButton.Text = Decryptor.គ
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Font = New System.Drawing.Font(Decryptor.ង, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(33, 55)
        Me.AddButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AddButton.Name = Decryptor.ឆ
        Me.AddButton.Size = New System.Drawing.Size(100, 28)
        Me.AddButton.TabIndex = 14
        Me.AddButton.Text = Decryptor.ឈ
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.ReminderCheck)
        Me.OptionsGroup.Controls.Add(Me.CaptionLabel)
        Me.OptionsGroup.Controls.Add(Me.TitleLabel)
        Me.OptionsGroup.Controls.Add(Me.StatusLabel)
        Me.OptionsGroup.Controls.Add(Me.StatusList)
        Me.OptionsGroup.Controls.Add(Me.LevelTrackBar)
        Me.OptionsGroup.Controls.Add(Me.LevelLabel)
        Me.OptionsGroup.Controls.Add(Me.ActiveCheck)
        Me.OptionsGroup.Controls.Add(Me.DescriptionLabel)
        Me.OptionsGroup.Controls.Add(Me.IntervalLabel)
        Me.OptionsGroup.Controls.Add(Me.LimitUpDown)
        Me.OptionsGroup.Controls.Add(Me.PeriodList)
        Me.OptionsGroup.Controls.Add(Me.PeriodLabel)
        Me.OptionsGroup.Controls.Add(Me.DayLabel)
        Me.OptionsGroup.Controls.Add(Me.MonthUpDown)
        Me.OptionsGroup.Controls.Add(Me.DayUpDown)
        Me.OptionsGroup.Controls.Add(Me.RepeatLabel)
        Me.OptionsGroup.Font = New System.Drawing.Font(Decryptor.ដ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.Location = New System.Drawing.Point(384, 15)
        Me.OptionsGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptionsGroup.Name = Decryptor.ម
        Me.OptionsGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptionsGroup.Size = New System.Drawing.Size(419, 385)
        Me.OptionsGroup.TabIndex = 1
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = Decryptor.ណ
        '
        'ReminderCheck
        '
        Me.ReminderCheck.AutoSize = True
        Me.ReminderCheck.Font = New System.Drawing.Font(Decryptor.jq, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReminderCheck.Location = New System.Drawing.Point(235, 220)
        Me.ReminderCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ReminderCheck.Name = Decryptor.ធ
        Me.ReminderCheck.Size = New System.Drawing.Size(88, 21)
        Me.ReminderCheck.TabIndex = 51
        Me.ReminderCheck.Text = Decryptor.ប
        Me.ReminderCheck.UseVisualStyleBackColor = True
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Font = New System.Drawing.Font(Decryptor.ព, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(333, 322)
        Me.CaptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CaptionLabel.Name = Decryptor.ក
        Me.CaptionLabel.Size = New System.Drawing.Size(33, 17)
        Me.CaptionLabel.TabIndex = 50
        Me.CaptionLabel.Text = Decryptor.រ
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font(Decryptor.យ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(48, 322)
        Me.TitleLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TitleLabel.Name = Decryptor.ឞ
        Me.TitleLabel.Size = New System.Drawing.Size(30, 17)
        Me.TitleLabel.TabIndex = 49
        Me.TitleLabel.Text = Decryptor.ហ
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Font = New System.Drawing.Font(Decryptor.អ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(48, 268)
        Me.StatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StatusLabel.Name = Decryptor.ឤ
        Me.StatusLabel.Size = New System.Drawing.Size(69, 17)
        Me.StatusLabel.TabIndex = 48
        Me.StatusLabel.Text = Decryptor.ឦ
        '
        'StatusList
        '
        Me.StatusList.Font = New System.Drawing.Font(Decryptor.ឨ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusList.FormattingEnabled = True
        Me.StatusList.ItemHeight = 17
        Me.StatusList.Items.AddRange(New Object() {Decryptor.ឪ, Decryptor.ឬ})
        Me.StatusList.Location = New System.Drawing.Point(8, 188)
        Me.StatusList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StatusList.Name = Decryptor.ឮ
        Me.StatusList.Size = New System.Drawing.Size(192, 38)
        Me.StatusList.TabIndex = 35
        '
        'LevelTrackBar
        '
        Me.LevelTrackBar.Location = New System.Drawing.Point(40, 283)
        Me.LevelTrackBar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LevelTrackBar.Maximum = 100
        Me.LevelTrackBar.Name = Decryptor.ឰ
        Me.LevelTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LevelTrackBar.Size = New System.Drawing.Size(344, 56)
        Me.LevelTrackBar.TabIndex = 47
        Me.LevelTrackBar.TickFrequency = 10
        '
        'LevelLabel
        '
        Me.LevelLabel.AutoSize = True
        Me.LevelLabel.Font = New System.Drawing.Font(Decryptor.ឲ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLabel.Location = New System.Drawing.Point(8, 169)
        Me.LevelLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LevelLabel.Name = Decryptor.jt
        Me.LevelLabel.Size = New System.Drawing.Size(160, 17)
        Me.LevelLabel.TabIndex = 36
        Me.LevelLabel.Text = Decryptor.jv
        '
        'ActiveCheck
        '
        Me.ActiveCheck.AutoSize = True
        Me.ActiveCheck.Font = New System.Drawing.Font(Decryptor.jx, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveCheck.Location = New System.Drawing.Point(235, 188)
        Me.ActiveCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ActiveCheck.Name = Decryptor.jz
        Me.ActiveCheck.Size = New System.Drawing.Size(160, 21)
        Me.ActiveCheck.TabIndex = 46
        Me.ActiveCheck.Text = Decryptor.kb
        Me.ActiveCheck.UseVisualStyleBackColor = True
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoEllipsis = True
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font(Decryptor.kd, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(231, 23)
        Me.DescriptionLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DescriptionLabel.MaximumSize = New System.Drawing.Size(200, 0)
        Me.DescriptionLabel.Name = Decryptor.kf
        Me.DescriptionLabel.Size = New System.Drawing.Size(175, 34)
        Me.DescriptionLabel.TabIndex = 37
        Me.DescriptionLabel.Text = Decryptor.kh
        '
        'IntervalLabel
        '
        Me.IntervalLabel.AutoSize = True
        Me.IntervalLabel.Font = New System.Drawing.Font(Decryptor.kj, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalLabel.Location = New System.Drawing.Point(8, 23)
        Me.IntervalLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.IntervalLabel.Name = Decryptor.kl
        Me.IntervalLabel.Size = New System.Drawing.Size(60, 17)
        Me.IntervalLabel.TabIndex = 45
        Me.IntervalLabel.Text = Decryptor.km
        '
        'LimitUpDown
        '
        Me.LimitUpDown.Font = New System.Drawing.Font(Decryptor.ko, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitUpDown.Location = New System.Drawing.Point(235, 59)
        Me.LimitUpDown.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LimitUpDown.Name = Decryptor.kq
        Me.LimitUpDown.Size = New System.Drawing.Size(55, 23)
        Me.LimitUpDown.TabIndex = 38
        '
        'PeriodList
        '
        Me.PeriodList.Font = New System.Drawing.Font(Decryptor.ks, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodList.FormattingEnabled = True
        Me.PeriodList.ItemHeight = 17
        Me.PeriodList.Items.AddRange(New Object() {Decryptor.ku, Decryptor.kw, Decryptor.ky, Decryptor.la, Decryptor.lc})
        Me.PeriodList.Location = New System.Drawing.Point(8, 47)
        Me.PeriodList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PeriodList.Name = Decryptor.le
        Me.PeriodList.Size = New System.Drawing.Size(192, 72)
        Me.PeriodList.TabIndex = 44
        '
        'PeriodLabel
        '
        Me.PeriodLabel.AutoSize = True
        Me.PeriodLabel.Font = New System.Drawing.Font(Decryptor.lg, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeriodLabel.Location = New System.Drawing.Point(297, 62)
        Me.PeriodLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PeriodLabel.Name = Decryptor.li
        Me.PeriodLabel.Size = New System.Drawing.Size(45, 17)
        Me.PeriodLabel.TabIndex = 39
        Me.PeriodLabel.Text = Decryptor.lk
        '
        'DayLabel
        '
        Me.DayLabel.AutoSize = True
        Me.DayLabel.Font = New System.Drawing.Font(Decryptor.lm, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayLabel.Location = New System.Drawing.Point(297, 126)
        Me.DayLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DayLabel.Name = Decryptor.ln
        Me.DayLabel.Size = New System.Drawing.Size(40, 17)
        Me.DayLabel.TabIndex = 43
        Me.DayLabel.Text = Decryptor.lp
        '
        'MonthUpDown
        '
        Me.MonthUpDown.Font = New System.Drawing.Font(Decryptor.lr, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthUpDown.Location = New System.Drawing.Point(235, 91)
        Me.MonthUpDown.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MonthUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthUpDown.Name = Decryptor.lt
        Me.MonthUpDown.Size = New System.Drawing.Size(55, 23)
        Me.MonthUpDown.TabIndex = 40
        '
        'DayUpDown
        '
        Me.DayUpDown.Font = New System.Drawing.Font(Decryptor.lv, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayUpDown.Location = New System.Drawing.Point(235, 123)
        Me.DayUpDown.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DayUpDown.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.DayUpDown.Name = Decryptor.lx
        Me.DayUpDown.Size = New System.Drawing.Size(55, 23)
        Me.DayUpDown.TabIndex = 42
        '
        'RepeatLabel
        '
        Me.RepeatLabel.AutoSize = True
        Me.RepeatLabel.Font = New System.Drawing.Font(Decryptor.lz, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatLabel.Location = New System.Drawing.Point(297, 94)
        Me.RepeatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RepeatLabel.Name = Decryptor.mb
        Me.RepeatLabel.Size = New System.Drawing.Size(54, 17)
        Me.RepeatLabel.TabIndex = 41
        Me.RepeatLabel.Text = Decryptor.ᠾ
        '
        'LogCheck
        '
        Me.LogCheck.AutoSize = True
        Me.LogCheck.Font = New System.Drawing.Font(Decryptor.me, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogCheck.Location = New System.Drawing.Point(33, 103)
        Me.LogCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LogCheck.Name = Decryptor.mg
        Me.LogCheck.Size = New System.Drawing.Size(247, 21)
        Me.LogCheck.TabIndex = 52
        Me.LogCheck.Text = Decryptor.mi
        Me.LogCheck.UseVisualStyleBackColor = True
        '
        'ScheduleGroup
        '
        Me.ScheduleGroup.Controls.Add(Me.StartDateLabel)
        Me.ScheduleGroup.Controls.Add(Me.StartDatePicker)
        Me.ScheduleGroup.Controls.Add(Me.MonthDayList)
        Me.ScheduleGroup.Controls.Add(Me.OrdinalList)
        Me.ScheduleGroup.Controls.Add(Me.TimePicker)
        Me.ScheduleGroup.Controls.Add(Me.TimeLabel)
        Me.ScheduleGroup.Controls.Add(Me.DailyRadio)
        Me.ScheduleGroup.Controls.Add(Me.SaturdayCheck)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyRadio)
        Me.ScheduleGroup.Controls.Add(Me.FridayCheck)
        Me.ScheduleGroup.Controls.Add(Me.MonthlyRadio)
        Me.ScheduleGroup.Controls.Add(Me.ThursdayCheck)
        Me.ScheduleGroup.Controls.Add(Me.SundayCheck)
        Me.ScheduleGroup.Controls.Add(Me.WednesdayCheck)
        Me.ScheduleGroup.Controls.Add(Me.MondayCheck)
        Me.ScheduleGroup.Controls.Add(Me.TuesdayCheck)
        Me.ScheduleGroup.Font = New System.Drawing.Font(Decryptor.mj, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleGroup.Location = New System.Drawing.Point(17, 428)
        Me.ScheduleGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ScheduleGroup.Name = Decryptor.ml
        Me.ScheduleGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ScheduleGroup.Size = New System.Drawing.Size(467, 329)
        Me.ScheduleGroup.TabIndex = 2
        Me.ScheduleGroup.TabStop = False
        Me.ScheduleGroup.Text = Decryptor.mn
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font(Decryptor.mp, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(13, 31)
        Me.StartDateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.StartDateLabel.MaximumSize = New System.Drawing.Size(467, 0)
        Me.StartDateLabel.Name = Decryptor.ᠠ
        Me.StartDateLabel.Size = New System.Drawing.Size(310, 17)
        Me.StartDateLabel.TabIndex = 39
        Me.StartDateLabel.Text = Decryptor.ᠢ
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font(Decryptor.ᠤ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(105, 87)
        Me.StartDatePicker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.StartDatePicker.Name = Decryptor.ᠦ
        Me.StartDatePicker.Size = New System.Drawing.Size(145, 23)
        Me.StartDatePicker.TabIndex = 54
        '
        'MonthDayList
        '
        Me.MonthDayList.Enabled = False
        Me.MonthDayList.Font = New System.Drawing.Font(Decryptor.ᠨ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthDayList.FormattingEnabled = True
        Me.MonthDayList.ItemHeight = 17
        Me.MonthDayList.Items.AddRange(New Object() {Decryptor.ᠪ, Decryptor.ᠬ, Decryptor.ᠮ, Decryptor.ᠰ, Decryptor.ᠲ, Decryptor.ᡂ, Decryptor.ᡄ})
        Me.MonthDayList.Location = New System.Drawing.Point(165, 241)
        Me.MonthDayList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MonthDayList.Name = Decryptor.ᡆ
        Me.MonthDayList.Size = New System.Drawing.Size(161, 38)
        Me.MonthDayList.TabIndex = 53
        '
        'OrdinalList
        '
        Me.OrdinalList.Enabled = False
        Me.OrdinalList.Font = New System.Drawing.Font(Decryptor.ᡈ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrdinalList.FormattingEnabled = True
        Me.OrdinalList.ItemHeight = 17
        Me.OrdinalList.Items.AddRange(New Object() {Decryptor.ᡊ, Decryptor.ᡘ})
        Me.OrdinalList.Location = New System.Drawing.Point(55, 241)
        Me.OrdinalList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OrdinalList.Name = Decryptor.ᡎ
        Me.OrdinalList.Size = New System.Drawing.Size(92, 21)
        Me.OrdinalList.TabIndex = 52
        '
        'TimePicker
        '
        Me.TimePicker.Font = New System.Drawing.Font(Decryptor.mq, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicker.Location = New System.Drawing.Point(332, 26)
        Me.TimePicker.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TimePicker.Name = Decryptor.ᡒ
        Me.TimePicker.ShowUpDown = True
        Me.TimePicker.Size = New System.Drawing.Size(125, 23)
        Me.TimePicker.TabIndex = 40
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Font = New System.Drawing.Font(Decryptor.ᡔ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(13, 58)
        Me.TimeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TimeLabel.MaximumSize = New System.Drawing.Size(467, 0)
        Me.TimeLabel.Name = Decryptor.ᡖ
        Me.TimeLabel.Size = New System.Drawing.Size(290, 17)
        Me.TimeLabel.TabIndex = 51
        Me.TimeLabel.Text = Decryptor.ᡀ
        '
        'DailyRadio
        '
        Me.DailyRadio.AutoSize = True
        Me.DailyRadio.Checked = True
        Me.DailyRadio.Font = New System.Drawing.Font(Decryptor.ᡚ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DailyRadio.Location = New System.Drawing.Point(29, 87)
        Me.DailyRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DailyRadio.Name = Decryptor.ᡙ
        Me.DailyRadio.Size = New System.Drawing.Size(63, 21)
        Me.DailyRadio.TabIndex = 41
        Me.DailyRadio.TabStop = True
        Me.DailyRadio.Text = Decryptor.ᡞ
        Me.DailyRadio.UseVisualStyleBackColor = True
        '
        'SaturdayCheck
        '
        Me.SaturdayCheck.AutoSize = True
        Me.SaturdayCheck.Enabled = False
        Me.SaturdayCheck.Font = New System.Drawing.Font(Decryptor.ᡠ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaturdayCheck.Location = New System.Drawing.Point(239, 182)
        Me.SaturdayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SaturdayCheck.Name = Decryptor.ᡢ
        Me.SaturdayCheck.Size = New System.Drawing.Size(87, 21)
        Me.SaturdayCheck.TabIndex = 50
        Me.SaturdayCheck.Text = Decryptor.ᡤ
        Me.SaturdayCheck.UseVisualStyleBackColor = True
        '
        'WeeklyRadio
        '
        Me.WeeklyRadio.AutoSize = True
        Me.WeeklyRadio.Font = New System.Drawing.Font(Decryptor.ᡦ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyRadio.Location = New System.Drawing.Point(29, 122)
        Me.WeeklyRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.WeeklyRadio.Name = Decryptor.ᡨ
        Me.WeeklyRadio.Size = New System.Drawing.Size(75, 21)
        Me.WeeklyRadio.TabIndex = 42
        Me.WeeklyRadio.Text = Decryptor.ᡪ
        Me.WeeklyRadio.UseVisualStyleBackColor = True
        '
        'FridayCheck
        '
        Me.FridayCheck.AutoSize = True
        Me.FridayCheck.Enabled = False
        Me.FridayCheck.Font = New System.Drawing.Font(Decryptor.ᡬ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FridayCheck.Location = New System.Drawing.Point(145, 182)
        Me.FridayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FridayCheck.Name = Decryptor.ᡮ
        Me.FridayCheck.Size = New System.Drawing.Size(69, 21)
        Me.FridayCheck.TabIndex = 49
        Me.FridayCheck.Text = Decryptor.ᡰ
        Me.FridayCheck.UseVisualStyleBackColor = True
        '
        'MonthlyRadio
        '
        Me.MonthlyRadio.AutoSize = True
        Me.MonthlyRadio.Font = New System.Drawing.Font(Decryptor.ᡲ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyRadio.Location = New System.Drawing.Point(29, 209)
        Me.MonthlyRadio.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MonthlyRadio.Name = Decryptor.ᢂ
        Me.MonthlyRadio.Size = New System.Drawing.Size(156, 21)
        Me.MonthlyRadio.TabIndex = 43
        Me.MonthlyRadio.Text = Decryptor.ᢄ
        Me.MonthlyRadio.UseVisualStyleBackColor = True
        '
        'ThursdayCheck
        '
        Me.ThursdayCheck.AutoSize = True
        Me.ThursdayCheck.Enabled = False
        Me.ThursdayCheck.Font = New System.Drawing.Font(Decryptor.ms, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThursdayCheck.Location = New System.Drawing.Point(55, 182)
        Me.ThursdayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ThursdayCheck.Name = Decryptor.ᢈ
        Me.ThursdayCheck.Size = New System.Drawing.Size(90, 21)
        Me.ThursdayCheck.TabIndex = 48
        Me.ThursdayCheck.Text = Decryptor.ᢊ
        Me.ThursdayCheck.UseVisualStyleBackColor = True
        '
        'SundayCheck
        '
        Me.SundayCheck.AutoSize = True
        Me.SundayCheck.Enabled = False
        Me.SundayCheck.Font = New System.Drawing.Font(Decryptor.ᢘ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SundayCheck.Location = New System.Drawing.Point(55, 154)
        Me.SundayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SundayCheck.Name = Decryptor.ᢎ
        Me.SundayCheck.Size = New System.Drawing.Size(78, 21)
        Me.SundayCheck.TabIndex = 44
        Me.SundayCheck.Text = Decryptor.ᢾ
        Me.SundayCheck.UseVisualStyleBackColor = True
        '
        'WednesdayCheck
        '
        Me.WednesdayCheck.AutoSize = True
        Me.WednesdayCheck.Enabled = False
        Me.WednesdayCheck.Font = New System.Drawing.Font(Decryptor.ᢒ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WednesdayCheck.Location = New System.Drawing.Point(336, 154)
        Me.WednesdayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.WednesdayCheck.Name = Decryptor.ᢔ
        Me.WednesdayCheck.Size = New System.Drawing.Size(105, 21)
        Me.WednesdayCheck.TabIndex = 47
        Me.WednesdayCheck.Text = Decryptor.ᢖ
        Me.WednesdayCheck.UseVisualStyleBackColor = True
        '
        'MondayCheck
        '
        Me.MondayCheck.AutoSize = True
        Me.MondayCheck.Enabled = False
        Me.MondayCheck.Font = New System.Drawing.Font(Decryptor.ᢀ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MondayCheck.Location = New System.Drawing.Point(145, 154)
        Me.MondayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MondayCheck.Name = Decryptor.ᢚ
        Me.MondayCheck.Size = New System.Drawing.Size(80, 21)
        Me.MondayCheck.TabIndex = 45
        Me.MondayCheck.Text = Decryptor.ᢙ
        Me.MondayCheck.UseVisualStyleBackColor = True
        '
        'TuesdayCheck
        '
        Me.TuesdayCheck.AutoSize = True
        Me.TuesdayCheck.Enabled = False
        Me.TuesdayCheck.Font = New System.Drawing.Font(Decryptor.ᢞ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuesdayCheck.Location = New System.Drawing.Point(239, 154)
        Me.TuesdayCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TuesdayCheck.Name = Decryptor.ᢠ
        Me.TuesdayCheck.Size = New System.Drawing.Size(85, 21)
        Me.TuesdayCheck.TabIndex = 46
        Me.TuesdayCheck.Text = Decryptor.ᢢ
        Me.TuesdayCheck.UseVisualStyleBackColor = True
        '
        'RecipientsGroup
        '
        Me.RecipientsGroup.Controls.Add(Me.AddRecipientButton)
        Me.RecipientsGroup.Controls.Add(Me.RecipientLabel)
        Me.RecipientsGroup.Controls.Add(Me.RecipientTypeList)
        Me.RecipientsGroup.Controls.Add(Me.RecipientsGrid)
        Me.RecipientsGroup.Controls.Add(Me.GridLabel)
        Me.RecipientsGroup.Controls.Add(Me.RemoveRecipientButton)
        Me.RecipientsGroup.Controls.Add(Me.RecipientBox)
        Me.RecipientsGroup.Font = New System.Drawing.Font(Decryptor.ᢤ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsGroup.Location = New System.Drawing.Point(492, 428)
        Me.RecipientsGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RecipientsGroup.Name = Decryptor.ᢦ
        Me.RecipientsGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RecipientsGroup.Size = New System.Drawing.Size(311, 295)
        Me.RecipientsGroup.TabIndex = 3
        Me.RecipientsGroup.TabStop = False
        Me.RecipientsGroup.Text = Decryptor.ᢨ
        '
        'AddRecipientButton
        '
        Me.AddRecipientButton.Font = New System.Drawing.Font(Decryptor.ᢪ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddRecipientButton.Location = New System.Drawing.Point(8, 84)
        Me.AddRecipientButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AddRecipientButton.Name = Decryptor.mw
        Me.AddRecipientButton.Size = New System.Drawing.Size(100, 28)
        Me.AddRecipientButton.TabIndex = 33
        Me.AddRecipientButton.Text = Decryptor.my
        Me.AddRecipientButton.UseVisualStyleBackColor = True
        '
        'RecipientLabel
        '
        Me.RecipientLabel.AutoSize = True
        Me.RecipientLabel.Font = New System.Drawing.Font(Decryptor.ᢰ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientLabel.Location = New System.Drawing.Point(156, 31)
        Me.RecipientLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RecipientLabel.Name = Decryptor.ᢲ
        Me.RecipientLabel.Size = New System.Drawing.Size(40, 17)
        Me.RecipientLabel.TabIndex = 32
        Me.RecipientLabel.Text = Decryptor.ᣂ
        '
        'RecipientTypeList
        '
        Me.RecipientTypeList.Font = New System.Drawing.Font(Decryptor.ᣄ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTypeList.FormattingEnabled = True
        Me.RecipientTypeList.ItemHeight = 17
        Me.RecipientTypeList.Items.AddRange(New Object() {Decryptor.ᣆ, Decryptor.ᣈ})
        Me.RecipientTypeList.Location = New System.Drawing.Point(160, 52)
        Me.RecipientTypeList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RecipientTypeList.Name = Decryptor.ᣊ
        Me.RecipientTypeList.Size = New System.Drawing.Size(100, 21)
        Me.RecipientTypeList.TabIndex = 31
        '
        'RecipientsGrid
        '
        Me.RecipientsGrid.AllowUserToAddRows = False
        Me.RecipientsGrid.AllowUserToDeleteRows = False
        Me.RecipientsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RecipientsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecipientsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddressColumn, Me.ValueColumn})
        Me.RecipientsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.RecipientsGrid.Location = New System.Drawing.Point(8, 143)
        Me.RecipientsGrid.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RecipientsGrid.Name = Decryptor.ᣘ
        Me.RecipientsGrid.RowHeadersWidth = 10
        Me.RecipientsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RecipientsGrid.Size = New System.Drawing.Size(281, 105)
        Me.RecipientsGrid.TabIndex = 27
        '
        'AddressColumn
        '
        Me.AddressColumn.HeaderText = Decryptor.ᣎ
        Me.AddressColumn.Name = Decryptor.mz
        Me.AddressColumn.ReadOnly = True
        '
        'ValueColumn
        '
        Me.ValueColumn.HeaderText = Decryptor.ᣒ
        Me.ValueColumn.Name = Decryptor.ᣔ
        Me.ValueColumn.ReadOnly = True
        '
        'GridLabel
        '
        Me.GridLabel.AutoSize = True
        Me.GridLabel.Font = New System.Drawing.Font(Decryptor.ᣖ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridLabel.Location = New System.Drawing.Point(8, 28)
        Me.GridLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.GridLabel.Name = Decryptor.ᣀ
        Me.GridLabel.Size = New System.Drawing.Size(60, 17)
        Me.GridLabel.TabIndex = 30
        Me.GridLabel.Text = Decryptor.ᣚ
        '
        'RemoveRecipientButton
        '
        Me.RemoveRecipientButton.Font = New System.Drawing.Font(Decryptor.ᣙ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveRecipientButton.Location = New System.Drawing.Point(8, 256)
        Me.RemoveRecipientButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RemoveRecipientButton.Name = Decryptor.ᣞ
        Me.RemoveRecipientButton.Size = New System.Drawing.Size(100, 28)
        Me.RemoveRecipientButton.TabIndex = 28
        Me.RemoveRecipientButton.Text = Decryptor.ᣠ
        Me.RemoveRecipientButton.UseVisualStyleBackColor = True
        '
        'RecipientBox
        '
        Me.RecipientBox.Font = New System.Drawing.Font(Decryptor.ᣢ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientBox.Location = New System.Drawing.Point(8, 52)
        Me.RecipientBox.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RecipientBox.Name = Decryptor.ᣤ
        Me.RecipientBox.Size = New System.Drawing.Size(141, 23)
        Me.RecipientBox.TabIndex = 29
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(703, 731)
        Me.OkButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OkButton.Name = Decryptor.ᣦ
        Me.OkButton.Size = New System.Drawing.Size(100, 28)
        Me.OkButton.TabIndex = 4
        Me.OkButton.Text = Decryptor.ᣨ
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(595, 731)
        Me.CancelButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CancelButton.Name = Decryptor.ᣪ
        Me.CancelButton.Size = New System.Drawing.Size(100, 28)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = Decryptor.ᣬ
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'LogGroup
        '
        Me.LogGroup.Controls.Add(Me.LockDetailsCheck)
        Me.LogGroup.Controls.Add(Me.LogCheck)
        Me.LogGroup.Controls.Add(Me.DetailsButton)
        Me.LogGroup.Font = New System.Drawing.Font(Decryptor.ᣮ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogGroup.Location = New System.Drawing.Point(17, 263)
        Me.LogGroup.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LogGroup.Name = Decryptor.ᣰ
        Me.LogGroup.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LogGroup.Size = New System.Drawing.Size(359, 137)
        Me.LogGroup.TabIndex = 6
        Me.LogGroup.TabStop = False
        Me.LogGroup.Text = Decryptor.ᣲ
        '
        'LockDetailsCheck
        '
        Me.LockDetailsCheck.AutoSize = True
        Me.LockDetailsCheck.Font = New System.Drawing.Font(Decryptor.ᤂ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockDetailsCheck.Location = New System.Drawing.Point(33, 74)
        Me.LockDetailsCheck.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LockDetailsCheck.Name = Decryptor.ᤄ
        Me.LockDetailsCheck.Size = New System.Drawing.Size(165, 21)
        Me.LockDetailsCheck.TabIndex = 53
        Me.LockDetailsCheck.Text = Decryptor.ᤆ
        Me.LockDetailsCheck.UseVisualStyleBackColor = True
        '
        'DetailsButton
        '
        Me.DetailsButton.Font = New System.Drawing.Font(Decryptor.ᤈ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailsButton.Location = New System.Drawing.Point(33, 34)
        Me.DetailsButton.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DetailsButton.Name = Decryptor.ᤊ
        Me.DetailsButton.Size = New System.Drawing.Size(223, 28)
        Me.DetailsButton.TabIndex = 0
        Me.DetailsButton.Text = Decryptor.ᤘ
        Me.DetailsButton.UseVisualStyleBackColor = True
        '
        'JobEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 790)
        Me.Controls.Add(Me.LogGroup)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.RecipientsGroup)
        Me.Controls.Add(Me.ScheduleGroup)
        Me.Controls.Add(Me.OptionsGroup)
        Me.Controls.Add(Me.ItemsGroup)
        Me.Icon = CType(resources.GetObject(Decryptor.ᤎ), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = Decryptor.nb
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Decryptor.ᤒ
        Me.ItemsGroup.ResumeLayout(False)
        Me.ItemsGroup.PerformLayout()
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.LevelTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LimitUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScheduleGroup.ResumeLayout(False)
        Me.ScheduleGroup.PerformLayout()
        Me.RecipientsGroup.ResumeLayout(False)
        Me.RecipientsGroup.PerformLayout()
        CType(Me.RecipientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogGroup.ResumeLayout(False)
        Me.LogGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ItemsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ItemsList As System.Windows.Forms.ListBox
    Friend WithEvents NewItemBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents StatusList As System.Windows.Forms.ListBox
    Friend WithEvents LevelTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents LevelLabel As System.Windows.Forms.Label
    Friend WithEvents ActiveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents LimitUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents PeriodList As System.Windows.Forms.ListBox
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
    Friend WithEvents DayLabel As System.Windows.Forms.Label
    Friend WithEvents MonthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RepeatLabel As System.Windows.Forms.Label
    Friend WithEvents ScheduleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MonthDayList As System.Windows.Forms.ListBox
    Friend WithEvents OrdinalList As System.Windows.Forms.ListBox
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents DailyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SaturdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FridayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MonthlyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ThursdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SundayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents WednesdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MondayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TuesdayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents RecipientsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AddRecipientButton As System.Windows.Forms.Button
    Friend WithEvents RecipientLabel As System.Windows.Forms.Label
    Friend WithEvents RecipientTypeList As System.Windows.Forms.ListBox
    Friend WithEvents RecipientsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridLabel As System.Windows.Forms.Label
    Friend WithEvents RemoveRecipientButton As System.Windows.Forms.Button
    Friend WithEvents RecipientBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ReminderCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DetailsButton As System.Windows.Forms.Button
    Friend WithEvents LockDetailsCheck As System.Windows.Forms.CheckBox
End Class
