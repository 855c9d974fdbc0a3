<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ArchiveJobForm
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
        Me.components = New System.ComponentModel.Container
        Me.ArchiveDataSet = New Archive_Manager_Service.AMDBv3DataSet
        Me.ExclusionsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXCLUSIONSTableAdapter
        Me.ExtensionsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXTENSIONSTableAdapter
        Me.JobExtInstAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter
        Me.RunningJobsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_RUNNINGTableAdapter
        Me.ScheduledJobsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
        Me.SettingsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.SETTINGSTableAdapter
        Me.PostJobTasksAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_POSTJOBTableAdapter
        Me.PreJobTasksAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_PREJOBTableAdapter
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ArchiveDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ArchiveDataSet
        '
        Me.ArchiveDataSet.DataSetName = "AMDBv3DataSet"
        Me.ArchiveDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExclusionsAdapter
        '
        Me.ExclusionsAdapter.ClearBeforeFill = True
        '
        'ExtensionsAdapter
        '
        Me.ExtensionsAdapter.ClearBeforeFill = True
        '
        'JobExtInstAdapter
        '
        Me.JobExtInstAdapter.ClearBeforeFill = True
        '
        'RunningJobsAdapter
        '
        Me.RunningJobsAdapter.ClearBeforeFill = True
        '
        'ScheduledJobsAdapter
        '
        Me.ScheduledJobsAdapter.ClearBeforeFill = True
        '
        'SettingsAdapter
        '
        Me.SettingsAdapter.ClearBeforeFill = True
        '
        'PostJobTasksAdapter
        '
        Me.PostJobTasksAdapter.ClearBeforeFill = True
        '
        'PreJobTasksAdapter
        '
        Me.PreJobTasksAdapter.ClearBeforeFill = True
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 5000
        '
        'ArchiveJobForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "Form1"
        Me.Text = "AMService"
        CType(Me.ArchiveDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ArchiveDataSet As Archive_Manager_Service.AMDBv3DataSet
    Friend WithEvents ExclusionsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXCLUSIONSTableAdapter
    Friend WithEvents ExtensionsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXTENSIONSTableAdapter
    Friend WithEvents JobExtInstAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter
    Friend WithEvents RunningJobsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_RUNNINGTableAdapter
    Friend WithEvents ScheduledJobsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
    Friend WithEvents SettingsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.SETTINGSTableAdapter
    Friend WithEvents PostJobTasksAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_POSTJOBTableAdapter
    Friend WithEvents PreJobTasksAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_PREJOBTableAdapter
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
End Class
