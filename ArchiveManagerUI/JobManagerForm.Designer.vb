<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobManagerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobManagerForm))
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ViewButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.HistoryButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.AddJobButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolSeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.TaskListButton = New System.Windows.Forms.ToolStripButton()
        Me.ViewSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExclusionsButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolSeparatorFive = New System.Windows.Forms.ToolStripSeparator()
        Me.PreJobButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolSeparatorSix = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsButton = New System.Windows.Forms.ToolStripButton()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.JobsTab = New System.Windows.Forms.TabPage()
        Me.JobsGrid = New System.Windows.Forms.DataGridView()
        Me.ScheduledIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledStateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledStartColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledEndColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledRepeatColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledHiddenColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledOwnerColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledActiveColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ScheduledTagColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledFlagColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ScheduledNoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledLogColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledDetailColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledCountColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledPathColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledSizeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledPriorityColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledUpdatedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduledDoneColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.JobsContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarkDoneMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReleaseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScheduledBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JobsDataSet = New Archive_Manager_UI.AMDBv3DataSet()
        Me.JobsToolStrip = New System.Windows.Forms.ToolStrip()
        Me.NewJobButton = New System.Windows.Forms.ToolStripButton()
        Me.JobsSeparatorOne = New System.Windows.Forms.ToolStripSeparator()
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton()
        Me.JobsSeparatorTwo = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewJobButton = New System.Windows.Forms.ToolStripButton()
        Me.JobsSeparatorThree = New System.Windows.Forms.ToolStripSeparator()
        Me.MarkCompleteButton = New System.Windows.Forms.ToolStripButton()
        Me.ScheduleSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.NoteButton = New System.Windows.Forms.ToolStripButton()
        Me.RunningTab = New System.Windows.Forms.TabPage()
        Me.RunningGrid = New System.Windows.Forms.DataGridView()
        Me.JobIdColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JobNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JobStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JobTimeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnabledColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CompletedColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TargetColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SourceColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DestinationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScheduleColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreatedColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RunningContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReleaseRunningMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunningBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RunningToolStrip = New System.Windows.Forms.ToolStrip()
        Me.CancelRunButton = New System.Windows.Forms.ToolStripButton()
        Me.BottomSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ScheduledJobsAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter()
        Me.RunningJobsAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBS_RUNNINGTableAdapter()
        Me.SettingsAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.SETTINGSTableAdapter()
        Me.ExtensionsAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.EXTENSIONSTableAdapter()
        Me.PostJobTasksAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.TASKS_POSTJOBTableAdapter()
        Me.PreJobTasksAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.TASKS_PREJOBTableAdapter()
        Me.ExclusionsAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.EXCLUSIONSTableAdapter()
        Me.JobExtensionsAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter()
        Me.MainToolStrip.SuspendLayout()
        Me.MainTabs.SuspendLayout()
        Me.JobsTab.SuspendLayout()
        CType(Me.JobsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JobsContextMenu.SuspendLayout()
        CType(Me.ScheduledBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JobsToolStrip.SuspendLayout()
        Me.RunningTab.SuspendLayout()
        CType(Me.RunningGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RunningContextMenu.SuspendLayout()
        CType(Me.RunningBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RunningToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewButton, Me.ToolSeparatorOne, Me.HistoryButton, Me.ToolSeparatorTwo, Me.AddJobButton, Me.ToolSeparatorThree, Me.TaskListButton, Me.ViewSeparator, Me.ExclusionsButton, Me.ToolSeparatorFive, Me.PreJobButton, Me.ToolSeparatorSix, Me.SettingsButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "MainMenu"
        Me.MainToolStrip.Size = New System.Drawing.Size(857, 25)
        Me.MainToolStrip.TabIndex = 0
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'ViewButton
        '
        Me.ViewButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ViewButton.Image = CType(resources.GetObject("btn_preferences.Image"), System.Drawing.Image)
        Me.ViewButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewButton.Name = "btn_preferences"
        Me.ViewButton.Size = New System.Drawing.Size(76, 22)
        Me.ViewButton.Text = "Preferences"
        '
        'ToolSeparatorOne
        '
        Me.ToolSeparatorOne.Name = "ToolStripSeparator3"
        Me.ToolSeparatorOne.Size = New System.Drawing.Size(6, 25)
        '
        'HistoryButton
        '
        Me.HistoryButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HistoryButton.Image = CType(resources.GetObject("btn_newjob.Image"), System.Drawing.Image)
        Me.HistoryButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HistoryButton.Name = "btn_newjob"
        Me.HistoryButton.Size = New System.Drawing.Size(79, 22)
        Me.HistoryButton.Text = "Create Job"
        '
        'ToolSeparatorTwo
        '
        Me.ToolSeparatorTwo.Name = "ToolStripSeparator5"
        Me.ToolSeparatorTwo.Size = New System.Drawing.Size(6, 25)
        '
        'AddJobButton
        '
        Me.AddJobButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AddJobButton.Image = CType(resources.GetObject("btn_addschedule.Image"), System.Drawing.Image)
        Me.AddJobButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddJobButton.Name = "btn_addschedule"
        Me.AddJobButton.Size = New System.Drawing.Size(101, 22)
        Me.AddJobButton.Text = "Add Input Task"
        '
        'ToolSeparatorThree
        '
        Me.ToolSeparatorThree.Name = "ToolStripSeparator4"
        Me.ToolSeparatorThree.Size = New System.Drawing.Size(6, 25)
        '
        'TaskListButton
        '
        Me.TaskListButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TaskListButton.Image = CType(resources.GetObject("btn_addinput.Image"), System.Drawing.Image)
        Me.TaskListButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TaskListButton.Name = "btn_addinput"
        Me.TaskListButton.Size = New System.Drawing.Size(63, 22)
        Me.TaskListButton.Text = "New Job"
        '
        'ViewSeparator
        '
        Me.ViewSeparator.Name = "ToolStripSeparator20"
        Me.ViewSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'ExclusionsButton
        '
        Me.ExclusionsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExclusionsButton.Image = CType(resources.GetObject("btn_addqueue.Image"), System.Drawing.Image)
        Me.ExclusionsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExclusionsButton.Name = "btn_addqueue"
        Me.ExclusionsButton.Size = New System.Drawing.Size(109, 22)
        Me.ExclusionsButton.Text = "Add to Queue"
        '
        'ToolSeparatorFive
        '
        Me.ToolSeparatorFive.Name = "ToolStripSeparator11"
        Me.ToolSeparatorFive.Size = New System.Drawing.Size(6, 25)
        '
        'PreJobButton
        '
        Me.PreJobButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.PreJobButton.Image = CType(resources.GetObject("tsb_keyassist.Image"), System.Drawing.Image)
        Me.PreJobButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PreJobButton.Name = "tsb_keyassist"
        Me.PreJobButton.Size = New System.Drawing.Size(89, 22)
        Me.PreJobButton.Text = "Key Assist"
        '
        'ToolSeparatorSix
        '
        Me.ToolSeparatorSix.Name = "ToolStripSeparator22"
        Me.ToolSeparatorSix.Size = New System.Drawing.Size(6, 25)
        '
        'SettingsButton
        '
        Me.SettingsButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SettingsButton.Image = CType(resources.GetObject("btn_settings.Image"), System.Drawing.Image)
        Me.SettingsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SettingsButton.Name = "btn_settings"
        Me.SettingsButton.Size = New System.Drawing.Size(65, 22)
        Me.SettingsButton.Text = "Settings"
        '
        'MainTabs
        '
        Me.MainTabs.Controls.Add(Me.JobsTab)
        Me.MainTabs.Controls.Add(Me.RunningTab)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.Location = New System.Drawing.Point(0, 25)
        Me.MainTabs.Name = "TabControl1"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(857, 401)
        Me.MainTabs.TabIndex = 1
        '
        'JobsTab
        '
        Me.JobsTab.Controls.Add(Me.JobsGrid)
        Me.JobsTab.Controls.Add(Me.JobsToolStrip)
        Me.JobsTab.Location = New System.Drawing.Point(4, 22)
        Me.JobsTab.Name = "TabPage1"
        Me.JobsTab.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.JobsTab.Size = New System.Drawing.Size(849, 375)
        Me.JobsTab.TabIndex = 0
        Me.JobsTab.Text = "Jobs"
        Me.JobsTab.UseVisualStyleBackColor = True
        '
        'JobsGrid
        '
        Me.JobsGrid.AllowUserToAddRows = False
        Me.JobsGrid.AllowUserToDeleteRows = False
        Me.JobsGrid.AutoGenerateColumns = False
        Me.JobsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.JobsGrid.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.JobsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JobsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ScheduledIdColumn, Me.ScheduledNameColumn, Me.ScheduledTypeColumn, Me.ScheduledStateColumn, Me.ScheduledStartColumn, Me.ScheduledEndColumn, Me.ScheduledRepeatColumn, Me.ScheduledHiddenColumn, Me.ScheduledOwnerColumn, Me.ScheduledActiveColumn, Me.ScheduledTagColumn, Me.ScheduledFlagColumn, Me.ScheduledNoteColumn, Me.ScheduledLogColumn, Me.ScheduledDetailColumn, Me.ScheduledCountColumn, Me.ScheduledPathColumn, Me.ScheduledSizeColumn, Me.ScheduledPriorityColumn, Me.ScheduledUpdatedColumn, Me.ScheduledDoneColumn})
        Me.JobsGrid.ContextMenuStrip = Me.JobsContextMenu
        Me.JobsGrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JobsGrid.DataSource = Me.ScheduledBindingSource
        Me.JobsGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.JobsGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.JobsGrid.Location = New System.Drawing.Point(3, 28)
        Me.JobsGrid.MultiSelect = False
        Me.JobsGrid.Name = "JOBS_SCHEDULEDDataGridView"
        Me.JobsGrid.RowHeadersVisible = False
        Me.JobsGrid.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.JobsGrid.RowTemplate.Height = 24
        Me.JobsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.JobsGrid.Size = New System.Drawing.Size(843, 344)
        Me.JobsGrid.TabIndex = 1
        '
        'ScheduledIdColumn
        '
        Me.ScheduledIdColumn.DataPropertyName = "id"
        Me.ScheduledIdColumn.HeaderText = "id"
        Me.ScheduledIdColumn.Name = "column_jobs_scheduled_id"
        Me.ScheduledIdColumn.ReadOnly = True
        '
        'ScheduledNameColumn
        '
        Me.ScheduledNameColumn.HeaderText = "jname"
        Me.ScheduledNameColumn.Name = "column_job_name"
        Me.ScheduledNameColumn.ReadOnly = True
        '
        'ScheduledTypeColumn
        '
        Me.ScheduledTypeColumn.HeaderText = "Job Type"
        Me.ScheduledTypeColumn.Name = "column_JobType"
        Me.ScheduledTypeColumn.ReadOnly = True
        '
        'ScheduledStateColumn
        '
        Me.ScheduledStateColumn.HeaderText = "Run At"
        Me.ScheduledStateColumn.Name = "column_RunAt"
        Me.ScheduledStateColumn.ReadOnly = True
        '
        'ScheduledStartColumn
        '
        Me.ScheduledStartColumn.DataPropertyName = "name"
        Me.ScheduledStartColumn.HeaderText = "Name"
        Me.ScheduledStartColumn.Name = "column_name"
        Me.ScheduledStartColumn.ReadOnly = True
        '
        'ScheduledEndColumn
        '
        Me.ScheduledEndColumn.DataPropertyName = "last_activity"
        Me.ScheduledEndColumn.HeaderText = "Last Activity"
        Me.ScheduledEndColumn.Name = "column_lastactivity"
        Me.ScheduledEndColumn.ReadOnly = True
        '
        'ScheduledRepeatColumn
        '
        Me.ScheduledRepeatColumn.DataPropertyName = "skip"
        Me.ScheduledRepeatColumn.HeaderText = "Skip"
        Me.ScheduledRepeatColumn.Name = "column_skip"
        Me.ScheduledRepeatColumn.ReadOnly = True
        Me.ScheduledRepeatColumn.Visible = False
        '
        'ScheduledHiddenColumn
        '
        Me.ScheduledHiddenColumn.DataPropertyName = "last_result"
        Me.ScheduledHiddenColumn.HeaderText = "Last Result"
        Me.ScheduledHiddenColumn.Name = "column_LastResult"
        Me.ScheduledHiddenColumn.ReadOnly = True
        Me.ScheduledHiddenColumn.Visible = False
        '
        'ScheduledOwnerColumn
        '
        Me.ScheduledOwnerColumn.DataPropertyName = "chainname"
        Me.ScheduledOwnerColumn.HeaderText = "chainname"
        Me.ScheduledOwnerColumn.Name = "column_jobs_scheduled_a"
        Me.ScheduledOwnerColumn.ReadOnly = True
        Me.ScheduledOwnerColumn.Visible = False
        '
        'ScheduledActiveColumn
        '
        Me.ScheduledActiveColumn.DataPropertyName = "one_cycle_tmp"
        Me.ScheduledActiveColumn.HeaderText = "one_cycle_tmp"
        Me.ScheduledActiveColumn.Name = "column_jobs_scheduled_job"
        Me.ScheduledActiveColumn.ReadOnly = True
        Me.ScheduledActiveColumn.Visible = False
        '
        'ScheduledTagColumn
        '
        Me.ScheduledTagColumn.DataPropertyName = "parentid"
        Me.ScheduledTagColumn.HeaderText = "parentid"
        Me.ScheduledTagColumn.Name = "column_jobs_scheduled_b"
        Me.ScheduledTagColumn.ReadOnly = True
        Me.ScheduledTagColumn.Visible = False
        '
        'ScheduledFlagColumn
        '
        Me.ScheduledFlagColumn.DataPropertyName = "inputtask"
        Me.ScheduledFlagColumn.HeaderText = "inputtask"
        Me.ScheduledFlagColumn.Name = "column_jobs_scheduled_inputtask"
        Me.ScheduledFlagColumn.ReadOnly = True
        Me.ScheduledFlagColumn.Visible = False
        '
        'ScheduledNoteColumn
        '
        Me.ScheduledNoteColumn.DataPropertyName = "runas"
        Me.ScheduledNoteColumn.HeaderText = "runas"
        Me.ScheduledNoteColumn.Name = "column_jobs_scheduled_d"
        Me.ScheduledNoteColumn.ReadOnly = True
        Me.ScheduledNoteColumn.Visible = False
        '
        'ScheduledLogColumn
        '
        Me.ScheduledLogColumn.DataPropertyName = "job_input"
        Me.ScheduledLogColumn.HeaderText = "job_input"
        Me.ScheduledLogColumn.Name = "column_jobs_scheduled_job_input"
        Me.ScheduledLogColumn.ReadOnly = True
        Me.ScheduledLogColumn.Visible = False
        '
        'ScheduledDetailColumn
        '
        Me.ScheduledDetailColumn.DataPropertyName = "task_id"
        Me.ScheduledDetailColumn.HeaderText = "task_id"
        Me.ScheduledDetailColumn.Name = "column_jobs_scheduled_i"
        Me.ScheduledDetailColumn.ReadOnly = True
        Me.ScheduledDetailColumn.Visible = False
        '
        'ScheduledCountColumn
        '
        Me.ScheduledCountColumn.DataPropertyName = "sort_order"
        Me.ScheduledCountColumn.HeaderText = "sort_order"
        Me.ScheduledCountColumn.Name = "column_jobs_scheduled_j"
        Me.ScheduledCountColumn.ReadOnly = True
        Me.ScheduledCountColumn.Visible = False
        '
        'ScheduledPathColumn
        '
        Me.ScheduledPathColumn.DataPropertyName = "path"
        Me.ScheduledPathColumn.HeaderText = "path"
        Me.ScheduledPathColumn.Name = "ScheduledPathColumn"
        Me.ScheduledPathColumn.ReadOnly = True
        Me.ScheduledPathColumn.Visible = False
        '
        'ScheduledSizeColumn
        '
        Me.ScheduledSizeColumn.DataPropertyName = "size"
        Me.ScheduledSizeColumn.HeaderText = "size"
        Me.ScheduledSizeColumn.Name = "ScheduledSizeColumn"
        Me.ScheduledSizeColumn.ReadOnly = True
        Me.ScheduledSizeColumn.Visible = False
        '
        'ScheduledPriorityColumn
        '
        Me.ScheduledPriorityColumn.DataPropertyName = "priority"
        Me.ScheduledPriorityColumn.HeaderText = "priority"
        Me.ScheduledPriorityColumn.Name = "ScheduledPriorityColumn"
        Me.ScheduledPriorityColumn.ReadOnly = True
        Me.ScheduledPriorityColumn.Visible = False
        '
        'ScheduledUpdatedColumn
        '
        Me.ScheduledUpdatedColumn.DataPropertyName = "updated"
        Me.ScheduledUpdatedColumn.HeaderText = "updated"
        Me.ScheduledUpdatedColumn.Name = "ScheduledUpdatedColumn"
        Me.ScheduledUpdatedColumn.ReadOnly = True
        Me.ScheduledUpdatedColumn.Visible = False
        '
        'ScheduledDoneColumn
        '
        Me.ScheduledDoneColumn.DataPropertyName = "isdisabled"
        Me.ScheduledDoneColumn.HeaderText = "isdisabled"
        Me.ScheduledDoneColumn.Name = "column_jobs_scheduled_o"
        Me.ScheduledDoneColumn.ReadOnly = True
        Me.ScheduledDoneColumn.Visible = False
        '
        'JobsContextMenu
        '
        Me.JobsContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewMenuItem, Me.DeleteMenuItem, Me.MarkDoneMenuItem, Me.ReleaseMenuItem})
        Me.JobsContextMenu.Name = "Cm_DataGridView1"
        Me.JobsContextMenu.Size = New System.Drawing.Size(128, 92)
        '
        'ViewMenuItem
        '
        Me.ViewMenuItem.Name = "menu_job_sc_del"
        Me.ViewMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ViewMenuItem.Text = "Delete"
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "menu_job_sc_disable"
        Me.DeleteMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.DeleteMenuItem.Text = "Disable"
        '
        'MarkDoneMenuItem
        '
        Me.MarkDoneMenuItem.Name = "menu_job_sc_edit"
        Me.MarkDoneMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.MarkDoneMenuItem.Text = "Edit"
        '
        'ReleaseMenuItem
        '
        Me.ReleaseMenuItem.Name = "menu_job_sc_addq"
        Me.ReleaseMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.ReleaseMenuItem.Text = "Add To Queue"
        '
        'ScheduledBindingSource
        '
        Me.ScheduledBindingSource.DataMember = "JOBS_SCHEDULED"
        Me.ScheduledBindingSource.DataSource = Me.JobsDataSet
        '
        'JobsDataSet
        '
        Me.JobsDataSet.DataSetName = "AMDBv3DataSet"
        Me.JobsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JobsToolStrip
        '
        Me.JobsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewJobButton, Me.JobsSeparatorOne, Me.DeleteButton, Me.JobsSeparatorTwo, Me.ViewJobButton, Me.JobsSeparatorThree, Me.MarkCompleteButton, Me.ScheduleSeparator, Me.NoteButton})
        Me.JobsToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.JobsToolStrip.Name = "ToolStrip1"
        Me.JobsToolStrip.Size = New System.Drawing.Size(843, 25)
        Me.JobsToolStrip.TabIndex = 0
        Me.JobsToolStrip.Text = "ToolStrip1"
        '
        'NewJobButton
        '
        Me.NewJobButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NewJobButton.Image = CType(resources.GetObject("btn_del_job.Image"), System.Drawing.Image)
        Me.NewJobButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewJobButton.Name = "btn_del_job"
        Me.NewJobButton.Size = New System.Drawing.Size(66, 22)
        Me.NewJobButton.Text = "Delete"
        '
        'JobsSeparatorOne
        '
        Me.JobsSeparatorOne.Name = "ToolStripSeparator12"
        Me.JobsSeparatorOne.Size = New System.Drawing.Size(6, 25)
        '
        'DeleteButton
        '
        Me.DeleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DeleteButton.Image = CType(resources.GetObject("btn_edit_job.Image"), System.Drawing.Image)
        Me.DeleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DeleteButton.Name = "btn_edit_job"
        Me.DeleteButton.Size = New System.Drawing.Size(65, 22)
        Me.DeleteButton.Tag = "jjjj"
        Me.DeleteButton.Text = "Edit Job"
        '
        'JobsSeparatorTwo
        '
        Me.JobsSeparatorTwo.Name = "ToolStripSeparator13"
        Me.JobsSeparatorTwo.Size = New System.Drawing.Size(6, 25)
        '
        'ViewJobButton
        '
        Me.ViewJobButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ViewJobButton.Image = CType(resources.GetObject("btn_disablejob.Image"), System.Drawing.Image)
        Me.ViewJobButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ViewJobButton.Name = "btn_disablejob"
        Me.ViewJobButton.Size = New System.Drawing.Size(52, 22)
        Me.ViewJobButton.Tag = "j"
        Me.ViewJobButton.Text = "Disable"
        '
        'JobsSeparatorThree
        '
        Me.JobsSeparatorThree.Name = "ToolStripSeparator14"
        Me.JobsSeparatorThree.Size = New System.Drawing.Size(6, 25)
        '
        'MarkCompleteButton
        '
        Me.MarkCompleteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MarkCompleteButton.Image = CType(resources.GetObject("btn_enablejob.Image"), System.Drawing.Image)
        Me.MarkCompleteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.MarkCompleteButton.Name = "btn_enablejob"
        Me.MarkCompleteButton.Size = New System.Drawing.Size(60, 22)
        Me.MarkCompleteButton.Text = "Enable"
        '
        'ScheduleSeparator
        '
        Me.ScheduleSeparator.Name = "ScheduleSeparator"
        Me.ScheduleSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'NoteButton
        '
        Me.NoteButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NoteButton.Image = CType(resources.GetObject("NoteButton.Image"), System.Drawing.Image)
        Me.NoteButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NoteButton.Name = "NoteButton"
        Me.NoteButton.Size = New System.Drawing.Size(64, 22)
        Me.NoteButton.Text = "Browse"
        '
        'RunningTab
        '
        Me.RunningTab.Controls.Add(Me.RunningGrid)
        Me.RunningTab.Controls.Add(Me.RunningToolStrip)
        Me.RunningTab.Location = New System.Drawing.Point(4, 22)
        Me.RunningTab.Name = "TabPage2"
        Me.RunningTab.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.RunningTab.Size = New System.Drawing.Size(849, 378)
        Me.RunningTab.TabIndex = 1
        Me.RunningTab.Text = "Job Queue"
        Me.RunningTab.UseVisualStyleBackColor = True
        '
        'RunningGrid
        '
        Me.RunningGrid.AllowUserToAddRows = False
        Me.RunningGrid.AllowUserToDeleteRows = False
        Me.RunningGrid.AutoGenerateColumns = False
        Me.RunningGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RunningGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RunningGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JobIdColumn, Me.JobNameColumn, Me.JobStatusColumn, Me.JobTimeColumn, Me.EnabledColumn, Me.CompletedColumn, Me.TargetColumn, Me.SourceColumn, Me.DestinationColumn, Me.ScheduleColumn, Me.CreatedColumn})
        Me.RunningGrid.ContextMenuStrip = Me.RunningContextMenu
        Me.RunningGrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunningGrid.DataSource = Me.RunningBindingSource
        Me.RunningGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RunningGrid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.RunningGrid.Location = New System.Drawing.Point(3, 28)
        Me.RunningGrid.MultiSelect = False
        Me.RunningGrid.Name = "JOBS_RUNNINGDataGridView"
        Me.RunningGrid.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.RunningGrid.RowHeadersVisible = False
        Me.RunningGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RunningGrid.Size = New System.Drawing.Size(843, 347)
        Me.RunningGrid.TabIndex = 1
        '
        'JobIdColumn
        '
        Me.JobIdColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.JobIdColumn.DataPropertyName = "id"
        Me.JobIdColumn.HeaderText = "id"
        Me.JobIdColumn.Name = "column_job_running_a"
        Me.JobIdColumn.ReadOnly = True
        '
        'JobNameColumn
        '
        Me.JobNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.JobNameColumn.DataPropertyName = "name"
        Me.JobNameColumn.HeaderText = "Name"
        Me.JobNameColumn.Name = "column_job_running_b"
        Me.JobNameColumn.ReadOnly = True
        '
        'JobStatusColumn
        '
        Me.JobStatusColumn.DataPropertyName = "type"
        Me.JobStatusColumn.HeaderText = "Type"
        Me.JobStatusColumn.Name = "column_job_running_c"
        Me.JobStatusColumn.ReadOnly = True
        '
        'JobTimeColumn
        '
        Me.JobTimeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.JobTimeColumn.DataPropertyName = "source"
        Me.JobTimeColumn.HeaderText = "Source"
        Me.JobTimeColumn.Name = "column_job_running_d"
        Me.JobTimeColumn.ReadOnly = True
        '
        'EnabledColumn
        '
        Me.EnabledColumn.DataPropertyName = "jobstatus"
        Me.EnabledColumn.HeaderText = "Status"
        Me.EnabledColumn.Name = "column_job_running_e"
        Me.EnabledColumn.ReadOnly = True
        Me.EnabledColumn.Visible = False
        '
        'CompletedColumn
        '
        Me.CompletedColumn.DataPropertyName = "iscancelled"
        Me.CompletedColumn.HeaderText = "Is Cancelled"
        Me.CompletedColumn.Name = "column_job_running_f"
        Me.CompletedColumn.ReadOnly = True
        Me.CompletedColumn.Visible = False
        '
        'TargetColumn
        '
        Me.TargetColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.TargetColumn.DataPropertyName = "result"
        Me.TargetColumn.HeaderText = "Result"
        Me.TargetColumn.Name = "column_job_running_g"
        Me.TargetColumn.ReadOnly = True
        '
        'SourceColumn
        '
        Me.SourceColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SourceColumn.DataPropertyName = "result25"
        Me.SourceColumn.HeaderText = "Result Type"
        Me.SourceColumn.Name = "column_job_running_h"
        Me.SourceColumn.ReadOnly = True
        '
        'DestinationColumn
        '
        Me.DestinationColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DestinationColumn.DataPropertyName = "isminimized"
        Me.DestinationColumn.HeaderText = "isminimized"
        Me.DestinationColumn.Name = "column_job_running_i"
        Me.DestinationColumn.ReadOnly = True
        '
        'ScheduleColumn
        '
        Me.ScheduleColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ScheduleColumn.DataPropertyName = "one_cycle"
        Me.ScheduleColumn.HeaderText = "one_cycle"
        Me.ScheduleColumn.Name = "column_job_running_j"
        Me.ScheduleColumn.ReadOnly = True
        '
        'CreatedColumn
        '
        Me.CreatedColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CreatedColumn.DataPropertyName = "date_added"
        Me.CreatedColumn.HeaderText = "date_added"
        Me.CreatedColumn.Name = "column_job_running_k"
        Me.CreatedColumn.ReadOnly = True
        '
        'RunningContextMenu
        '
        Me.RunningContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReleaseRunningMenuItem})
        Me.RunningContextMenu.Name = "Cm_DataGridView3"
        Me.RunningContextMenu.Size = New System.Drawing.Size(132, 26)
        '
        'ReleaseRunningMenuItem
        '
        Me.ReleaseRunningMenuItem.Name = "menu_job_run_stop"
        Me.ReleaseRunningMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.ReleaseRunningMenuItem.Text = "Set To Stop"
        '
        'RunningBindingSource
        '
        Me.RunningBindingSource.DataMember = "JOBS_RUNNING"
        Me.RunningBindingSource.DataSource = Me.JobsDataSet
        '
        'RunningToolStrip
        '
        Me.RunningToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelRunButton, Me.BottomSeparator})
        Me.RunningToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.RunningToolStrip.Name = "ToolStrip3"
        Me.RunningToolStrip.Size = New System.Drawing.Size(843, 25)
        Me.RunningToolStrip.TabIndex = 0
        Me.RunningToolStrip.Text = "ToolStrip3"
        '
        'CancelRunButton
        '
        Me.CancelRunButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.CancelRunButton.Image = CType(resources.GetObject("btn_stjob.Image"), System.Drawing.Image)
        Me.CancelRunButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CancelRunButton.Name = "btn_stjob"
        Me.CancelRunButton.Size = New System.Drawing.Size(68, 22)
        Me.CancelRunButton.Text = "Set to Stop"
        '
        'BottomSeparator
        '
        Me.BottomSeparator.Name = "ToolStripSeparator16"
        Me.BottomSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Enabled = True
        Me.RefreshTimer.Interval = 5000
        '
        'ScheduledJobsAdapter
        '
        Me.ScheduledJobsAdapter.ClearBeforeFill = True
        '
        'RunningJobsAdapter
        '
        Me.RunningJobsAdapter.ClearBeforeFill = True
        '
        'SettingsAdapter
        '
        Me.SettingsAdapter.ClearBeforeFill = True
        '
        'ExtensionsAdapter
        '
        Me.ExtensionsAdapter.ClearBeforeFill = True
        '
        'PostJobTasksAdapter
        '
        Me.PostJobTasksAdapter.ClearBeforeFill = True
        '
        'PreJobTasksAdapter
        '
        Me.PreJobTasksAdapter.ClearBeforeFill = True
        '
        'ExclusionsAdapter
        '
        Me.ExclusionsAdapter.ClearBeforeFill = True
        '
        'JobExtensionsAdapter
        '
        Me.JobExtensionsAdapter.ClearBeforeFill = True
        '
        'JobManagerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(857, 426)
        Me.Controls.Add(Me.MainTabs)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archive Manager"
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.MainTabs.ResumeLayout(False)
        Me.JobsTab.ResumeLayout(False)
        Me.JobsTab.PerformLayout()
        CType(Me.JobsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JobsContextMenu.ResumeLayout(False)
        CType(Me.ScheduledBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JobsToolStrip.ResumeLayout(False)
        Me.JobsToolStrip.PerformLayout()
        Me.RunningTab.ResumeLayout(False)
        Me.RunningTab.PerformLayout()
        CType(Me.RunningGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RunningContextMenu.ResumeLayout(False)
        CType(Me.RunningBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RunningToolStrip.ResumeLayout(False)
        Me.RunningToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ViewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents JobsTab As System.Windows.Forms.TabPage
    Friend WithEvents RunningTab As System.Windows.Forms.TabPage
    Friend WithEvents JobsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents JobsToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewJobButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RunningGrid As System.Windows.Forms.DataGridView
    Friend WithEvents RunningToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents CancelRunButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents JobsSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents JobsSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewJobButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents JobsSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MarkCompleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HistoryButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddJobButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BottomSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolSeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TaskListButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents JobsDataSet As Archive_Manager_UI.AMDBv3DataSet
    Friend WithEvents ScheduledBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScheduledJobsAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
    Friend WithEvents RunningBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RunningJobsAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBS_RUNNINGTableAdapter
    Friend WithEvents RunningDetailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SettingsAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.SETTINGSTableAdapter
    Friend WithEvents ViewSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExclusionsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExtensionsAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.EXTENSIONSTableAdapter
    Friend WithEvents PostJobTasksAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.TASKS_POSTJOBTableAdapter
    Friend WithEvents PreJobTasksAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.TASKS_PREJOBTableAdapter
    Friend WithEvents ToolSeparatorFive As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PreJobButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExclusionsAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.EXCLUSIONSTableAdapter
    Friend WithEvents JobExtensionsAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter
    Friend WithEvents ToolSeparatorSix As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ScheduleSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NoteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents JobsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarkDoneMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReleaseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunningContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ReleaseRunningMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JobIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JobNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JobStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JobTimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnabledColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CompletedColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TargetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DestinationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduleColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledStateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledStartColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledEndColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledRepeatColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledHiddenColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledOwnerColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledActiveColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ScheduledTagColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledFlagColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ScheduledNoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledLogColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledDetailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledCountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledPathColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledSizeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledPriorityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledUpdatedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScheduledDoneColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
