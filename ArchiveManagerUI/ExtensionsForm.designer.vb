<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtensionsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtensionsForm))
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.InputTextBox = New System.Windows.Forms.TextBox()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.NewItemCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExtensionsList = New System.Windows.Forms.CheckedListBox()
        Me.SuspendLayout()
        '
        'RemoveButton
        '
        Me.RemoveButton.Location = New System.Drawing.Point(505, 297)
        Me.RemoveButton.Name = "Button1"
        Me.RemoveButton.Size = New System.Drawing.Size(135, 23)
        Me.RemoveButton.TabIndex = 1
        Me.RemoveButton.Text = "Remove"
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(12, 297)
        Me.AddButton.Name = "Button2"
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 2
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'InputTextBox
        '
        Me.InputTextBox.Location = New System.Drawing.Point(93, 299)
        Me.InputTextBox.Name = "txtAdd"
        Me.InputTextBox.Size = New System.Drawing.Size(166, 20)
        Me.InputTextBox.TabIndex = 3
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(565, 359)
        Me.SaveButton.Name = "btnR"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(484, 359)
        Me.CloseButton.Name = "btnA"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 5
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'NewItemCheckBox
        '
        Me.NewItemCheckBox.AutoSize = True
        Me.NewItemCheckBox.Checked = True
        Me.NewItemCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NewItemCheckBox.Location = New System.Drawing.Point(265, 302)
        Me.NewItemCheckBox.Name = "chkEn"
        Me.NewItemCheckBox.Size = New System.Drawing.Size(65, 17)
        Me.NewItemCheckBox.TabIndex = 6
        Me.NewItemCheckBox.Text = "Enabled"
        Me.NewItemCheckBox.UseVisualStyleBackColor = True
        '
        'ExtensionsList
        '
        Me.ExtensionsList.FormattingEnabled = True
        Me.ExtensionsList.Location = New System.Drawing.Point(13, 13)
        Me.ExtensionsList.MultiColumn = True
        Me.ExtensionsList.Name = "lbEx"
        Me.ExtensionsList.Size = New System.Drawing.Size(627, 274)
        Me.ExtensionsList.TabIndex = 7
        '
        'ExtensionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 394)
        Me.Controls.Add(Me.ExtensionsList)
        Me.Controls.Add(Me.NewItemCheckBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.InputTextBox)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.RemoveButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Ext_Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Extension trigger settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents NewItemCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ExtensionsList As System.Windows.Forms.CheckedListBox
End Class
