<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm3))
        Me.SettingsGroup = New System.Windows.Forms.GroupBox()
        Me.DatabaseLabel = New System.Windows.Forms.Label()
        Me.DatabaseTextBox = New System.Windows.Forms.TextBox()
        Me.AuthModeList = New System.Windows.Forms.ListBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.ServerTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.UserNameLabel = New System.Windows.Forms.Label()
        Me.AuthModeLabel = New System.Windows.Forms.Label()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.ServerLabel = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SettingsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.DatabaseLabel)
        Me.SettingsGroup.Controls.Add(Me.DatabaseTextBox)
        Me.SettingsGroup.Controls.Add(Me.AuthModeList)
        Me.SettingsGroup.Controls.Add(Me.PasswordTextBox)
        Me.SettingsGroup.Controls.Add(Me.UserNameTextBox)
        Me.SettingsGroup.Controls.Add(Me.PortTextBox)
        Me.SettingsGroup.Controls.Add(Me.ServerTextBox)
        Me.SettingsGroup.Controls.Add(Me.PasswordLabel)
        Me.SettingsGroup.Controls.Add(Me.UserNameLabel)
        Me.SettingsGroup.Controls.Add(Me.AuthModeLabel)
        Me.SettingsGroup.Controls.Add(Me.PortLabel)
        Me.SettingsGroup.Controls.Add(Me.ServerLabel)
        Me.SettingsGroup.Font = New System.Drawing.Font(Decryptor.អᙈ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsGroup.Location = New System.Drawing.Point(13, 13)
        Me.SettingsGroup.Name = Decryptor.ឤᙈ
        Me.SettingsGroup.Size = New System.Drawing.Size(283, 234)
        Me.SettingsGroup.TabIndex = 0
        Me.SettingsGroup.TabStop = False
        Me.SettingsGroup.Text = Decryptor.ឦᙈ
        '
        'DatabaseLabel
        '
        Me.DatabaseLabel.AutoSize = True
        Me.DatabaseLabel.Font = New System.Drawing.Font(Decryptor.ឨᙈ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseLabel.Location = New System.Drawing.Point(7, 90)
        Me.DatabaseLabel.Name = Decryptor.ឪᙈ
        Me.DatabaseLabel.Size = New System.Drawing.Size(71, 13)
        Me.DatabaseLabel.TabIndex = 16
        Me.DatabaseLabel.Text = Decryptor.ឬᙈ
        '
        'DatabaseTextBox
        '
        Me.DatabaseTextBox.Font = New System.Drawing.Font(Decryptor.ឮᙈ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatabaseTextBox.Location = New System.Drawing.Point(124, 84)
        Me.DatabaseTextBox.Name = Decryptor.ឰᙈ
        Me.DatabaseTextBox.Size = New System.Drawing.Size(153, 20)
        Me.DatabaseTextBox.TabIndex = 3
        '
        'AuthModeList
        '
        Me.AuthModeList.Font = New System.Drawing.Font(Decryptor.ឲᙈ, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthModeList.FormattingEnabled = True
        Me.AuthModeList.Items.AddRange(New Object() {Decryptor.ayq, Decryptor.ays})
        Me.AuthModeList.Location = New System.Drawing.Point(124, 117)
        Me.AuthModeList.Name = Decryptor.ayu
        Me.AuthModeList.Size = New System.Drawing.Size(120, 30)
        Me.AuthModeList.TabIndex = 4
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.Enabled = False
        Me.PasswordTextBox.Font = New System.Drawing.Font(Decryptor.ayw, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.Location = New System.Drawing.Point(124, 198)
        Me.PasswordTextBox.Name = Decryptor.ayy
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(153, 20)
        Me.PasswordTextBox.TabIndex = 6
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.Enabled = False
        Me.UserNameTextBox.Font = New System.Drawing.Font(Decryptor.aza, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameTextBox.Location = New System.Drawing.Point(124, 166)
        Me.UserNameTextBox.Name = Decryptor.azc
        Me.UserNameTextBox.Size = New System.Drawing.Size(153, 20)
        Me.UserNameTextBox.TabIndex = 5
        '
        'PortTextBox
        '
        Me.PortTextBox.Font = New System.Drawing.Font(Decryptor.aze, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortTextBox.Location = New System.Drawing.Point(124, 57)
        Me.PortTextBox.Name = Decryptor.azg
        Me.PortTextBox.Size = New System.Drawing.Size(153, 20)
        Me.PortTextBox.TabIndex = 2
        '
        'ServerTextBox
        '
        Me.ServerTextBox.Font = New System.Drawing.Font(Decryptor.azi, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerTextBox.Location = New System.Drawing.Point(124, 25)
        Me.ServerTextBox.Name = Decryptor.azj
        Me.ServerTextBox.Size = New System.Drawing.Size(153, 20)
        Me.ServerTextBox.TabIndex = 1
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Font = New System.Drawing.Font(Decryptor.azl, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.Location = New System.Drawing.Point(6, 201)
        Me.PasswordLabel.Name = Decryptor.azn
        Me.PasswordLabel.Size = New System.Drawing.Size(62, 13)
        Me.PasswordLabel.TabIndex = 9
        Me.PasswordLabel.Text = Decryptor.azp
        '
        'UserNameLabel
        '
        Me.UserNameLabel.AutoSize = True
        Me.UserNameLabel.Font = New System.Drawing.Font(Decryptor.azr, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLabel.Location = New System.Drawing.Point(6, 169)
        Me.UserNameLabel.Name = Decryptor.azt
        Me.UserNameLabel.Size = New System.Drawing.Size(64, 13)
        Me.UserNameLabel.TabIndex = 8
        Me.UserNameLabel.Text = Decryptor.azv
        '
        'AuthModeLabel
        '
        Me.AuthModeLabel.AutoSize = True
        Me.AuthModeLabel.Font = New System.Drawing.Font(Decryptor.azx, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuthModeLabel.Location = New System.Drawing.Point(6, 117)
        Me.AuthModeLabel.Name = Decryptor.azz
        Me.AuthModeLabel.Size = New System.Drawing.Size(111, 13)
        Me.AuthModeLabel.TabIndex = 7
        Me.AuthModeLabel.Text = Decryptor.bab
        '
        'PortLabel
        '
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Font = New System.Drawing.Font(Decryptor.bad, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortLabel.Location = New System.Drawing.Point(6, 60)
        Me.PortLabel.Name = Decryptor.baf
        Me.PortLabel.Size = New System.Drawing.Size(35, 13)
        Me.PortLabel.TabIndex = 6
        Me.PortLabel.Text = Decryptor.bah
        '
        'ServerLabel
        '
        Me.ServerLabel.AutoSize = True
        Me.ServerLabel.Font = New System.Drawing.Font(Decryptor.baj, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerLabel.Location = New System.Drawing.Point(6, 28)
        Me.ServerLabel.Name = Decryptor.bak
        Me.ServerLabel.Size = New System.Drawing.Size(112, 13)
        Me.ServerLabel.TabIndex = 5
        Me.ServerLabel.Text = Decryptor.bam
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(221, 253)
        Me.SaveButton.Name = Decryptor.bao
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 7
        Me.SaveButton.Text = Decryptor.baq
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(137, 253)
        Me.CancelButton.Name = Decryptor.bas
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 8
        Me.CancelButton.Text = Decryptor.bau
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SettingsForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(308, 282)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.SettingsGroup)
        Me.Icon = CType(resources.GetObject(Decryptor.baw), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = Decryptor.bay
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Decryptor.ᠾᙈ
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents AuthModeLabel As System.Windows.Forms.Label
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents AuthModeList As System.Windows.Forms.ListBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents DatabaseLabel As System.Windows.Forms.Label
    Friend WithEvents DatabaseTextBox As System.Windows.Forms.TextBox
End Class
