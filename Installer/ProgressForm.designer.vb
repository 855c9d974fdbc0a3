<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgressForm))
        Me.pbarInstalling = New System.Windows.Forms.ProgressBar()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblPercent = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.time = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'pbarInstalling
        '
        Me.pbarInstalling.Location = New System.Drawing.Point(15, 133)
        Me.pbarInstalling.Maximum = 10
        Me.pbarInstalling.Name = "pbarInstalling"
        Me.pbarInstalling.Size = New System.Drawing.Size(241, 23)
        Me.pbarInstalling.TabIndex = 0
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.Location = New System.Drawing.Point(12, 22)
        Me.lblText.MaximumSize = New System.Drawing.Size(260, 0)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(244, 65)
        Me.lblText.TabIndex = 1
        Me.lblText.Text = "Please wait as the BlendBase database is setup on your computer and the tables ar" & _
            "e created."
        '
        'lblPercent
        '
        Me.lblPercent.AutoSize = True
        Me.lblPercent.Location = New System.Drawing.Point(15, 114)
        Me.lblPercent.Name = "lblPercent"
        Me.lblPercent.Size = New System.Drawing.Size(46, 13)
        Me.lblPercent.TabIndex = 2
        Me.lblPercent.Text = "Progress"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(67, 114)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(24, 13)
        Me.lblStatus.TabIndex = 3
        Me.lblStatus.Text = "Init"
        '
        'frmInstall
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(293, 168)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblPercent)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.pbarInstalling)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInstall"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BlendBase Database Installer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbarInstalling As System.Windows.Forms.ProgressBar
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblPercent As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents time As System.Windows.Forms.Timer

End Class
