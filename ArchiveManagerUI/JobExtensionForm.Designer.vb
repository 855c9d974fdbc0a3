<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobExtensionForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobExtensionForm))
        Me.NewItemChecked = New System.Windows.Forms.CheckBox()
        Me.ItemTextBox = New System.Windows.Forms.TextBox()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.RemoveButton = New System.Windows.Forms.Button()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ExtensionList = New System.Windows.Forms.CheckedListBox()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.AmdbDataSet = New Archive_Manager_UI.AMDBv3DataSet()
        Me.JobExtInstTableAdapter = New Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter()
        CType(Me.AmdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NewItemChecked
        '
        Me.NewItemChecked.AutoSize = True
        Me.NewItemChecked.Checked = True
        Me.NewItemChecked.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NewItemChecked.Location = New System.Drawing.Point(121, 223)
        Me.NewItemChecked.Name = Decryptor.qj
        Me.NewItemChecked.Size = New System.Drawing.Size(15, 14)
        Me.NewItemChecked.TabIndex = 27
        Me.NewItemChecked.UseVisualStyleBackColor = True
        '
        'ItemTextBox
        '
        Me.ItemTextBox.Location = New System.Drawing.Point(15, 221)
        Me.ItemTextBox.Name = Decryptor.ql
        Me.ItemTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ItemTextBox.TabIndex = 26
        '
        'AddButton
        '
        Me.AddButton.Font = New System.Drawing.Font(Decryptor.qn, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(142, 219)
        Me.AddButton.Name = Decryptor.qp
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 25
        Me.AddButton.Text = Decryptor.qr
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'RemoveButton
        '
        Me.RemoveButton.Font = New System.Drawing.Font(Decryptor.qt, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveButton.Location = New System.Drawing.Point(253, 219)
        Me.RemoveButton.Name = Decryptor.qv
        Me.RemoveButton.Size = New System.Drawing.Size(156, 23)
        Me.RemoveButton.TabIndex = 24
        Me.RemoveButton.Text = Decryptor.qx
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Font = New System.Drawing.Font(Decryptor.qz, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.Location = New System.Drawing.Point(12, 9)
        Me.TitleLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.TitleLabel.Name = Decryptor.rc
        Me.TitleLabel.Size = New System.Drawing.Size(348, 52)
        Me.TitleLabel.TabIndex = 23
        Me.TitleLabel.Text = resources.GetString(Decryptor.re)
        '
        'ExtensionList
        '
        Me.ExtensionList.Font = New System.Drawing.Font(Decryptor.rg, 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtensionList.FormattingEnabled = True
        Me.ExtensionList.Location = New System.Drawing.Point(11, 74)
        Me.ExtensionList.Name = Decryptor.ri
        Me.ExtensionList.Size = New System.Drawing.Size(398, 139)
        Me.ExtensionList.TabIndex = 22
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(325, 262)
        Me.CancelButton.Name = Decryptor.rk
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 28
        Me.CancelButton.Text = Decryptor.rl
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(200, 262)
        Me.SaveButton.Name = Decryptor.rn
        Me.SaveButton.Size = New System.Drawing.Size(119, 23)
        Me.SaveButton.TabIndex = 29
        Me.SaveButton.Text = Decryptor.rp
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'AmdbDataSet
        '
        Me.AmdbDataSet.DataSetName = Decryptor.rr
        Me.AmdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'JobExtInstTableAdapter
        '
        Me.JobExtInstTableAdapter.ClearBeforeFill = True
        '
        'JobExtensionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 306)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.NewItemChecked)
        Me.Controls.Add(Me.ItemTextBox)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.RemoveButton)
        Me.Controls.Add(Me.TitleLabel)
        Me.Controls.Add(Me.ExtensionList)
        Me.Name = Decryptor.rt
        Me.Text = Decryptor.rv
        CType(Me.AmdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NewItemChecked As System.Windows.Forms.CheckBox
    Friend WithEvents ItemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ExtensionList As System.Windows.Forms.CheckedListBox
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents AmdbDataSet As Archive_Manager_UI.AMDBv3DataSet
    Friend WithEvents JobExtInstTableAdapter As Archive_Manager_UI.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter
End Class
