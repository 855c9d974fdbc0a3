<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SettingsGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChoiceList = New System.Windows.Forms.ListBox()
        Me.ValueUpDown = New System.Windows.Forms.NumericUpDown()
        Me.UnitLabel = New System.Windows.Forms.Label()
        Me.ChoiceLabel = New System.Windows.Forms.Label()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.SettingsGroupBox.SuspendLayout()
        CType(Me.ValueUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(156, 210)
        Me.SaveButton.Name = "ᤊᙇ"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 5
        Me.SaveButton.Text = "ᤘᙇ"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(75, 209)
        Me.CloseButton.Name = "ᤎᙇ"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 6
        Me.CloseButton.Text = "awd"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'SettingsGroupBox
        '
        Me.SettingsGroupBox.Controls.Add(Me.ChoiceList)
        Me.SettingsGroupBox.Controls.Add(Me.ValueUpDown)
        Me.SettingsGroupBox.Controls.Add(Me.UnitLabel)
        Me.SettingsGroupBox.Controls.Add(Me.ChoiceLabel)
        Me.SettingsGroupBox.Controls.Add(Me.ValueLabel)
        Me.SettingsGroupBox.Location = New System.Drawing.Point(13, 13)
        Me.SettingsGroupBox.Name = "ᤒᙇ"
        Me.SettingsGroupBox.Size = New System.Drawing.Size(229, 190)
        Me.SettingsGroupBox.TabIndex = 7
        Me.SettingsGroupBox.TabStop = False
        Me.SettingsGroupBox.Text = "ᤔᙇ"
        '
        'ChoiceList
        '
        Me.ChoiceList.FormattingEnabled = True
        Me.ChoiceList.Items.AddRange(New Object() {"ᤖᙇ", "ᤀᙇ"})
        Me.ChoiceList.Location = New System.Drawing.Point(109, 110)
        Me.ChoiceList.Name = "ᤚᙇ"
        Me.ChoiceList.Size = New System.Drawing.Size(89, 30)
        Me.ChoiceList.TabIndex = 9
        '
        'ValueUpDown
        '
        Me.ValueUpDown.Location = New System.Drawing.Point(109, 52)
        Me.ValueUpDown.Name = "ᤙᙇ"
        Me.ValueUpDown.Size = New System.Drawing.Size(42, 20)
        Me.ValueUpDown.TabIndex = 8
        Me.ValueUpDown.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'UnitLabel
        '
        Me.UnitLabel.AutoSize = True
        Me.UnitLabel.Location = New System.Drawing.Point(157, 55)
        Me.UnitLabel.Name = "ᤞᙇ"
        Me.UnitLabel.Size = New System.Drawing.Size(31, 13)
        Me.UnitLabel.TabIndex = 7
        Me.UnitLabel.Text = "awh"
        '
        'ChoiceLabel
        '
        Me.ChoiceLabel.AutoSize = True
        Me.ChoiceLabel.Location = New System.Drawing.Point(8, 110)
        Me.ChoiceLabel.Name = "awj"
        Me.ChoiceLabel.Size = New System.Drawing.Size(77, 13)
        Me.ChoiceLabel.TabIndex = 6
        Me.ChoiceLabel.Text = "awl"
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Location = New System.Drawing.Point(8, 54)
        Me.ValueLabel.Name = "awn"
        Me.ValueLabel.Size = New System.Drawing.Size(91, 13)
        Me.ValueLabel.TabIndex = 5
        Me.ValueLabel.Text = "awp"
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(254, 244)
        Me.Controls.Add(Me.SettingsGroupBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Icon = CType(resources.GetObject("awr"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "awt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "awv"
        Me.SettingsGroupBox.ResumeLayout(False)
        Me.SettingsGroupBox.PerformLayout()
        CType(Me.ValueUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ChoiceList As System.Windows.Forms.ListBox
    Friend WithEvents ValueUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents ChoiceLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
End Class
