<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm4))
        Me.GroupBoxStatus = New System.Windows.Forms.GroupBox
        Me.LabelStatus = New System.Windows.Forms.Label
        Me.TextBoxStatus = New System.Windows.Forms.TextBox
        Me.LabelLicenseKey = New System.Windows.Forms.Label
        Me.LabelRegisteredTo = New System.Windows.Forms.Label
        Me.TextBoxLicenseKey = New System.Windows.Forms.TextBox
        Me.TextBoxRegisteredTo = New System.Windows.Forms.TextBox
        Me.GroupBoxActivation = New System.Windows.Forms.GroupBox
        Me.ButtonActivate = New System.Windows.Forms.Button
        Me.LabelKey = New System.Windows.Forms.Label
        Me.TextBoxName = New System.Windows.Forms.TextBox
        Me.LabelName = New System.Windows.Forms.Label
        Me.TextBoxKey = New System.Windows.Forms.TextBox
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.GroupBoxStatus.SuspendLayout()
        Me.GroupBoxActivation.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxStatus
        '
        Me.GroupBoxStatus.Controls.Add(Me.LabelStatus)
        Me.GroupBoxStatus.Controls.Add(Me.TextBoxStatus)
        Me.GroupBoxStatus.Controls.Add(Me.LabelLicenseKey)
        Me.GroupBoxStatus.Controls.Add(Me.LabelRegisteredTo)
        Me.GroupBoxStatus.Controls.Add(Me.TextBoxLicenseKey)
        Me.GroupBoxStatus.Controls.Add(Me.TextBoxRegisteredTo)
        Me.GroupBoxStatus.Font = New System.Drawing.Font(Decryptor.ᡖᙇ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxStatus.Location = New System.Drawing.Point(13, 13)
        Me.GroupBoxStatus.Name = Decryptor.ᡀᙇ
        Me.GroupBoxStatus.Size = New System.Drawing.Size(327, 164)
        Me.GroupBoxStatus.TabIndex = 0
        Me.GroupBoxStatus.TabStop = False
        Me.GroupBoxStatus.Text = Decryptor.ᡚᙇ
        '
        'LabelStatus
        '
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Font = New System.Drawing.Font(Decryptor.ᡙᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatus.Location = New System.Drawing.Point(19, 64)
        Me.LabelStatus.Name = Decryptor.ᡞᙇ
        Me.LabelStatus.Size = New System.Drawing.Size(42, 13)
        Me.LabelStatus.TabIndex = 4
        Me.LabelStatus.Text = Decryptor.ᡠᙇ
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Enabled = False
        Me.TextBoxStatus.Font = New System.Drawing.Font(Decryptor.ᡢᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStatus.Location = New System.Drawing.Point(19, 80)
        Me.TextBoxStatus.Name = Decryptor.ᡤᙇ
        Me.TextBoxStatus.Size = New System.Drawing.Size(204, 20)
        Me.TextBoxStatus.TabIndex = 3
        '
        'LabelLicenseKey
        '
        Me.LabelLicenseKey.AutoSize = True
        Me.LabelLicenseKey.Font = New System.Drawing.Font(Decryptor.ᡦᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLicenseKey.Location = New System.Drawing.Point(19, 103)
        Me.LabelLicenseKey.Name = Decryptor.ᡨᙇ
        Me.LabelLicenseKey.Size = New System.Drawing.Size(32, 13)
        Me.LabelLicenseKey.TabIndex = 2
        Me.LabelLicenseKey.Text = Decryptor.ᡪᙇ
        '
        'LabelRegisteredTo
        '
        Me.LabelRegisteredTo.AutoSize = True
        Me.LabelRegisteredTo.Font = New System.Drawing.Font(Decryptor.ᡬᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRegisteredTo.Location = New System.Drawing.Point(19, 25)
        Me.LabelRegisteredTo.Name = Decryptor.ᡮᙇ
        Me.LabelRegisteredTo.Size = New System.Drawing.Size(35, 13)
        Me.LabelRegisteredTo.TabIndex = 1
        Me.LabelRegisteredTo.Text = Decryptor.ᡰᙇ
        '
        'TextBoxLicenseKey
        '
        Me.TextBoxLicenseKey.Enabled = False
        Me.TextBoxLicenseKey.Font = New System.Drawing.Font(Decryptor.ᡲᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLicenseKey.Location = New System.Drawing.Point(19, 119)
        Me.TextBoxLicenseKey.Name = Decryptor.ᢂᙇ
        Me.TextBoxLicenseKey.Size = New System.Drawing.Size(286, 20)
        Me.TextBoxLicenseKey.TabIndex = 1
        '
        'TextBoxRegisteredTo
        '
        Me.TextBoxRegisteredTo.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRegisteredTo.Enabled = False
        Me.TextBoxRegisteredTo.Font = New System.Drawing.Font(Decryptor.ᢄᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRegisteredTo.Location = New System.Drawing.Point(19, 41)
        Me.TextBoxRegisteredTo.Name = Decryptor.avu
        Me.TextBoxRegisteredTo.Size = New System.Drawing.Size(204, 20)
        Me.TextBoxRegisteredTo.TabIndex = 0
        '
        'GroupBoxActivation
        '
        Me.GroupBoxActivation.Controls.Add(Me.ButtonActivate)
        Me.GroupBoxActivation.Controls.Add(Me.LabelKey)
        Me.GroupBoxActivation.Controls.Add(Me.TextBoxName)
        Me.GroupBoxActivation.Controls.Add(Me.LabelName)
        Me.GroupBoxActivation.Controls.Add(Me.TextBoxKey)
        Me.GroupBoxActivation.Font = New System.Drawing.Font(Decryptor.ᢈᙇ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxActivation.Location = New System.Drawing.Point(13, 183)
        Me.GroupBoxActivation.Name = Decryptor.ᢊᙇ
        Me.GroupBoxActivation.Size = New System.Drawing.Size(327, 158)
        Me.GroupBoxActivation.TabIndex = 1
        Me.GroupBoxActivation.TabStop = False
        Me.GroupBoxActivation.Text = Decryptor.ᢘᙇ
        '
        'ButtonActivate
        '
        Me.ButtonActivate.Font = New System.Drawing.Font(Decryptor.ᢎᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonActivate.Location = New System.Drawing.Point(19, 117)
        Me.ButtonActivate.Name = Decryptor.ᢾᙇ
        Me.ButtonActivate.Size = New System.Drawing.Size(141, 23)
        Me.ButtonActivate.TabIndex = 4
        Me.ButtonActivate.Text = Decryptor.ᢒᙇ
        Me.ButtonActivate.UseVisualStyleBackColor = True
        '
        'LabelKey
        '
        Me.LabelKey.AutoSize = True
        Me.LabelKey.Font = New System.Drawing.Font(Decryptor.ᢔᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKey.Location = New System.Drawing.Point(19, 66)
        Me.LabelKey.Name = Decryptor.ᢖᙇ
        Me.LabelKey.Size = New System.Drawing.Size(32, 13)
        Me.LabelKey.TabIndex = 2
        Me.LabelKey.Text = Decryptor.ᢀᙇ
        '
        'TextBoxName
        '
        Me.TextBoxName.Font = New System.Drawing.Font(Decryptor.ᢚᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxName.Location = New System.Drawing.Point(19, 43)
        Me.TextBoxName.Name = Decryptor.ᢙᙇ
        Me.TextBoxName.Size = New System.Drawing.Size(204, 20)
        Me.TextBoxName.TabIndex = 1
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Font = New System.Drawing.Font(Decryptor.ᢞᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName.Location = New System.Drawing.Point(19, 27)
        Me.LabelName.Name = Decryptor.ᢠᙇ
        Me.LabelName.Size = New System.Drawing.Size(35, 13)
        Me.LabelName.TabIndex = 0
        Me.LabelName.Text = Decryptor.ᢢᙇ
        '
        'TextBoxKey
        '
        Me.TextBoxKey.Font = New System.Drawing.Font(Decryptor.ᢤᙇ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKey.Location = New System.Drawing.Point(19, 82)
        Me.TextBoxKey.Name = Decryptor.ᢦᙇ
        Me.TextBoxKey.Size = New System.Drawing.Size(286, 20)
        Me.TextBoxKey.TabIndex = 3
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(265, 360)
        Me.ButtonClose.Name = Decryptor.ᢨᙇ
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = Decryptor.ᢪᙇ
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'SettingsForm4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 395)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.GroupBoxActivation)
        Me.Controls.Add(Me.GroupBoxStatus)
        Me.Icon = CType(resources.GetObject(Decryptor.avy), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = Decryptor.awa
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Decryptor.ᢰᙇ
        Me.GroupBoxStatus.ResumeLayout(False)
        Me.GroupBoxStatus.PerformLayout()
        Me.GroupBoxActivation.ResumeLayout(False)
        Me.GroupBoxActivation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxStatus As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLicenseKey As System.Windows.Forms.Label
    Friend WithEvents LabelRegisteredTo As System.Windows.Forms.Label
    Friend WithEvents TextBoxLicenseKey As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRegisteredTo As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxActivation As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonActivate As System.Windows.Forms.Button
    Friend WithEvents TextBoxKey As System.Windows.Forms.TextBox
    Friend WithEvents LabelKey As System.Windows.Forms.Label
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
