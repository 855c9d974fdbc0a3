<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobSettingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobSettingsForm))
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.GeneralTab = New System.Windows.Forms.TabPage()
        Me.GeneralGroup = New System.Windows.Forms.GroupBox()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.JobNameLabel = New System.Windows.Forms.Label()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.JobNameTextBox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.NotificationTab = New System.Windows.Forms.TabPage()
        Me.NotificationGroup = New System.Windows.Forms.GroupBox()
        Me.RecipientHintLabel = New System.Windows.Forms.Label()
        Me.AddRecipientButton = New System.Windows.Forms.Button()
        Me.ToExtensionsButton = New System.Windows.Forms.Button()
        Me.TypeLabel = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.NotificationTypeList = New System.Windows.Forms.ListBox()
        Me.RecipientsGrid = New System.Windows.Forms.DataGridView()
        Me.AddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecipientsLabel = New System.Windows.Forms.Label()
        Me.RemoveRecipientButton = New System.Windows.Forms.Button()
        Me.RecipientTextBox = New System.Windows.Forms.TextBox()
        Me.SchedulingTab = New System.Windows.Forms.TabPage()
        Me.SchedulingGroup = New System.Windows.Forms.GroupBox()
        Me.RecurrenceLabel = New System.Windows.Forms.Label()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.ToNotificationButton = New System.Windows.Forms.Button()
        Me.WeekdayList = New System.Windows.Forms.ListBox()
        Me.BackToOptionsButton = New System.Windows.Forms.Button()
        Me.IntervalList = New System.Windows.Forms.ListBox()
        Me.StartTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ScheduleHintLabel = New System.Windows.Forms.Label()
        Me.OnceRadio = New System.Windows.Forms.RadioButton()
        Me.SaturdayBox = New System.Windows.Forms.CheckBox()
        Me.WeeklyRadio = New System.Windows.Forms.RadioButton()
        Me.FridayBox = New System.Windows.Forms.CheckBox()
        Me.MonthlyRadio = New System.Windows.Forms.RadioButton()
        Me.ThursdayBox = New System.Windows.Forms.CheckBox()
        Me.MondayBox = New System.Windows.Forms.CheckBox()
        Me.SundayBox = New System.Windows.Forms.CheckBox()
        Me.TuesdayBox = New System.Windows.Forms.CheckBox()
        Me.WednesdayBox = New System.Windows.Forms.CheckBox()
        Me.OptionsTab = New System.Windows.Forms.TabPage()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.IncludeSubfoldersBox = New System.Windows.Forms.CheckBox()
        Me.OptionsHintLabel = New System.Windows.Forms.Label()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.OptionsNextButton = New System.Windows.Forms.Button()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.BackToPathButton = New System.Windows.Forms.Button()
        Me.ModeLabel = New System.Windows.Forms.Label()
        Me.ModeList = New System.Windows.Forms.ListBox()
        Me.PriorityBar = New System.Windows.Forms.TrackBar()
        Me.PriorityLabel = New System.Windows.Forms.Label()
        Me.ReadOnlyBox = New System.Windows.Forms.CheckBox()
        Me.ArchiveTypeHintLabel = New System.Windows.Forms.Label()
        Me.FrequencyLabel = New System.Windows.Forms.Label()
        Me.RetentionDaysBox = New System.Windows.Forms.NumericUpDown()
        Me.ArchiveTypeList = New System.Windows.Forms.ListBox()
        Me.DaysLabel = New System.Windows.Forms.Label()
        Me.RetentionLabel = New System.Windows.Forms.Label()
        Me.MonthsBox = New System.Windows.Forms.NumericUpDown()
        Me.MaxVersionsBox = New System.Windows.Forms.NumericUpDown()
        Me.VersionsLabel = New System.Windows.Forms.Label()
        Me.PathTab = New System.Windows.Forms.TabPage()
        Me.PathGroup = New System.Windows.Forms.GroupBox()
        Me.PathHintLabel = New System.Windows.Forms.Label()
        Me.PathExampleLabel = New System.Windows.Forms.Label()
        Me.ToOptionsButton = New System.Windows.Forms.Button()
        Me.BrowsePathButton = New System.Windows.Forms.Button()
        Me.NextToSettingsButton = New System.Windows.Forms.Button()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.SettingsTab = New System.Windows.Forms.TabPage()
        Me.SettingsGroup = New System.Windows.Forms.GroupBox()
        Me.SettingsHintLabel = New System.Windows.Forms.Label()
        Me.PathList = New System.Windows.Forms.ListBox()
        Me.ToPathTabButton = New System.Windows.Forms.Button()
        Me.FolderTextBox = New System.Windows.Forms.TextBox()
        Me.BrowseFolderButton = New System.Windows.Forms.Button()
        Me.RemoveFolderButton = New System.Windows.Forms.Button()
        Me.AddFolderButton = New System.Windows.Forms.Button()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.ExtensionsTab = New System.Windows.Forms.TabPage()
        Me.ExtensionsGroup = New System.Windows.Forms.GroupBox()
        Me.AllFilesBox = New System.Windows.Forms.CheckBox()
        Me.ExcludeOthersBox = New System.Windows.Forms.CheckBox()
        Me.CheckNewExtensionBox = New System.Windows.Forms.CheckBox()
        Me.ExtensionTextBox = New System.Windows.Forms.TextBox()
        Me.AddExtensionButton = New System.Windows.Forms.Button()
        Me.RemoveExtensionButton = New System.Windows.Forms.Button()
        Me.ExtensionsHintLabel = New System.Windows.Forms.Label()
        Me.ExtensionsList = New System.Windows.Forms.CheckedListBox()
        Me.BackToGeneralButton = New System.Windows.Forms.Button()
        Me.BackToNotificationButton = New System.Windows.Forms.Button()
        Me.AdapterManager = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.TableAdapterManager()
        Me.GeneralTab.SuspendLayout()
        Me.GeneralGroup.SuspendLayout()
        Me.NotificationTab.SuspendLayout()
        Me.NotificationGroup.SuspendLayout()
        CType(Me.RecipientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SchedulingTab.SuspendLayout()
        Me.SchedulingGroup.SuspendLayout()
        Me.OptionsTab.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        CType(Me.PriorityBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RetentionDaysBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxVersionsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PathTab.SuspendLayout()
        Me.PathGroup.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.SettingsGroup.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.ExtensionsTab.SuspendLayout()
        Me.ExtensionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'GeneralTab
        '
        Me.GeneralTab.Controls.Add(Me.GeneralGroup)
        Me.GeneralTab.Location = New System.Drawing.Point(4, 5)
        Me.GeneralTab.Name = "GeneralTab"
        Me.GeneralTab.Size = New System.Drawing.Size(425, 364)
        Me.GeneralTab.TabIndex = 5
        Me.GeneralTab.Text = "Go To Options"
        Me.GeneralTab.UseVisualStyleBackColor = True
        '
        'GeneralGroup
        '
        Me.GeneralGroup.Controls.Add(Me.DescriptionLabel)
        Me.GeneralGroup.Controls.Add(Me.JobNameLabel)
        Me.GeneralGroup.Controls.Add(Me.NextButton)
        Me.GeneralGroup.Controls.Add(Me.JobNameTextBox)
        Me.GeneralGroup.Controls.Add(Me.SaveButton)
        Me.GeneralGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeneralGroup.Location = New System.Drawing.Point(8, 3)
        Me.GeneralGroup.Name = "GeneralGroup"
        Me.GeneralGroup.Size = New System.Drawing.Size(410, 350)
        Me.GeneralGroup.TabIndex = 20
        Me.GeneralGroup.TabStop = False
        Me.GeneralGroup.Text = "Add New Job"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionLabel.Location = New System.Drawing.Point(6, 26)
        Me.DescriptionLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(336, 26)
        Me.DescriptionLabel.TabIndex = 16
        Me.DescriptionLabel.Text = "Job Name allows you to enter and unique name for your new job."
        '
        'JobNameLabel
        '
        Me.JobNameLabel.AutoSize = True
        Me.JobNameLabel.Font = New System.Drawing.Font("Mongolian Baiti", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobNameLabel.Location = New System.Drawing.Point(9, 69)
        Me.JobNameLabel.Name = "JobNameLabel"
        Me.JobNameLabel.Size = New System.Drawing.Size(35, 13)
        Me.JobNameLabel.TabIndex = 19
        Me.JobNameLabel.Text = "Name"
        '
        'NextButton
        '
        Me.NextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.Location = New System.Drawing.Point(329, 321)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(75, 23)
        Me.NextButton.TabIndex = 15
        Me.NextButton.Text = "Continue"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'JobNameTextBox
        '
        Me.JobNameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobNameTextBox.Location = New System.Drawing.Point(9, 88)
        Me.JobNameTextBox.Name = "JobNameTextBox"
        Me.JobNameTextBox.Size = New System.Drawing.Size(296, 20)
        Me.JobNameTextBox.TabIndex = 18
        '
        'SaveButton
        '
        Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(9, 127)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(172, 23)
        Me.SaveButton.TabIndex = 17
        Me.SaveButton.Text = "Save Changes"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'NotificationTab
        '
        Me.NotificationTab.Controls.Add(Me.NotificationGroup)
        Me.NotificationTab.Location = New System.Drawing.Point(4, 54)
        Me.NotificationTab.Name = "NotificationTab"
        Me.NotificationTab.Size = New System.Drawing.Size(425, 315)
        Me.NotificationTab.TabIndex = 4
        Me.NotificationTab.Text = "Stage2"
        Me.NotificationTab.UseVisualStyleBackColor = True
        '
        'NotificationGroup
        '
        Me.NotificationGroup.Controls.Add(Me.RecipientHintLabel)
        Me.NotificationGroup.Controls.Add(Me.AddRecipientButton)
        Me.NotificationGroup.Controls.Add(Me.ToExtensionsButton)
        Me.NotificationGroup.Controls.Add(Me.TypeLabel)
        Me.NotificationGroup.Controls.Add(Me.BackButton)
        Me.NotificationGroup.Controls.Add(Me.NotificationTypeList)
        Me.NotificationGroup.Controls.Add(Me.RecipientsGrid)
        Me.NotificationGroup.Controls.Add(Me.RecipientsLabel)
        Me.NotificationGroup.Controls.Add(Me.RemoveRecipientButton)
        Me.NotificationGroup.Controls.Add(Me.RecipientTextBox)
        Me.NotificationGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotificationGroup.Location = New System.Drawing.Point(8, 3)
        Me.NotificationGroup.Name = "NotificationGroup"
        Me.NotificationGroup.Size = New System.Drawing.Size(410, 350)
        Me.NotificationGroup.TabIndex = 27
        Me.NotificationGroup.TabStop = False
        Me.NotificationGroup.Text = "Add Pre Script"
        '
        'RecipientHintLabel
        '
        Me.RecipientHintLabel.AutoSize = True
        Me.RecipientHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientHintLabel.Location = New System.Drawing.Point(6, 26)
        Me.RecipientHintLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.RecipientHintLabel.Name = "RecipientHintLabel"
        Me.RecipientHintLabel.Size = New System.Drawing.Size(327, 26)
        Me.RecipientHintLabel.TabIndex = 19
        Me.RecipientHintLabel.Text = "Add existing pre scripts or add pre scripts from there paths"
        '
        'AddRecipientButton
        '
        Me.AddRecipientButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddRecipientButton.Location = New System.Drawing.Point(9, 113)
        Me.AddRecipientButton.Name = "AddRecipientButton"
        Me.AddRecipientButton.Size = New System.Drawing.Size(75, 23)
        Me.AddRecipientButton.TabIndex = 26
        Me.AddRecipientButton.Text = "Add Script"
        Me.AddRecipientButton.UseVisualStyleBackColor = True
        '
        'ToExtensionsButton
        '
        Me.ToExtensionsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToExtensionsButton.Location = New System.Drawing.Point(329, 321)
        Me.ToExtensionsButton.Name = "ToExtensionsButton"
        Me.ToExtensionsButton.Size = New System.Drawing.Size(75, 23)
        Me.ToExtensionsButton.TabIndex = 14
        Me.ToExtensionsButton.Text = "Continue"
        Me.ToExtensionsButton.UseVisualStyleBackColor = True
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLabel.Location = New System.Drawing.Point(202, 68)
        Me.TypeLabel.Name = "TypeLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(31, 13)
        Me.TypeLabel.TabIndex = 25
        Me.TypeLabel.Text = "Path"
        '
        'BackButton
        '
        Me.BackButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton.Location = New System.Drawing.Point(248, 321)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(75, 23)
        Me.BackButton.TabIndex = 15
        Me.BackButton.Text = "Previous"
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'NotificationTypeList
        '
        Me.NotificationTypeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotificationTypeList.FormattingEnabled = True
        Me.NotificationTypeList.Items.AddRange(New Object() {"None", "Existing Scripts"})
        Me.NotificationTypeList.Location = New System.Drawing.Point(205, 88)
        Me.NotificationTypeList.Name = "NotificationTypeList"
        Me.NotificationTypeList.Size = New System.Drawing.Size(120, 30)
        Me.NotificationTypeList.TabIndex = 24
        '
        'RecipientsGrid
        '
        Me.RecipientsGrid.AllowUserToAddRows = False
        Me.RecipientsGrid.AllowUserToDeleteRows = False
        Me.RecipientsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RecipientsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecipientsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddressColumn, Me.TypeColumn})
        Me.RecipientsGrid.Location = New System.Drawing.Point(9, 161)
        Me.RecipientsGrid.Name = "RecipientsGrid"
        Me.RecipientsGrid.RowHeadersWidth = 10
        Me.RecipientsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RecipientsGrid.Size = New System.Drawing.Size(382, 85)
        Me.RecipientsGrid.TabIndex = 20
        '
        'AddressColumn
        '
        Me.AddressColumn.HeaderText = "Scipt Name"
        Me.AddressColumn.Name = "AddressColumn"
        Me.AddressColumn.ReadOnly = True
        '
        'TypeColumn
        '
        Me.TypeColumn.HeaderText = "Script Path"
        Me.TypeColumn.Name = "TypeColumn"
        Me.TypeColumn.ReadOnly = True
        '
        'RecipientsLabel
        '
        Me.RecipientsLabel.AutoSize = True
        Me.RecipientsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsLabel.Location = New System.Drawing.Point(9, 68)
        Me.RecipientsLabel.Name = "RecipientsLabel"
        Me.RecipientsLabel.Size = New System.Drawing.Size(45, 13)
        Me.RecipientsLabel.TabIndex = 23
        Me.RecipientsLabel.Text = "Source"
        '
        'RemoveRecipientButton
        '
        Me.RemoveRecipientButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveRecipientButton.Location = New System.Drawing.Point(9, 253)
        Me.RemoveRecipientButton.Name = "RemoveRecipientButton"
        Me.RemoveRecipientButton.Size = New System.Drawing.Size(75, 23)
        Me.RemoveRecipientButton.TabIndex = 21
        Me.RemoveRecipientButton.Text = "Add Path"
        Me.RemoveRecipientButton.UseVisualStyleBackColor = True
        '
        'RecipientTextBox
        '
        Me.RecipientTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTextBox.Location = New System.Drawing.Point(9, 87)
        Me.RecipientTextBox.Name = "RecipientTextBox"
        Me.RecipientTextBox.Size = New System.Drawing.Size(189, 20)
        Me.RecipientTextBox.TabIndex = 22
        '
        'SchedulingTab
        '
        Me.SchedulingTab.Controls.Add(Me.SchedulingGroup)
        Me.SchedulingTab.Location = New System.Drawing.Point(4, 54)
        Me.SchedulingTab.Name = "SchedulingTab"
        Me.SchedulingTab.Size = New System.Drawing.Size(425, 315)
        Me.SchedulingTab.TabIndex = 3
        Me.SchedulingTab.Text = "Stage3"
        Me.SchedulingTab.UseVisualStyleBackColor = True
        '
        'SchedulingGroup
        '
        Me.SchedulingGroup.Controls.Add(Me.RecurrenceLabel)
        Me.SchedulingGroup.Controls.Add(Me.StartDatePicker)
        Me.SchedulingGroup.Controls.Add(Me.ToNotificationButton)
        Me.SchedulingGroup.Controls.Add(Me.WeekdayList)
        Me.SchedulingGroup.Controls.Add(Me.BackToOptionsButton)
        Me.SchedulingGroup.Controls.Add(Me.IntervalList)
        Me.SchedulingGroup.Controls.Add(Me.StartTimePicker)
        Me.SchedulingGroup.Controls.Add(Me.ScheduleHintLabel)
        Me.SchedulingGroup.Controls.Add(Me.OnceRadio)
        Me.SchedulingGroup.Controls.Add(Me.SaturdayBox)
        Me.SchedulingGroup.Controls.Add(Me.WeeklyRadio)
        Me.SchedulingGroup.Controls.Add(Me.FridayBox)
        Me.SchedulingGroup.Controls.Add(Me.MonthlyRadio)
        Me.SchedulingGroup.Controls.Add(Me.ThursdayBox)
        Me.SchedulingGroup.Controls.Add(Me.MondayBox)
        Me.SchedulingGroup.Controls.Add(Me.SundayBox)
        Me.SchedulingGroup.Controls.Add(Me.TuesdayBox)
        Me.SchedulingGroup.Controls.Add(Me.WednesdayBox)
        Me.SchedulingGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SchedulingGroup.Location = New System.Drawing.Point(8, 3)
        Me.SchedulingGroup.Name = "SchedulingGroup"
        Me.SchedulingGroup.Size = New System.Drawing.Size(410, 350)
        Me.SchedulingGroup.TabIndex = 39
        Me.SchedulingGroup.TabStop = False
        Me.SchedulingGroup.Text = "Add Schedule"
        '
        'RecurrenceLabel
        '
        Me.RecurrenceLabel.AutoSize = True
        Me.RecurrenceLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecurrenceLabel.Location = New System.Drawing.Point(6, 26)
        Me.RecurrenceLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.RecurrenceLabel.Name = "RecurrenceLabel"
        Me.RecurrenceLabel.Size = New System.Drawing.Size(233, 13)
        Me.RecurrenceLabel.TabIndex = 18
        Me.RecurrenceLabel.Text = "Choose how often the archive should run."
        '
        'StartDatePicker
        '
        Me.StartDatePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartDatePicker.Location = New System.Drawing.Point(44, 111)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Size = New System.Drawing.Size(110, 20)
        Me.StartDatePicker.TabIndex = 38
        '
        'ToNotificationButton
        '
        Me.ToNotificationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToNotificationButton.Location = New System.Drawing.Point(329, 321)
        Me.ToNotificationButton.Name = "ToNotificationButton"
        Me.ToNotificationButton.Size = New System.Drawing.Size(75, 23)
        Me.ToNotificationButton.TabIndex = 14
        Me.ToNotificationButton.Text = "Continue"
        Me.ToNotificationButton.UseVisualStyleBackColor = True
        '
        'WeekdayList
        '
        Me.WeekdayList.Enabled = False
        Me.WeekdayList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeekdayList.FormattingEnabled = True
        Me.WeekdayList.Items.AddRange(New Object() {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"})
        Me.WeekdayList.Location = New System.Drawing.Point(127, 252)
        Me.WeekdayList.Name = "WeekdayList"
        Me.WeekdayList.Size = New System.Drawing.Size(122, 43)
        Me.WeekdayList.TabIndex = 37
        '
        'BackToOptionsButton
        '
        Me.BackToOptionsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToOptionsButton.Location = New System.Drawing.Point(248, 321)
        Me.BackToOptionsButton.Name = "BackToOptionsButton"
        Me.BackToOptionsButton.Size = New System.Drawing.Size(75, 23)
        Me.BackToOptionsButton.TabIndex = 15
        Me.BackToOptionsButton.Text = "Previous"
        Me.BackToOptionsButton.UseVisualStyleBackColor = True
        '
        'IntervalList
        '
        Me.IntervalList.Enabled = False
        Me.IntervalList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalList.FormattingEnabled = True
        Me.IntervalList.Items.AddRange(New Object() {"First", "Last"})
        Me.IntervalList.Location = New System.Drawing.Point(44, 252)
        Me.IntervalList.Name = "IntervalList"
        Me.IntervalList.Size = New System.Drawing.Size(70, 30)
        Me.IntervalList.TabIndex = 36
        '
        'StartTimePicker
        '
        Me.StartTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.StartTimePicker.Location = New System.Drawing.Point(249, 24)
        Me.StartTimePicker.Name = "StartTimePicker"
        Me.StartTimePicker.ShowUpDown = True
        Me.StartTimePicker.Size = New System.Drawing.Size(110, 20)
        Me.StartTimePicker.TabIndex = 19
        '
        'ScheduleHintLabel
        '
        Me.ScheduleHintLabel.AutoSize = True
        Me.ScheduleHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleHintLabel.Location = New System.Drawing.Point(6, 63)
        Me.ScheduleHintLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.ScheduleHintLabel.Name = "ScheduleHintLabel"
        Me.ScheduleHintLabel.Size = New System.Drawing.Size(218, 13)
        Me.ScheduleHintLabel.TabIndex = 35
        Me.ScheduleHintLabel.Text = "Choose the time and date to start the archive."
        '
        'OnceRadio
        '
        Me.OnceRadio.AutoSize = True
        Me.OnceRadio.Checked = True
        Me.OnceRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnceRadio.Location = New System.Drawing.Point(25, 88)
        Me.OnceRadio.Name = "OnceRadio"
        Me.OnceRadio.Size = New System.Drawing.Size(51, 17)
        Me.OnceRadio.TabIndex = 21
        Me.OnceRadio.TabStop = True
        Me.OnceRadio.Text = "None"
        Me.OnceRadio.UseVisualStyleBackColor = True
        '
        'SaturdayBox
        '
        Me.SaturdayBox.AutoSize = True
        Me.SaturdayBox.Enabled = False
        Me.SaturdayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaturdayBox.Location = New System.Drawing.Point(182, 188)
        Me.SaturdayBox.Name = "SaturdayBox"
        Me.SaturdayBox.Size = New System.Drawing.Size(68, 17)
        Me.SaturdayBox.TabIndex = 34
        Me.SaturdayBox.Text = "Thursday"
        Me.SaturdayBox.UseVisualStyleBackColor = True
        '
        'WeeklyRadio
        '
        Me.WeeklyRadio.AutoSize = True
        Me.WeeklyRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyRadio.Location = New System.Drawing.Point(25, 139)
        Me.WeeklyRadio.Name = "WeeklyRadio"
        Me.WeeklyRadio.Size = New System.Drawing.Size(61, 17)
        Me.WeeklyRadio.TabIndex = 22
        Me.WeeklyRadio.Text = "Weekly"
        Me.WeeklyRadio.UseVisualStyleBackColor = True
        '
        'FridayBox
        '
        Me.FridayBox.AutoSize = True
        Me.FridayBox.Enabled = False
        Me.FridayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FridayBox.Location = New System.Drawing.Point(112, 188)
        Me.FridayBox.Name = "FridayBox"
        Me.FridayBox.Size = New System.Drawing.Size(54, 17)
        Me.FridayBox.TabIndex = 33
        Me.FridayBox.Text = "Wednes"
        Me.FridayBox.UseVisualStyleBackColor = True
        '
        'MonthlyRadio
        '
        Me.MonthlyRadio.AutoSize = True
        Me.MonthlyRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyRadio.Location = New System.Drawing.Point(25, 226)
        Me.MonthlyRadio.Name = "MonthlyRadio"
        Me.MonthlyRadio.Size = New System.Drawing.Size(120, 17)
        Me.MonthlyRadio.TabIndex = 23
        Me.MonthlyRadio.Text = "Monthly by Weekday"
        Me.MonthlyRadio.UseVisualStyleBackColor = True
        '
        'ThursdayBox
        '
        Me.ThursdayBox.AutoSize = True
        Me.ThursdayBox.Enabled = False
        Me.ThursdayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThursdayBox.Location = New System.Drawing.Point(44, 188)
        Me.ThursdayBox.Name = "ThursdayBox"
        Me.ThursdayBox.Size = New System.Drawing.Size(70, 17)
        Me.ThursdayBox.TabIndex = 32
        Me.ThursdayBox.Text = "Monday"
        Me.ThursdayBox.UseVisualStyleBackColor = True
        '
        'MondayBox
        '
        Me.MondayBox.AutoSize = True
        Me.MondayBox.Enabled = False
        Me.MondayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MondayBox.Location = New System.Drawing.Point(44, 165)
        Me.MondayBox.Name = "MondayBox"
        Me.MondayBox.Size = New System.Drawing.Size(62, 17)
        Me.MondayBox.TabIndex = 28
        Me.MondayBox.Text = "Tuesday"
        Me.MondayBox.UseVisualStyleBackColor = True
        '
        'SundayBox
        '
        Me.SundayBox.AutoSize = True
        Me.SundayBox.Enabled = False
        Me.SundayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SundayBox.Location = New System.Drawing.Point(255, 165)
        Me.SundayBox.Name = "SundayBox"
        Me.SundayBox.Size = New System.Drawing.Size(83, 17)
        Me.SundayBox.TabIndex = 31
        Me.SundayBox.Text = "Friday"
        Me.SundayBox.UseVisualStyleBackColor = True
        '
        'TuesdayBox
        '
        Me.TuesdayBox.AutoSize = True
        Me.TuesdayBox.Enabled = False
        Me.TuesdayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuesdayBox.Location = New System.Drawing.Point(112, 165)
        Me.TuesdayBox.Name = "TuesdayBox"
        Me.TuesdayBox.Size = New System.Drawing.Size(64, 17)
        Me.TuesdayBox.TabIndex = 29
        Me.TuesdayBox.Text = "Saturday"
        Me.TuesdayBox.UseVisualStyleBackColor = True
        '
        'WednesdayBox
        '
        Me.WednesdayBox.AutoSize = True
        Me.WednesdayBox.Enabled = False
        Me.WednesdayBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WednesdayBox.Location = New System.Drawing.Point(182, 165)
        Me.WednesdayBox.Name = "WednesdayBox"
        Me.WednesdayBox.Size = New System.Drawing.Size(67, 17)
        Me.WednesdayBox.TabIndex = 30
        Me.WednesdayBox.Text = "Sunday"
        Me.WednesdayBox.UseVisualStyleBackColor = True
        '
        'OptionsTab
        '
        Me.OptionsTab.Controls.Add(Me.OptionsGroup)
        Me.OptionsTab.Location = New System.Drawing.Point(4, 54)
        Me.OptionsTab.Name = "OptionsTab"
        Me.OptionsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.OptionsTab.Size = New System.Drawing.Size(425, 315)
        Me.OptionsTab.TabIndex = 2
        Me.OptionsTab.Text = "Stage4"
        Me.OptionsTab.UseVisualStyleBackColor = True
        '
        'OptionsGroup
        '
        Me.OptionsGroup.Controls.Add(Me.IncludeSubfoldersBox)
        Me.OptionsGroup.Controls.Add(Me.OptionsHintLabel)
        Me.OptionsGroup.Controls.Add(Me.UnitLabel)
        Me.OptionsGroup.Controls.Add(Me.OptionsNextButton)
        Me.OptionsGroup.Controls.Add(Me.ValueLabel)
        Me.OptionsGroup.Controls.Add(Me.BackToPathButton)
        Me.OptionsGroup.Controls.Add(Me.ModeLabel)
        Me.OptionsGroup.Controls.Add(Me.ModeList)
        Me.OptionsGroup.Controls.Add(Me.PriorityBar)
        Me.OptionsGroup.Controls.Add(Me.PriorityLabel)
        Me.OptionsGroup.Controls.Add(Me.ReadOnlyBox)
        Me.OptionsGroup.Controls.Add(Me.ArchiveTypeHintLabel)
        Me.OptionsGroup.Controls.Add(Me.FrequencyLabel)
        Me.OptionsGroup.Controls.Add(Me.RetentionDaysBox)
        Me.OptionsGroup.Controls.Add(Me.ArchiveTypeList)
        Me.OptionsGroup.Controls.Add(Me.DaysLabel)
        Me.OptionsGroup.Controls.Add(Me.RetentionLabel)
        Me.OptionsGroup.Controls.Add(Me.MonthsBox)
        Me.OptionsGroup.Controls.Add(Me.MaxVersionsBox)
        Me.OptionsGroup.Controls.Add(Me.VersionsLabel)
        Me.OptionsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsGroup.Location = New System.Drawing.Point(8, 6)
        Me.OptionsGroup.Name = "OptionsGroup"
        Me.OptionsGroup.Size = New System.Drawing.Size(410, 350)
        Me.OptionsGroup.TabIndex = 35
        Me.OptionsGroup.TabStop = False
        Me.OptionsGroup.Text = "Configure Task"
        '
        'IncludeSubfoldersBox
        '
        Me.IncludeSubfoldersBox.AutoSize = True
        Me.IncludeSubfoldersBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IncludeSubfoldersBox.Location = New System.Drawing.Point(23, 259)
        Me.IncludeSubfoldersBox.Name = "IncludeSubfoldersBox"
        Me.IncludeSubfoldersBox.Size = New System.Drawing.Size(70, 17)
        Me.IncludeSubfoldersBox.TabIndex = 35
        Me.IncludeSubfoldersBox.Text = "Attached"
        Me.IncludeSubfoldersBox.UseVisualStyleBackColor = True
        '
        'OptionsHintLabel
        '
        Me.OptionsHintLabel.AutoSize = True
        Me.OptionsHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsHintLabel.Location = New System.Drawing.Point(6, 26)
        Me.OptionsHintLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.OptionsHintLabel.Name = "OptionsHintLabel"
        Me.OptionsHintLabel.Size = New System.Drawing.Size(320, 13)
        Me.OptionsHintLabel.TabIndex = 17
        Me.OptionsHintLabel.Text = "Choose the time and date for your again job to start."
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitLabel.Location = New System.Drawing.Point(290, 265)
        Me.UnitLabel.Name = "UnitLabel"
        Me.UnitLabel.Size = New System.Drawing.Size(27, 13)
        Me.UnitLabel.TabIndex = 34
        Me.UnitLabel.Text = "High"
        '
        'OptionsNextButton
        '
        Me.OptionsNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionsNextButton.Location = New System.Drawing.Point(329, 321)
        Me.OptionsNextButton.Name = "OptionsNextButton"
        Me.OptionsNextButton.Size = New System.Drawing.Size(75, 23)
        Me.OptionsNextButton.TabIndex = 14
        Me.OptionsNextButton.Text = "Continue"
        Me.OptionsNextButton.UseVisualStyleBackColor = True
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(210, 265)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(24, 13)
        Me.ValueLabel.TabIndex = 33
        Me.ValueLabel.Text = "Low"
        '
        'BackToPathButton
        '
        Me.BackToPathButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToPathButton.Location = New System.Drawing.Point(248, 321)
        Me.BackToPathButton.Name = "BackToPathButton"
        Me.BackToPathButton.Size = New System.Drawing.Size(75, 23)
        Me.BackToPathButton.TabIndex = 15
        Me.BackToPathButton.Text = "Previous"
        Me.BackToPathButton.UseVisualStyleBackColor = True
        '
        'ModeLabel
        '
        Me.ModeLabel.AutoSize = True
        Me.ModeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeLabel.Location = New System.Drawing.Point(213, 221)
        Me.ModeLabel.Name = "ModeLabel"
        Me.ModeLabel.Size = New System.Drawing.Size(52, 13)
        Me.ModeLabel.TabIndex = 32
        Me.ModeLabel.Text = "Priority: "
        '
        'ModeList
        '
        Me.ModeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeList.FormattingEnabled = True
        Me.ModeList.Items.AddRange(New Object() {"Post Next Available Window", "Post On Specfiec Date & Time"})
        Me.ModeList.Location = New System.Drawing.Point(20, 199)
        Me.ModeList.Name = "ModeList"
        Me.ModeList.Size = New System.Drawing.Size(145, 43)
        Me.ModeList.TabIndex = 19
        '
        'PriorityBar
        '
        Me.PriorityBar.Location = New System.Drawing.Point(213, 233)
        Me.PriorityBar.Maximum = 100
        Me.PriorityBar.Name = "PriorityBar"
        Me.PriorityBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PriorityBar.Size = New System.Drawing.Size(104, 45)
        Me.PriorityBar.TabIndex = 31
        Me.PriorityBar.TickFrequency = 10
        '
        'PriorityLabel
        '
        Me.PriorityLabel.AutoSize = True
        Me.PriorityLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityLabel.Location = New System.Drawing.Point(20, 183)
        Me.PriorityLabel.Name = "PriorityLabel"
        Me.PriorityLabel.Size = New System.Drawing.Size(120, 13)
        Me.PriorityLabel.TabIndex = 20
        Me.PriorityLabel.Text = "Resolve Revision Type"
        '
        'ReadOnlyBox
        '
        Me.ReadOnlyBox.AutoSize = True
        Me.ReadOnlyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadOnlyBox.Location = New System.Drawing.Point(216, 179)
        Me.ReadOnlyBox.Name = "ReadOnlyBox"
        Me.ReadOnlyBox.Size = New System.Drawing.Size(122, 17)
        Me.ReadOnlyBox.TabIndex = 30
        Me.ReadOnlyBox.Text = "Verify Arhives"
        Me.ReadOnlyBox.UseVisualStyleBackColor = True
        '
        'ArchiveTypeHintLabel
        '
        Me.ArchiveTypeHintLabel.AutoEllipsis = True
        Me.ArchiveTypeHintLabel.AutoSize = True
        Me.ArchiveTypeHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArchiveTypeHintLabel.Location = New System.Drawing.Point(213, 64)
        Me.ArchiveTypeHintLabel.MaximumSize = New System.Drawing.Size(150, 0)
        Me.ArchiveTypeHintLabel.Name = "ArchiveTypeHintLabel"
        Me.ArchiveTypeHintLabel.Size = New System.Drawing.Size(133, 26)
        Me.ArchiveTypeHintLabel.TabIndex = 21
        Me.ArchiveTypeHintLabel.Text = "Creates new archives when ever possible"
        '
        'FrequencyLabel
        '
        Me.FrequencyLabel.AutoSize = True
        Me.FrequencyLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrequencyLabel.Location = New System.Drawing.Point(20, 64)
        Me.FrequencyLabel.Name = "FrequencyLabel"
        Me.FrequencyLabel.Size = New System.Drawing.Size(46, 13)
        Me.FrequencyLabel.TabIndex = 29
        Me.FrequencyLabel.Text = "Revision"
        '
        'RetentionDaysBox
        '
        Me.RetentionDaysBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetentionDaysBox.Location = New System.Drawing.Point(216, 93)
        Me.RetentionDaysBox.Name = "RetentionDaysBox"
        Me.RetentionDaysBox.Size = New System.Drawing.Size(41, 20)
        Me.RetentionDaysBox.TabIndex = 22
        '
        'ArchiveTypeList
        '
        Me.ArchiveTypeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArchiveTypeList.FormattingEnabled = True
        Me.ArchiveTypeList.Items.AddRange(New Object() {"Size is not an issue", "Balanced", "Local Private Network", "High Speed Network", "Wan Network"})
        Me.ArchiveTypeList.Location = New System.Drawing.Point(20, 83)
        Me.ArchiveTypeList.Name = "ArchiveTypeList"
        Me.ArchiveTypeList.Size = New System.Drawing.Size(145, 82)
        Me.ArchiveTypeList.TabIndex = 28
        '
        'DaysLabel
        '
        Me.DaysLabel.AutoSize = True
        Me.DaysLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysLabel.Location = New System.Drawing.Point(263, 95)
        Me.DaysLabel.Name = "DaysLabel"
        Me.DaysLabel.Size = New System.Drawing.Size(34, 13)
        Me.DaysLabel.TabIndex = 23
        Me.DaysLabel.Text = "Many"
        '
        'RetentionLabel
        '
        Me.RetentionLabel.AutoSize = True
        Me.RetentionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetentionLabel.Location = New System.Drawing.Point(263, 147)
        Me.RetentionLabel.Name = "RetentionLabel"
        Me.RetentionLabel.Size = New System.Drawing.Size(31, 13)
        Me.RetentionLabel.TabIndex = 27
        Me.RetentionLabel.Text = "Many"
        '
        'MonthsBox
        '
        Me.MonthsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthsBox.Location = New System.Drawing.Point(216, 119)
        Me.MonthsBox.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthsBox.Name = "MonthsBox"
        Me.MonthsBox.Size = New System.Drawing.Size(41, 20)
        Me.MonthsBox.TabIndex = 24
        '
        'MaxVersionsBox
        '
        Me.MaxVersionsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxVersionsBox.Location = New System.Drawing.Point(216, 145)
        Me.MaxVersionsBox.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.MaxVersionsBox.Name = "MaxVersionsBox"
        Me.MaxVersionsBox.Size = New System.Drawing.Size(41, 20)
        Me.MaxVersionsBox.TabIndex = 26
        '
        'VersionsLabel
        '
        Me.VersionsLabel.AutoSize = True
        Me.VersionsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionsLabel.Location = New System.Drawing.Point(263, 121)
        Me.VersionsLabel.Name = "VersionsLabel"
        Me.VersionsLabel.Size = New System.Drawing.Size(42, 13)
        Me.VersionsLabel.TabIndex = 25
        Me.VersionsLabel.Text = "Levels"
        '
        'PathTab
        '
        Me.PathTab.Controls.Add(Me.PathGroup)
        Me.PathTab.Location = New System.Drawing.Point(4, 54)
        Me.PathTab.Name = "PathTab"
        Me.PathTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PathTab.Size = New System.Drawing.Size(425, 315)
        Me.PathTab.TabIndex = 0
        Me.PathTab.Text = "Stage5"
        Me.PathTab.UseVisualStyleBackColor = True
        '
        'PathGroup
        '
        Me.PathGroup.Controls.Add(Me.PathHintLabel)
        Me.PathGroup.Controls.Add(Me.PathExampleLabel)
        Me.PathGroup.Controls.Add(Me.ToOptionsButton)
        Me.PathGroup.Controls.Add(Me.BrowsePathButton)
        Me.PathGroup.Controls.Add(Me.NextToSettingsButton)
        Me.PathGroup.Controls.Add(Me.PathTextBox)
        Me.PathGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathGroup.Location = New System.Drawing.Point(8, 6)
        Me.PathGroup.Name = "PathGroup"
        Me.PathGroup.Size = New System.Drawing.Size(410, 350)
        Me.PathGroup.TabIndex = 18
        Me.PathGroup.TabStop = False
        Me.PathGroup.Text = "Add Destination"
        '
        'PathHintLabel
        '
        Me.PathHintLabel.AutoSize = True
        Me.PathHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathHintLabel.Location = New System.Drawing.Point(6, 26)
        Me.PathHintLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.PathHintLabel.Name = "PathHintLabel"
        Me.PathHintLabel.Size = New System.Drawing.Size(340, 39)
        Me.PathHintLabel.TabIndex = 14
        Me.PathHintLabel.Text = "A standard path would be: '\\nameOfServer\nameOfShare\path\nameOfDestination'." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or A source component. " & _
            " For Raid or Media Pool Destinations please refer to documentation for the corre" & _
            "ct usage of levels."
        '
        'PathExampleLabel
        '
        Me.PathExampleLabel.AutoSize = True
        Me.PathExampleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathExampleLabel.Location = New System.Drawing.Point(6, 116)
        Me.PathExampleLabel.Name = "PathExampleLabel"
        Me.PathExampleLabel.Size = New System.Drawing.Size(283, 13)
        Me.PathExampleLabel.TabIndex = 17
        Me.PathExampleLabel.Text = "Source does not support any extra destinations"
        '
        'ToOptionsButton
        '
        Me.ToOptionsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToOptionsButton.Location = New System.Drawing.Point(329, 321)
        Me.ToOptionsButton.Name = "ToOptionsButton"
        Me.ToOptionsButton.Size = New System.Drawing.Size(75, 23)
        Me.ToOptionsButton.TabIndex = 12
        Me.ToOptionsButton.Text = "OK"
        Me.ToOptionsButton.UseVisualStyleBackColor = True
        '
        'BrowsePathButton
        '
        Me.BrowsePathButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowsePathButton.Location = New System.Drawing.Point(279, 90)
        Me.BrowsePathButton.Name = "BrowsePathButton"
        Me.BrowsePathButton.Size = New System.Drawing.Size(75, 23)
        Me.BrowsePathButton.TabIndex = 16
        Me.BrowsePathButton.Text = "Add Path"
        Me.BrowsePathButton.UseVisualStyleBackColor = True
        '
        'NextToSettingsButton
        '
        Me.NextToSettingsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextToSettingsButton.Location = New System.Drawing.Point(248, 321)
        Me.NextToSettingsButton.Name = "NextToSettingsButton"
        Me.NextToSettingsButton.Size = New System.Drawing.Size(75, 23)
        Me.NextToSettingsButton.TabIndex = 13
        Me.NextToSettingsButton.Text = "Previous"
        Me.NextToSettingsButton.UseVisualStyleBackColor = True
        '
        'PathTextBox
        '
        Me.PathTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathTextBox.Location = New System.Drawing.Point(9, 90)
        Me.PathTextBox.Name = "PathTextBox"
        Me.PathTextBox.Size = New System.Drawing.Size(264, 20)
        Me.PathTextBox.TabIndex = 15
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.SettingsGroup)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 54)
        Me.SettingsTab.Name = "SettingsTab"
        Me.SettingsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SettingsTab.Size = New System.Drawing.Size(425, 315)
        Me.SettingsTab.TabIndex = 1
        Me.SettingsTab.Text = "Stage1p"
        Me.SettingsTab.UseVisualStyleBackColor = True
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.SettingsHintLabel)
        Me.SettingsGroup.Controls.Add(Me.PathList)
        Me.SettingsGroup.Controls.Add(Me.ToPathTabButton)
        Me.SettingsGroup.Controls.Add(Me.FolderTextBox)
        Me.SettingsGroup.Controls.Add(Me.BrowseFolderButton)
        Me.SettingsGroup.Controls.Add(Me.RemoveFolderButton)
        Me.SettingsGroup.Controls.Add(Me.AddFolderButton)
        Me.SettingsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsGroup.Location = New System.Drawing.Point(8, 6)
        Me.SettingsGroup.Name = "SettingsGroup"
        Me.SettingsGroup.Size = New System.Drawing.Size(410, 350)
        Me.SettingsGroup.TabIndex = 37
        Me.SettingsGroup.TabStop = False
        Me.SettingsGroup.Text = "Source/s..."
        '
        'SettingsHintLabel
        '
        Me.SettingsHintLabel.AutoSize = True
        Me.SettingsHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsHintLabel.Location = New System.Drawing.Point(6, 26)
        Me.SettingsHintLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.SettingsHintLabel.Name = "SettingsHintLabel"
        Me.SettingsHintLabel.Size = New System.Drawing.Size(347, 26)
        Me.SettingsHintLabel.TabIndex = 10
        Me.SettingsHintLabel.Text = "Configure the different tasks when creating, extracting. Also configure its i/o u" & _
            "ssage"
        '
        'PathList
        '
        Me.PathList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathList.FormattingEnabled = True
        Me.PathList.Location = New System.Drawing.Point(6, 134)
        Me.PathList.Name = "PathList"
        Me.PathList.Size = New System.Drawing.Size(354, 147)
        Me.PathList.TabIndex = 5
        '
        'ToPathTabButton
        '
        Me.ToPathTabButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToPathTabButton.Location = New System.Drawing.Point(329, 321)
        Me.ToPathTabButton.Name = "ToPathTabButton"
        Me.ToPathTabButton.Size = New System.Drawing.Size(75, 23)
        Me.ToPathTabButton.TabIndex = 11
        Me.ToPathTabButton.Text = "Continue"
        Me.ToPathTabButton.UseVisualStyleBackColor = True
        '
        'FolderTextBox
        '
        Me.FolderTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FolderTextBox.Location = New System.Drawing.Point(6, 64)
        Me.FolderTextBox.Name = "FolderTextBox"
        Me.FolderTextBox.Size = New System.Drawing.Size(354, 20)
        Me.FolderTextBox.TabIndex = 6
        '
        'BrowseFolderButton
        '
        Me.BrowseFolderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseFolderButton.Location = New System.Drawing.Point(285, 90)
        Me.BrowseFolderButton.Name = "BrowseFolderButton"
        Me.BrowseFolderButton.Size = New System.Drawing.Size(75, 23)
        Me.BrowseFolderButton.TabIndex = 7
        Me.BrowseFolderButton.Text = "Browse"
        Me.BrowseFolderButton.UseVisualStyleBackColor = True
        '
        'RemoveFolderButton
        '
        Me.RemoveFolderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveFolderButton.Location = New System.Drawing.Point(9, 287)
        Me.RemoveFolderButton.Name = "RemoveFolderButton"
        Me.RemoveFolderButton.Size = New System.Drawing.Size(75, 23)
        Me.RemoveFolderButton.TabIndex = 9
        Me.RemoveFolderButton.Text = "Del Folder"
        Me.RemoveFolderButton.UseVisualStyleBackColor = True
        '
        'AddFolderButton
        '
        Me.AddFolderButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddFolderButton.Location = New System.Drawing.Point(9, 90)
        Me.AddFolderButton.Name = "AddFolderButton"
        Me.AddFolderButton.Size = New System.Drawing.Size(75, 23)
        Me.AddFolderButton.TabIndex = 8
        Me.AddFolderButton.Text = "Add Folder"
        Me.AddFolderButton.UseVisualStyleBackColor = True
        '
        'MainTabs
        '
        Me.MainTabs.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.MainTabs.Controls.Add(Me.SettingsTab)
        Me.MainTabs.Controls.Add(Me.PathTab)
        Me.MainTabs.Controls.Add(Me.OptionsTab)
        Me.MainTabs.Controls.Add(Me.SchedulingTab)
        Me.MainTabs.Controls.Add(Me.NotificationTab)
        Me.MainTabs.Controls.Add(Me.ExtensionsTab)
        Me.MainTabs.Controls.Add(Me.GeneralTab)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.ItemSize = New System.Drawing.Size(0, 1)
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(433, 373)
        Me.MainTabs.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MainTabs.TabIndex = 1
        '
        'ExtensionsTab
        '
        Me.ExtensionsTab.Controls.Add(Me.ExtensionsGroup)
        Me.ExtensionsTab.Location = New System.Drawing.Point(4, 54)
        Me.ExtensionsTab.Name = "ExtensionsTab"
        Me.ExtensionsTab.Size = New System.Drawing.Size(425, 315)
        Me.ExtensionsTab.TabIndex = 6
        Me.ExtensionsTab.Text = "Stage1"
        Me.ExtensionsTab.UseVisualStyleBackColor = True
        '
        'ExtensionsGroup
        '
        Me.ExtensionsGroup.Controls.Add(Me.AllFilesBox)
        Me.ExtensionsGroup.Controls.Add(Me.ExcludeOthersBox)
        Me.ExtensionsGroup.Controls.Add(Me.CheckNewExtensionBox)
        Me.ExtensionsGroup.Controls.Add(Me.ExtensionTextBox)
        Me.ExtensionsGroup.Controls.Add(Me.AddExtensionButton)
        Me.ExtensionsGroup.Controls.Add(Me.RemoveExtensionButton)
        Me.ExtensionsGroup.Controls.Add(Me.ExtensionsHintLabel)
        Me.ExtensionsGroup.Controls.Add(Me.ExtensionsList)
        Me.ExtensionsGroup.Controls.Add(Me.BackToGeneralButton)
        Me.ExtensionsGroup.Controls.Add(Me.BackToNotificationButton)
        Me.ExtensionsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionsGroup.Location = New System.Drawing.Point(7, 5)
        Me.ExtensionsGroup.Name = "ExtensionsGroup"
        Me.ExtensionsGroup.Size = New System.Drawing.Size(410, 350)
        Me.ExtensionsGroup.TabIndex = 28
        Me.ExtensionsGroup.TabStop = False
        Me.ExtensionsGroup.Text = "Command Line"
        '
        'AllFilesBox
        '
        Me.AllFilesBox.AutoSize = True
        Me.AllFilesBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllFilesBox.Location = New System.Drawing.Point(10, 277)
        Me.AllFilesBox.Name = "AllFilesBox"
        Me.AllFilesBox.Size = New System.Drawing.Size(127, 17)
        Me.AllFilesBox.TabIndex = 38
        Me.AllFilesBox.Text = "All Files"
        Me.AllFilesBox.UseVisualStyleBackColor = True
        '
        'ExcludeOthersBox
        '
        Me.ExcludeOthersBox.AutoSize = True
        Me.ExcludeOthersBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExcludeOthersBox.Location = New System.Drawing.Point(198, 277)
        Me.ExcludeOthersBox.Name = "ExcludeOthersBox"
        Me.ExcludeOthersBox.Size = New System.Drawing.Size(189, 17)
        Me.ExcludeOthersBox.TabIndex = 37
        Me.ExcludeOthersBox.Text = "Exclude all other extensions"
        Me.ExcludeOthersBox.UseVisualStyleBackColor = True
        '
        'CheckNewExtensionBox
        '
        Me.CheckNewExtensionBox.AutoSize = True
        Me.CheckNewExtensionBox.Checked = True
        Me.CheckNewExtensionBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckNewExtensionBox.Location = New System.Drawing.Point(116, 247)
        Me.CheckNewExtensionBox.Name = "CheckNewExtensionBox"
        Me.CheckNewExtensionBox.Size = New System.Drawing.Size(15, 14)
        Me.CheckNewExtensionBox.TabIndex = 21
        Me.CheckNewExtensionBox.UseVisualStyleBackColor = True
        '
        'ExtensionTextBox
        '
        Me.ExtensionTextBox.Location = New System.Drawing.Point(10, 245)
        Me.ExtensionTextBox.Name = "ExtensionTextBox"
        Me.ExtensionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ExtensionTextBox.TabIndex = 20
        '
        'AddExtensionButton
        '
        Me.AddExtensionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddExtensionButton.Location = New System.Drawing.Point(137, 243)
        Me.AddExtensionButton.Name = "AddExtensionButton"
        Me.AddExtensionButton.Size = New System.Drawing.Size(75, 23)
        Me.AddExtensionButton.TabIndex = 19
        Me.AddExtensionButton.Text = "Add"
        Me.AddExtensionButton.UseVisualStyleBackColor = True
        '
        'RemoveExtensionButton
        '
        Me.RemoveExtensionButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveExtensionButton.Location = New System.Drawing.Point(248, 243)
        Me.RemoveExtensionButton.Name = "RemoveExtensionButton"
        Me.RemoveExtensionButton.Size = New System.Drawing.Size(156, 23)
        Me.RemoveExtensionButton.TabIndex = 18
        Me.RemoveExtensionButton.Text = "Remove Extension"
        Me.RemoveExtensionButton.UseVisualStyleBackColor = True
        '
        'ExtensionsHintLabel
        '
        Me.ExtensionsHintLabel.AutoSize = True
        Me.ExtensionsHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionsHintLabel.Location = New System.Drawing.Point(7, 33)
        Me.ExtensionsHintLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.ExtensionsHintLabel.Name = "ExtensionsHintLabel"
        Me.ExtensionsHintLabel.Size = New System.Drawing.Size(348, 52)
        Me.ExtensionsHintLabel.TabIndex = 17
        Me.ExtensionsHintLabel.Text = resources.GetString("ExtensionsHintLabel.Text")
        '
        'ExtensionsList
        '
        Me.ExtensionsList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionsList.FormattingEnabled = True
        Me.ExtensionsList.Location = New System.Drawing.Point(6, 98)
        Me.ExtensionsList.Name = "ExtensionsList"
        Me.ExtensionsList.Size = New System.Drawing.Size(398, 139)
        Me.ExtensionsList.TabIndex = 16
        '
        'BackToGeneralButton
        '
        Me.BackToGeneralButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToGeneralButton.Location = New System.Drawing.Point(329, 321)
        Me.BackToGeneralButton.Name = "BackToGeneralButton"
        Me.BackToGeneralButton.Size = New System.Drawing.Size(75, 23)
        Me.BackToGeneralButton.TabIndex = 14
        Me.BackToGeneralButton.Text = "Continue"
        Me.BackToGeneralButton.UseVisualStyleBackColor = True
        '
        'BackToNotificationButton
        '
        Me.BackToNotificationButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToNotificationButton.Location = New System.Drawing.Point(248, 321)
        Me.BackToNotificationButton.Name = "BackToNotificationButton"
        Me.BackToNotificationButton.Size = New System.Drawing.Size(75, 23)
        Me.BackToNotificationButton.TabIndex = 15
        Me.BackToNotificationButton.Text = "Previous"
        Me.BackToNotificationButton.UseVisualStyleBackColor = True
        '
        'AdapterManager
        '
        Me.AdapterManager.BackupDataSetBeforeUpdate = False
        Me.AdapterManager.Connection = Nothing
        Me.AdapterManager.EXCLUSIONSTableAdapter = Nothing
        Me.AdapterManager.EXTENSIONSTableAdapter = Nothing
        Me.AdapterManager.JOBEXTINSTTableAdapter = Nothing
        Me.AdapterManager.JOBS_RUNNINGTableAdapter = Nothing
        Me.AdapterManager.JOBS_SCHEDULEDTableAdapter = Nothing
        Me.AdapterManager.SETTINGSTableAdapter = Nothing
        Me.AdapterManager.TASKS_POSTJOBTableAdapter = Nothing
        Me.AdapterManager.TASKS_PREJOBTableAdapter = Nothing
        Me.AdapterManager.UpdateOrder = Archive_Manager_UI.AMDBv3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'JobSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 373)
        Me.Controls.Add(Me.MainTabs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "JobSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Go TO Menu"
        Me.GeneralTab.ResumeLayout(False)
        Me.GeneralGroup.ResumeLayout(False)
        Me.GeneralGroup.PerformLayout()
        Me.NotificationTab.ResumeLayout(False)
        Me.NotificationGroup.ResumeLayout(False)
        Me.NotificationGroup.PerformLayout()
        CType(Me.RecipientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SchedulingTab.ResumeLayout(False)
        Me.SchedulingGroup.ResumeLayout(False)
        Me.SchedulingGroup.PerformLayout()
        Me.OptionsTab.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        CType(Me.PriorityBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RetentionDaysBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthsBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxVersionsBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PathTab.ResumeLayout(False)
        Me.PathGroup.ResumeLayout(False)
        Me.PathGroup.PerformLayout()
        Me.SettingsTab.ResumeLayout(False)
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.ExtensionsTab.ResumeLayout(False)
        Me.ExtensionsGroup.ResumeLayout(False)
        Me.ExtensionsGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents AdapterManager As Archive_Manager_UI.AMDBv3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents GeneralTab As System.Windows.Forms.TabPage
    Friend WithEvents JobNameLabel As System.Windows.Forms.Label
    Friend WithEvents JobNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents NotificationTab As System.Windows.Forms.TabPage
    Friend WithEvents AddRecipientButton As System.Windows.Forms.Button
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents NotificationTypeList As System.Windows.Forms.ListBox
    Friend WithEvents RecipientsLabel As System.Windows.Forms.Label
    Friend WithEvents RecipientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemoveRecipientButton As System.Windows.Forms.Button
    Friend WithEvents RecipientsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AddressColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecipientHintLabel As System.Windows.Forms.Label
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents ToExtensionsButton As System.Windows.Forms.Button
    Friend WithEvents SchedulingTab As System.Windows.Forms.TabPage
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents WeekdayList As System.Windows.Forms.ListBox
    Friend WithEvents IntervalList As System.Windows.Forms.ListBox
    Friend WithEvents ScheduleHintLabel As System.Windows.Forms.Label
    Friend WithEvents SaturdayBox As System.Windows.Forms.CheckBox
    Friend WithEvents FridayBox As System.Windows.Forms.CheckBox
    Friend WithEvents ThursdayBox As System.Windows.Forms.CheckBox
    Friend WithEvents SundayBox As System.Windows.Forms.CheckBox
    Friend WithEvents WednesdayBox As System.Windows.Forms.CheckBox
    Friend WithEvents TuesdayBox As System.Windows.Forms.CheckBox
    Friend WithEvents MondayBox As System.Windows.Forms.CheckBox
    Friend WithEvents MonthlyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OnceRadio As System.Windows.Forms.RadioButton
    Friend WithEvents StartTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents RecurrenceLabel As System.Windows.Forms.Label
    Friend WithEvents BackToOptionsButton As System.Windows.Forms.Button
    Friend WithEvents ToNotificationButton As System.Windows.Forms.Button
    Friend WithEvents OptionsTab As System.Windows.Forms.TabPage
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents PriorityBar As System.Windows.Forms.TrackBar
    Friend WithEvents ReadOnlyBox As System.Windows.Forms.CheckBox
    Friend WithEvents FrequencyLabel As System.Windows.Forms.Label
    Friend WithEvents ArchiveTypeList As System.Windows.Forms.ListBox
    Friend WithEvents RetentionLabel As System.Windows.Forms.Label
    Friend WithEvents MaxVersionsBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents VersionsLabel As System.Windows.Forms.Label
    Friend WithEvents MonthsBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents DaysLabel As System.Windows.Forms.Label
    Friend WithEvents RetentionDaysBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents ArchiveTypeHintLabel As System.Windows.Forms.Label
    Friend WithEvents PriorityLabel As System.Windows.Forms.Label
    Friend WithEvents ModeList As System.Windows.Forms.ListBox
    Friend WithEvents OptionsHintLabel As System.Windows.Forms.Label
    Friend WithEvents BackToPathButton As System.Windows.Forms.Button
    Friend WithEvents OptionsNextButton As System.Windows.Forms.Button
    Friend WithEvents PathTab As System.Windows.Forms.TabPage
    Friend WithEvents PathExampleLabel As System.Windows.Forms.Label
    Friend WithEvents BrowsePathButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathHintLabel As System.Windows.Forms.Label
    Friend WithEvents NextToSettingsButton As System.Windows.Forms.Button
    Friend WithEvents ToOptionsButton As System.Windows.Forms.Button
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SettingsHintLabel As System.Windows.Forms.Label
    Friend WithEvents PathList As System.Windows.Forms.ListBox
    Friend WithEvents ToPathTabButton As System.Windows.Forms.Button
    Friend WithEvents FolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseFolderButton As System.Windows.Forms.Button
    Friend WithEvents RemoveFolderButton As System.Windows.Forms.Button
    Friend WithEvents AddFolderButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PathGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GeneralGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NotificationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SchedulingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExtensionsTab As System.Windows.Forms.TabPage
    Friend WithEvents ExtensionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BackToGeneralButton As System.Windows.Forms.Button
    Friend WithEvents BackToNotificationButton As System.Windows.Forms.Button
    Friend WithEvents ExtensionsHintLabel As System.Windows.Forms.Label
    Friend WithEvents ExtensionsList As System.Windows.Forms.CheckedListBox
    Friend WithEvents CheckNewExtensionBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExtensionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddExtensionButton As System.Windows.Forms.Button
    Friend WithEvents RemoveExtensionButton As System.Windows.Forms.Button
    Friend WithEvents IncludeSubfoldersBox As System.Windows.Forms.CheckBox
    Friend WithEvents AllFilesBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExcludeOthersBox As System.Windows.Forms.CheckBox
End Class
