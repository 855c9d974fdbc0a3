<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScheduledJobsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScheduledJobsForm))
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.StatusValue = New System.Windows.Forms.Label()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.MessageValue = New System.Windows.Forms.Label()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.JobsDataSet = New MigrateUtility.AMDBv3DataSet()
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JobsTableAdapter = New MigrateUtility.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter()
        Me.JobList = New System.Windows.Forms.ListBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.SelectPathButton = New System.Windows.Forms.Button()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.FolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IntervalUpDown = New System.Windows.Forms.NumericUpDown()
        Me.IntervalLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        CType(Me.JobsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntervalUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusLabel
        '
        Me.StatusLabel.AutoSize = True
        Me.StatusLabel.Location = New System.Drawing.Point(16, 381)
        Me.StatusLabel.Name = "Label1"
        Me.StatusLabel.Size = New System.Drawing.Size(43, 13)
        Me.StatusLabel.TabIndex = 1
        Me.StatusLabel.Text = "Status:"
        '
        'StatusValue
        '
        Me.StatusValue.AutoSize = True
        Me.StatusValue.Location = New System.Drawing.Point(86, 381)
        Me.StatusValue.Name = "lblStatus"
        Me.StatusValue.Size = New System.Drawing.Size(24, 13)
        Me.StatusValue.TabIndex = 2
        Me.StatusValue.Text = "Idle"
        '
        'MessageLabel
        '
        Me.MessageLabel.AutoSize = True
        Me.MessageLabel.Location = New System.Drawing.Point(16, 405)
        Me.MessageLabel.Name = "Label2"
        Me.MessageLabel.Size = New System.Drawing.Size(70, 13)
        Me.MessageLabel.TabIndex = 3
        Me.MessageLabel.Text = "Last Message:"
        '
        'MessageValue
        '
        Me.MessageValue.AutoEllipsis = True
        Me.MessageValue.AutoSize = True
        Me.MessageValue.Location = New System.Drawing.Point(86, 405)
        Me.MessageValue.MaximumSize = New System.Drawing.Size(400, 0)
        Me.MessageValue.Name = "lblLastMessage"
        Me.MessageValue.Size = New System.Drawing.Size(33, 13)
        Me.MessageValue.TabIndex = 4
        Me.MessageValue.Text = "None"
        '
        'BrowseButton
        '
        Me.BrowseButton.Location = New System.Drawing.Point(12, 346)
        Me.BrowseButton.Name = "btnRun"
        Me.BrowseButton.Size = New System.Drawing.Size(123, 23)
        Me.BrowseButton.TabIndex = 5
        Me.BrowseButton.Text = "Run Now"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(486, 439)
        Me.CloseButton.Name = "btnClose"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'JobsDataSet
        '
        Me.JobsDataSet.DataSetName = "AMDBv3DataSet"
        Me.JobsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JobsBindingSource
        '
        Me.JobsBindingSource.DataMember = "JOBS_SCHEDULED"
        Me.JobsBindingSource.DataSource = Me.JobsDataSet
        '
        'JobsTableAdapter
        '
        Me.JobsTableAdapter.ClearBeforeFill = True
        '
        'JobList
        '
        Me.JobList.FormattingEnabled = True
        Me.JobList.Location = New System.Drawing.Point(12, 86)
        Me.JobList.MultiColumn = True
        Me.JobList.Name = "lstTasks"
        Me.JobList.Size = New System.Drawing.Size(540, 134)
        Me.JobList.TabIndex = 7
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(16, 13)
        Me.TitleLabel.MaximumSize = New System.Drawing.Size(500, 0)
        Me.TitleLabel.Name = "Label3"
        Me.TitleLabel.Size = New System.Drawing.Size(476, 52)
        Me.TitleLabel.TabIndex = 8
        Me.TitleLabel.Text = resources.GetString("Label3.Text")
        '
        'PathTextBox
        '
        Me.PathTextBox.Location = New System.Drawing.Point(12, 269)
        Me.PathTextBox.Name = "txtDoc"
        Me.PathTextBox.ReadOnly = True
        Me.PathTextBox.Size = New System.Drawing.Size(441, 20)
        Me.PathTextBox.TabIndex = 9
        '
        'SelectPathButton
        '
        Me.SelectPathButton.Location = New System.Drawing.Point(459, 267)
        Me.SelectPathButton.Name = "btnBrowse"
        Me.SelectPathButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectPathButton.TabIndex = 10
        Me.SelectPathButton.Text = "Browse..."
        Me.SelectPathButton.UseVisualStyleBackColor = True
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(12, 232)
        Me.NoteLabel.MaximumSize = New System.Drawing.Size(500, 0)
        Me.NoteLabel.Name = "Label4"
        Me.NoteLabel.Size = New System.Drawing.Size(500, 26)
        Me.NoteLabel.TabIndex = 11
        Me.NoteLabel.Text = "To change the location of the MigrationDocuments folder for a task, Click in the " & _
            "Task box above, and Click on the Browse button to specify a new location:"
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 1000
        '
        'IntervalUpDown
        '
        Me.IntervalUpDown.Location = New System.Drawing.Point(87, 290)
        Me.IntervalUpDown.Name = "numServiceDelay"
        Me.IntervalUpDown.Size = New System.Drawing.Size(120, 20)
        Me.IntervalUpDown.TabIndex = 12
        Me.IntervalUpDown.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'IntervalLabel
        '
        Me.IntervalLabel.AutoSize = True
        Me.IntervalLabel.Location = New System.Drawing.Point(12, 292)
        Me.IntervalLabel.Name = "Label5"
        Me.IntervalLabel.Size = New System.Drawing.Size(69, 13)
        Me.IntervalLabel.TabIndex = 13
        Me.IntervalLabel.Text = "Service Delay"
        '
        'FooterLabel
        '
        Me.FooterLabel.AutoSize = True
        Me.FooterLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FooterLabel.Location = New System.Drawing.Point(11, 317)
        Me.FooterLabel.Name = "Label6"
        Me.FooterLabel.Size = New System.Drawing.Size(296, 13)
        Me.FooterLabel.TabIndex = 14
        Me.FooterLabel.Text = "(Wait time in seconds between checking for available jobs)"
        '
        'ScheduledJobsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 478)
        Me.Controls.Add(Me.FooterLabel)
        Me.Controls.Add(Me.IntervalLabel)
        Me.Controls.Add(Me.IntervalUpDown)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.SelectPathButton)
        Me.Controls.Add(Me.PathTextBox)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.JobList)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.BrowseButton)
        Me.Controls.Add(Me.MessageValue)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.StatusValue)
        Me.Controls.Add(Me.StatusLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "SCCM Migration Utility - Document Directory Manager"
        CType(Me.JobsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntervalUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents JobsDataSet As MigrateUtility.AMDBv3DataSet
    Friend WithEvents JobsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JobsTableAdapter As MigrateUtility.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents StatusValue As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents MessageValue As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents JobList As System.Windows.Forms.ListBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SelectPathButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents IntervalUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents IntervalLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label

End Class
