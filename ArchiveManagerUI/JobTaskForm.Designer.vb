<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobTaskForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobTaskForm))
        Me.PreJobGrid = New System.Windows.Forms.DataGridView
        Me.PreJobNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreJobTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreJobEnabledColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PreJobValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RemovePreJobButton = New System.Windows.Forms.Button
        Me.JobsListBox = New System.Windows.Forms.ListBox
        Me.TypeListBox = New System.Windows.Forms.ListBox
        Me.ValueTextBox = New System.Windows.Forms.TextBox
        Me.AddRowButton = New System.Windows.Forms.Button
        Me.JobLabel = New System.Windows.Forms.Label
        Me.TypeLabel = New System.Windows.Forms.Label
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.SaveButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.RemovePostJobButton = New System.Windows.Forms.Button
        Me.PostJobGrid = New System.Windows.Forms.DataGridView
        Me.PostJobNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostJobTypeColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PostJobEnabledColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.PostJobValueColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PreJobLabel = New System.Windows.Forms.Label
        Me.PostJobLabel = New System.Windows.Forms.Label
        Me.EnabledCheckBox = New System.Windows.Forms.CheckBox
        CType(Me.PreJobGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostJobGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PreJobGrid
        '
        Me.PreJobGrid.AllowUserToAddRows = False
        Me.PreJobGrid.AllowUserToDeleteRows = False
        Me.PreJobGrid.AllowUserToOrderColumns = True
        Me.PreJobGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PreJobGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PreJobNameColumn, Me.PreJobTypeColumn, Me.PreJobEnabledColumn, Me.PreJobValueColumn})
        Me.PreJobGrid.Location = New System.Drawing.Point(13, 27)
        Me.PreJobGrid.MultiSelect = False
        Me.PreJobGrid.Name = "TasksPreJobDatagridview"
        Me.PreJobGrid.ReadOnly = True
        Me.PreJobGrid.RowHeadersVisible = False
        Me.PreJobGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PreJobGrid.Size = New System.Drawing.Size(510, 150)
        Me.PreJobGrid.TabIndex = 0
        '
        'PreJobNameColumn
        '
        Me.PreJobNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PreJobNameColumn.FillWeight = 50.0!
        Me.PreJobNameColumn.HeaderText = "Task Path"
        Me.PreJobNameColumn.Name = "TasksPreJobTaskPathTextBoxColumn"
        Me.PreJobNameColumn.ReadOnly = True
        '
        'PreJobTypeColumn
        '
        Me.PreJobTypeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PreJobTypeColumn.FillWeight = 50.0!
        Me.PreJobTypeColumn.HeaderText = "Switches"
        Me.PreJobTypeColumn.Name = "TasksPreJobSwitchesTextBoxColumn"
        Me.PreJobTypeColumn.ReadOnly = True
        '
        'PreJobEnabledColumn
        '
        Me.PreJobEnabledColumn.FillWeight = 10.0!
        Me.PreJobEnabledColumn.HeaderText = "Visible"
        Me.PreJobEnabledColumn.Name = "TasksPreJobShowWindowCheckBoxColumn"
        Me.PreJobEnabledColumn.ReadOnly = True
        Me.PreJobEnabledColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PreJobEnabledColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PreJobValueColumn
        '
        Me.PreJobValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PreJobValueColumn.HeaderText = "Task Job Number"
        Me.PreJobValueColumn.Name = "TasksPreJobJobNumberTextBoxColumn"
        Me.PreJobValueColumn.ReadOnly = True
        '
        'RemovePreJobButton
        '
        Me.RemovePreJobButton.Location = New System.Drawing.Point(378, 183)
        Me.RemovePreJobButton.Name = "PreJobTaskAddButton"
        Me.RemovePreJobButton.Size = New System.Drawing.Size(145, 23)
        Me.RemovePreJobButton.TabIndex = 1
        Me.RemovePreJobButton.Text = "Add Task"
        Me.RemovePreJobButton.UseVisualStyleBackColor = True
        '
        'JobsListBox
        '
        Me.JobsListBox.FormattingEnabled = True
        Me.JobsListBox.Location = New System.Drawing.Point(13, 416)
        Me.JobsListBox.Name = "TasksJobNameListBox"
        Me.JobsListBox.Size = New System.Drawing.Size(118, 56)
        Me.JobsListBox.TabIndex = 2
        '
        'TypeListBox
        '
        Me.TypeListBox.FormattingEnabled = True
        Me.TypeListBox.Items.AddRange(New Object() {"PreJob", "PostJob"})
        Me.TypeListBox.Location = New System.Drawing.Point(137, 416)
        Me.TypeListBox.Name = "TasksJobNameLocationListBox"
        Me.TypeListBox.Size = New System.Drawing.Size(120, 30)
        Me.TypeListBox.TabIndex = 3
        '
        'ValueTextBox
        '
        Me.ValueTextBox.Location = New System.Drawing.Point(263, 416)
        Me.ValueTextBox.Name = "TasksJobExecutableTextBox"
        Me.ValueTextBox.Size = New System.Drawing.Size(260, 20)
        Me.ValueTextBox.TabIndex = 4
        '
        'AddRowButton
        '
        Me.AddRowButton.Location = New System.Drawing.Point(12, 478)
        Me.AddRowButton.Name = "TasksAddTaskButton"
        Me.AddRowButton.Size = New System.Drawing.Size(118, 23)
        Me.AddRowButton.TabIndex = 5
        Me.AddRowButton.Text = "Add Task"
        Me.AddRowButton.UseVisualStyleBackColor = True
        '
        'JobLabel
        '
        Me.JobLabel.AutoSize = True
        Me.JobLabel.Location = New System.Drawing.Point(12, 400)
        Me.JobLabel.Name = "TasksJobNameJobLabel"
        Me.JobLabel.Size = New System.Drawing.Size(59, 13)
        Me.JobLabel.TabIndex = 6
        Me.JobLabel.Text = "Job Name"
        '
        'TypeLabel
        '
        Me.TypeLabel.AutoSize = True
        Me.TypeLabel.Location = New System.Drawing.Point(134, 400)
        Me.TypeLabel.Name = "TasksJobNameLocationLabel"
        Me.TypeLabel.Size = New System.Drawing.Size(53, 13)
        Me.TypeLabel.TabIndex = 7
        Me.TypeLabel.Text = "Run Time"
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Location = New System.Drawing.Point(260, 400)
        Me.ValueLabel.Name = "TasksJobExecutableLabel"
        Me.ValueLabel.Size = New System.Drawing.Size(104, 13)
        Me.ValueLabel.TabIndex = 8
        Me.ValueLabel.Text = "Task Job Executable"
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(448, 479)
        Me.SaveButton.Name = "OkButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 9
        Me.SaveButton.Text = "OK"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(367, 479)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 10
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'RemovePostJobButton
        '
        Me.RemovePostJobButton.Location = New System.Drawing.Point(378, 368)
        Me.RemovePostJobButton.Name = "PostJobTaskAddButton"
        Me.RemovePostJobButton.Size = New System.Drawing.Size(145, 23)
        Me.RemovePostJobButton.TabIndex = 12
        Me.RemovePostJobButton.Text = "Add Task"
        Me.RemovePostJobButton.UseVisualStyleBackColor = True
        '
        'PostJobGrid
        '
        Me.PostJobGrid.AllowUserToAddRows = False
        Me.PostJobGrid.AllowUserToDeleteRows = False
        Me.PostJobGrid.AllowUserToOrderColumns = True
        Me.PostJobGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PostJobGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PostJobNameColumn, Me.PostJobTypeColumn, Me.PostJobEnabledColumn, Me.PostJobValueColumn})
        Me.PostJobGrid.Location = New System.Drawing.Point(13, 212)
        Me.PostJobGrid.MultiSelect = False
        Me.PostJobGrid.Name = "TasksPostJobDatagridview"
        Me.PostJobGrid.ReadOnly = True
        Me.PostJobGrid.RowHeadersVisible = False
        Me.PostJobGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PostJobGrid.Size = New System.Drawing.Size(510, 150)
        Me.PostJobGrid.TabIndex = 11
        '
        'PostJobNameColumn
        '
        Me.PostJobNameColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PostJobNameColumn.FillWeight = 50.0!
        Me.PostJobNameColumn.HeaderText = "Task Path"
        Me.PostJobNameColumn.Name = "TasksPostJobTaskPathTextBoxColumn"
        Me.PostJobNameColumn.ReadOnly = True
        '
        'PostJobTypeColumn
        '
        Me.PostJobTypeColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PostJobTypeColumn.FillWeight = 50.0!
        Me.PostJobTypeColumn.HeaderText = "Switches"
        Me.PostJobTypeColumn.Name = "TasksPostJobSwitchesTextBoxColumn"
        Me.PostJobTypeColumn.ReadOnly = True
        '
        'PostJobEnabledColumn
        '
        Me.PostJobEnabledColumn.FillWeight = 10.0!
        Me.PostJobEnabledColumn.HeaderText = "Visible"
        Me.PostJobEnabledColumn.Name = "TasksPostJobShowWindowCheckBoxColumn"
        Me.PostJobEnabledColumn.ReadOnly = True
        Me.PostJobEnabledColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PostJobEnabledColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PostJobValueColumn
        '
        Me.PostJobValueColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PostJobValueColumn.HeaderText = "Task Job Number"
        Me.PostJobValueColumn.Name = "TasksPostJobJobNumberTextBoxColumn"
        Me.PostJobValueColumn.ReadOnly = True
        '
        'PreJobLabel
        '
        Me.PreJobLabel.AutoSize = True
        Me.PreJobLabel.Location = New System.Drawing.Point(12, 11)
        Me.PreJobLabel.Name = "TasksPreJobLabel"
        Me.PreJobLabel.Size = New System.Drawing.Size(75, 13)
        Me.PreJobLabel.TabIndex = 13
        Me.PreJobLabel.Text = "Inserted Tasks"
        '
        'PostJobLabel
        '
        Me.PostJobLabel.AutoSize = True
        Me.PostJobLabel.Location = New System.Drawing.Point(10, 196)
        Me.PostJobLabel.Name = "TasksPostJobLabel"
        Me.PostJobLabel.Size = New System.Drawing.Size(80, 13)
        Me.PostJobLabel.TabIndex = 14
        Me.PostJobLabel.Text = "Inserted Tasks"
        '
        'EnabledCheckBox
        '
        Me.EnabledCheckBox.AutoSize = True
        Me.EnabledCheckBox.Location = New System.Drawing.Point(264, 443)
        Me.EnabledCheckBox.Name = "TasksJobShowWindowCheckBox"
        Me.EnabledCheckBox.Size = New System.Drawing.Size(86, 17)
        Me.EnabledCheckBox.TabIndex = 15
        Me.EnabledCheckBox.Text = "Show Window"
        Me.EnabledCheckBox.UseVisualStyleBackColor = True
        '
        'JobTaskForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 514)
        Me.Controls.Add(Me.EnabledCheckBox)
        Me.Controls.Add(Me.PostJobLabel)
        Me.Controls.Add(Me.PreJobLabel)
        Me.Controls.Add(Me.RemovePostJobButton)
        Me.Controls.Add(Me.PostJobGrid)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.ValueLabel)
        Me.Controls.Add(Me.TypeLabel)
        Me.Controls.Add(Me.JobLabel)
        Me.Controls.Add(Me.AddRowButton)
        Me.Controls.Add(Me.ValueTextBox)
        Me.Controls.Add(Me.TypeListBox)
        Me.Controls.Add(Me.JobsListBox)
        Me.Controls.Add(Me.RemovePreJobButton)
        Me.Controls.Add(Me.PreJobGrid)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TasksForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archive Manager - Tasks"
        CType(Me.PreJobGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostJobGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PreJobGrid As System.Windows.Forms.DataGridView
    Friend WithEvents RemovePreJobButton As System.Windows.Forms.Button
    Friend WithEvents JobsListBox As System.Windows.Forms.ListBox
    Friend WithEvents TypeListBox As System.Windows.Forms.ListBox
    Friend WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddRowButton As System.Windows.Forms.Button
    Friend WithEvents JobLabel As System.Windows.Forms.Label
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents RemovePostJobButton As System.Windows.Forms.Button
    Friend WithEvents PostJobGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PreJobLabel As System.Windows.Forms.Label
    Friend WithEvents PostJobLabel As System.Windows.Forms.Label
    Friend WithEvents EnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PreJobNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreJobTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreJobEnabledColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PreJobValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostJobNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostJobTypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostJobEnabledColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PostJobValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
