Partial Class SettingsForm2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm2))
        Me.SaveButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.SettingsGroup = New System.Windows.Forms.GroupBox
        Me.ValueHintLabel = New System.Windows.Forms.Label
        Me.ToggleHintLabel = New System.Windows.Forms.Label
        Me.OptionFourCheck = New System.Windows.Forms.CheckBox
        Me.OptionThreeCheck = New System.Windows.Forms.CheckBox
        Me.VolumeLabel = New System.Windows.Forms.Label
        Me.MaxLabel = New System.Windows.Forms.Label
        Me.MinLabel = New System.Windows.Forms.Label
        Me.VolumeTrackBar = New System.Windows.Forms.TrackBar
        Me.MasterToggleLabel = New System.Windows.Forms.Label
        Me.ReminderLabel = New System.Windows.Forms.Label
        Me.WarningLabel = New System.Windows.Forms.Label
        Me.OptionTwoCheck = New System.Windows.Forms.CheckBox
        Me.OptionOneCheck = New System.Windows.Forms.CheckBox
        Me.TimeLabel = New System.Windows.Forms.Label
        Me.TimePicker = New System.Windows.Forms.DateTimePicker
        Me.MasterCheck = New System.Windows.Forms.CheckBox
        Me.SettingsGroup.SuspendLayout()
        CType(Me.VolumeTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(202, 380)
        Me.SaveButton.Name = "btn_saveSett"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 61
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(121, 380)
        Me.CancelButton.Name = "btn_cancel"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 62
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.ValueHintLabel)
        Me.SettingsGroup.Controls.Add(Me.ToggleHintLabel)
        Me.SettingsGroup.Controls.Add(Me.OptionFourCheck)
        Me.SettingsGroup.Controls.Add(Me.OptionThreeCheck)
        Me.SettingsGroup.Controls.Add(Me.VolumeLabel)
        Me.SettingsGroup.Controls.Add(Me.MaxLabel)
        Me.SettingsGroup.Controls.Add(Me.MinLabel)
        Me.SettingsGroup.Controls.Add(Me.VolumeTrackBar)
        Me.SettingsGroup.Controls.Add(Me.MasterToggleLabel)
        Me.SettingsGroup.Controls.Add(Me.ReminderLabel)
        Me.SettingsGroup.Controls.Add(Me.WarningLabel)
        Me.SettingsGroup.Controls.Add(Me.OptionTwoCheck)
        Me.SettingsGroup.Controls.Add(Me.OptionOneCheck)
        Me.SettingsGroup.Controls.Add(Me.TimeLabel)
        Me.SettingsGroup.Controls.Add(Me.TimePicker)
        Me.SettingsGroup.Controls.Add(Me.MasterCheck)
        Me.SettingsGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsGroup.Location = New System.Drawing.Point(13, 13)
        Me.SettingsGroup.Name = "GroupBox1"
        Me.SettingsGroup.Size = New System.Drawing.Size(264, 361)
        Me.SettingsGroup.TabIndex = 63
        Me.SettingsGroup.TabStop = False
        Me.SettingsGroup.Text = "Auto Delete Settings"
        '
        'ValueHintLabel
        '
        Me.ValueHintLabel.AutoSize = True
        Me.ValueHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueHintLabel.Location = New System.Drawing.Point(31, 208)
        Me.ValueHintLabel.MaximumSize = New System.Drawing.Size(200, 0)
        Me.ValueHintLabel.Name = "Label5"
        Me.ValueHintLabel.Size = New System.Drawing.Size(189, 26)
        Me.ValueHintLabel.TabIndex = 76
        Me.ValueHintLabel.Text = "When delete, delete all files too from archive destination"
        '
        'ToggleHintLabel
        '
        Me.ToggleHintLabel.AutoSize = True
        Me.ToggleHintLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleHintLabel.Location = New System.Drawing.Point(31, 173)
        Me.ToggleHintLabel.MaximumSize = New System.Drawing.Size(200, 0)
        Me.ToggleHintLabel.Name = "Label4"
        Me.ToggleHintLabel.Size = New System.Drawing.Size(167, 26)
        Me.ToggleHintLabel.TabIndex = 75
        Me.ToggleHintLabel.Text = "Only for Files that have have been Updated"
        '
        'OptionFourCheck
        '
        Me.OptionFourCheck.AutoSize = True
        Me.OptionFourCheck.Location = New System.Drawing.Point(10, 208)
        Me.OptionFourCheck.Name = "chkbx_DelUpdated"
        Me.OptionFourCheck.Size = New System.Drawing.Size(15, 14)
        Me.OptionFourCheck.TabIndex = 74
        Me.OptionFourCheck.UseVisualStyleBackColor = True
        '
        'OptionThreeCheck
        '
        Me.OptionThreeCheck.AutoSize = True
        Me.OptionThreeCheck.Location = New System.Drawing.Point(10, 173)
        Me.OptionThreeCheck.Name = "chkbx_DelTwthEnd"
        Me.OptionThreeCheck.Size = New System.Drawing.Size(15, 14)
        Me.OptionThreeCheck.TabIndex = 73
        Me.OptionThreeCheck.UseVisualStyleBackColor = True
        '
        'VolumeLabel
        '
        Me.VolumeLabel.AutoSize = True
        Me.VolumeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolumeLabel.Location = New System.Drawing.Point(10, 258)
        Me.VolumeLabel.Name = "Label3"
        Me.VolumeLabel.Size = New System.Drawing.Size(52, 13)
        Me.VolumeLabel.TabIndex = 72
        Me.VolumeLabel.Text = "Priority "
        '
        'MaxLabel
        '
        Me.MaxLabel.AutoSize = True
        Me.MaxLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxLabel.Location = New System.Drawing.Point(206, 290)
        Me.MaxLabel.Name = "Label2"
        Me.MaxLabel.Size = New System.Drawing.Size(27, 13)
        Me.MaxLabel.TabIndex = 71
        Me.MaxLabel.Text = "High"
        '
        'MinLabel
        '
        Me.MinLabel.AutoSize = True
        Me.MinLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinLabel.Location = New System.Drawing.Point(74, 292)
        Me.MinLabel.Name = "Label1"
        Me.MinLabel.Size = New System.Drawing.Size(24, 13)
        Me.MinLabel.TabIndex = 70
        Me.MinLabel.Text = "Low"
        '
        'VolumeTrackBar
        '
        Me.VolumeTrackBar.Location = New System.Drawing.Point(74, 258)
        Me.VolumeTrackBar.Maximum = 100
        Me.VolumeTrackBar.Name = "TrackBar1"
        Me.VolumeTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.VolumeTrackBar.Size = New System.Drawing.Size(159, 45)
        Me.VolumeTrackBar.TabIndex = 69
        Me.VolumeTrackBar.TickFrequency = 10
        '
        'MasterToggleLabel
        '
        Me.MasterToggleLabel.AutoSize = True
        Me.MasterToggleLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterToggleLabel.Location = New System.Drawing.Point(34, 31)
        Me.MasterToggleLabel.Name = "Label_time"
        Me.MasterToggleLabel.Size = New System.Drawing.Size(46, 13)
        Me.MasterToggleLabel.TabIndex = 68
        Me.MasterToggleLabel.Text = "At Time:"
        '
        'ReminderLabel
        '
        Me.ReminderLabel.AutoSize = True
        Me.ReminderLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReminderLabel.Location = New System.Drawing.Point(31, 103)
        Me.ReminderLabel.Name = "Label10"
        Me.ReminderLabel.Size = New System.Drawing.Size(117, 13)
        Me.ReminderLabel.TabIndex = 67
        Me.ReminderLabel.Text = "Delete Archive Queue"
        '
        'WarningLabel
        '
        Me.WarningLabel.AutoSize = True
        Me.WarningLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WarningLabel.Location = New System.Drawing.Point(31, 138)
        Me.WarningLabel.MaximumSize = New System.Drawing.Size(200, 0)
        Me.WarningLabel.Name = "Label9"
        Me.WarningLabel.Size = New System.Drawing.Size(184, 26)
        Me.WarningLabel.TabIndex = 66
        Me.WarningLabel.Text = "Delete Archive Queue Completed History"
        '
        'OptionTwoCheck
        '
        Me.OptionTwoCheck.AutoSize = True
        Me.OptionTwoCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionTwoCheck.Location = New System.Drawing.Point(10, 138)
        Me.OptionTwoCheck.MaximumSize = New System.Drawing.Size(200, 0)
        Me.OptionTwoCheck.Name = "chkbx_DelArQCmplt"
        Me.OptionTwoCheck.Size = New System.Drawing.Size(15, 14)
        Me.OptionTwoCheck.TabIndex = 65
        Me.OptionTwoCheck.UseVisualStyleBackColor = True
        '
        'OptionOneCheck
        '
        Me.OptionOneCheck.AutoSize = True
        Me.OptionOneCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionOneCheck.Location = New System.Drawing.Point(10, 103)
        Me.OptionOneCheck.Name = "chkbx_DelArQ"
        Me.OptionOneCheck.Size = New System.Drawing.Size(15, 14)
        Me.OptionOneCheck.TabIndex = 64
        Me.OptionOneCheck.UseVisualStyleBackColor = True
        '
        'TimeLabel
        '
        Me.TimeLabel.AutoSize = True
        Me.TimeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLabel.Location = New System.Drawing.Point(10, 60)
        Me.TimeLabel.Name = "Label_Del"
        Me.TimeLabel.Size = New System.Drawing.Size(97, 13)
        Me.TimeLabel.TabIndex = 63
        Me.TimeLabel.Text = "Delete Archives"
        '
        'TimePicker
        '
        Me.TimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicker.Location = New System.Drawing.Point(113, 57)
        Me.TimePicker.Name = "DateTimePicker"
        Me.TimePicker.ShowUpDown = True
        Me.TimePicker.Size = New System.Drawing.Size(110, 20)
        Me.TimePicker.TabIndex = 62
        '
        'MasterCheck
        '
        Me.MasterCheck.AutoSize = True
        Me.MasterCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterCheck.Location = New System.Drawing.Point(10, 31)
        Me.MasterCheck.Name = "chkbx_Del"
        Me.MasterCheck.Size = New System.Drawing.Size(15, 14)
        Me.MasterCheck.TabIndex = 61
        Me.MasterCheck.UseVisualStyleBackColor = True
        '
        'SettingsForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 415)
        Me.Controls.Add(Me.SettingsGroup)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AUTODELETE_SETTINGS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advanced Settings"
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        CType(Me.VolumeTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReminderLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents OptionFourCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionThreeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionTwoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionOneCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MasterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MasterToggleLabel As System.Windows.Forms.Label
    Friend WithEvents VolumeLabel As System.Windows.Forms.Label
    Friend WithEvents MaxLabel As System.Windows.Forms.Label
    Friend WithEvents MinLabel As System.Windows.Forms.Label
    Friend WithEvents VolumeTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents ValueHintLabel As System.Windows.Forms.Label
    Friend WithEvents ToggleHintLabel As System.Windows.Forms.Label
End Class
