<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisclaimerForm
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DisclaimerForm))
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.ContinueButton = New System.Windows.Forms.Button()
        Me.FirstCheck = New System.Windows.Forms.CheckBox()
        Me.SecondCheck = New System.Windows.Forms.CheckBox()
        Me.ThirdCheck = New System.Windows.Forms.CheckBox()
        Me.FourthCheck = New System.Windows.Forms.CheckBox()
        Me.FirstCheckLabel = New System.Windows.Forms.Label()
        Me.SecondCheckLabel = New System.Windows.Forms.Label()
        Me.ThirdCheckLabel = New System.Windows.Forms.Label()
        Me.FourthCheckLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(13, 13)
        Me.DescriptionLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.DescriptionLabel.Name = "Label1"
        Me.DescriptionLabel.Size = New System.Drawing.Size(298, 39)
        Me.DescriptionLabel.TabIndex = 0
        Me.DescriptionLabel.Text = "In order to use Archive Manager UI, you need to modify some system preferences.  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Click 'Yes' if ou"& _
            "have a User Account or if you want to change these settings twime to twime."
        '
        'ContinueButton
        '
        Me.ContinueButton.Enabled = False
        Me.ContinueButton.Location = New System.Drawing.Point(37, 271)
        Me.ContinueButton.Name = "Yes"
        Me.ContinueButton.Size = New System.Drawing.Size(184, 23)
        Me.ContinueButton.TabIndex = 1
        Me.ContinueButton.Text = "Yes"
        Me.ContinueButton.UseVisualStyleBackColor = True
        '
        'FirstCheck
        '
        Me.FirstCheck.AutoSize = True
        Me.FirstCheck.Location = New System.Drawing.Point(13, 85)
        Me.FirstCheck.MaximumSize = New System.Drawing.Size(300, 0)
        Me.FirstCheck.Name = "UnCheck"
        Me.FirstCheck.Size = New System.Drawing.Size(15, 14)
        Me.FirstCheck.TabIndex = 2
        Me.FirstCheck.UseVisualStyleBackColor = True
        '
        'SecondCheck
        '
        Me.SecondCheck.AutoSize = True
        Me.SecondCheck.Location = New System.Drawing.Point(13, 120)
        Me.SecondCheck.Name = "Check"
        Me.SecondCheck.Size = New System.Drawing.Size(15, 14)
        Me.SecondCheck.TabIndex = 3
        Me.SecondCheck.UseVisualStyleBackColor = True
        '
        'ThirdCheck
        '
        Me.ThirdCheck.AutoSize = True
        Me.ThirdCheck.Location = New System.Drawing.Point(13, 168)
        Me.ThirdCheck.Name = "CheckLabel"
        Me.ThirdCheck.Size = New System.Drawing.Size(15, 14)
        Me.ThirdCheck.TabIndex = 4
        Me.ThirdCheck.UseVisualStyleBackColor = True
        '
        'FourthCheck
        '
        Me.FourthCheck.AutoSize = True
        Me.FourthCheck.Location = New System.Drawing.Point(13, 216)
        Me.FourthCheck.Name = "UncheckLabel"
        Me.FourthCheck.Size = New System.Drawing.Size(15, 14)
        Me.FourthCheck.TabIndex = 5
        Me.FourthCheck.UseVisualStyleBackColor = True
        '
        'FirstCheckLabel
        '
        Me.FirstCheckLabel.AutoSize = True
        Me.FirstCheckLabel.Location = New System.Drawing.Point(34, 85)
        Me.FirstCheckLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.FirstCheckLabel.Name = "C2"
        Me.FirstCheckLabel.Size = New System.Drawing.Size(300, 26)
        Me.FirstCheckLabel.TabIndex = 6
        Me.FirstCheckLabel.Text = "If you don't change this setting each time you start a Windows session, leave the " & _
            "empty."
        '
        'SecondCheckLabel
        '
        Me.SecondCheckLabel.AutoSize = True
        Me.SecondCheckLabel.Location = New System.Drawing.Point(34, 120)
        Me.SecondCheckLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.SecondCheckLabel.Name = "U2"
        Me.SecondCheckLabel.Size = New System.Drawing.Size(291, 39)
        Me.SecondCheckLabel.TabIndex = 7
        Me.SecondCheckLabel.Text = "Disable AutoPlay on all drives.  To disable AutoPlay, click the AutoPlay check bo" & _
            "x to uncheck."
        '
        'ThirdCheckLabel
        '
        Me.ThirdCheckLabel.AutoSize = True
        Me.ThirdCheckLabel.Location = New System.Drawing.Point(34, 168)
        Me.ThirdCheckLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.ThirdCheckLabel.Name = "Label3"
        Me.ThirdCheckLabel.Size = New System.Drawing.Size(295, 39)
        Me.ThirdCheckLabel.TabIndex = 8
        Me.ThirdCheckLabel.Text = "When you insert media or attach a device, even if AutoPlay isdisabled, AutoStart " & _
            "runs the program you specify."
        '
        'FourthCheckLabel
        '
        Me.FourthCheckLabel.AutoSize = True
        Me.FourthCheckLabel.Location = New System.Drawing.Point(34, 216)
        Me.FourthCheckLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.FourthCheckLabel.Name = "Label4"
        Me.FourthCheckLabel.Size = New System.Drawing.Size(281, 39)
        Me.FourthCheckLabel.TabIndex = 9
        Me.FourthCheckLabel.Text = "To permanently disable AutoStart change the required setting for all users."
        '
        'DisclaimerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 321)
        Me.Controls.Add(Me.FourthCheckLabel)
        Me.Controls.Add(Me.ThirdCheckLabel)
        Me.Controls.Add(Me.SecondCheckLabel)
        Me.Controls.Add(Me.FirstCheckLabel)
        Me.Controls.Add(Me.FourthCheck)
        Me.Controls.Add(Me.ThirdCheck)
        Me.Controls.Add(Me.SecondCheck)
        Me.Controls.Add(Me.FirstCheck)
        Me.Controls.Add(Me.ContinueButton)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Archive Manager - Run the Task Scheduler"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ContinueButton As System.Windows.Forms.Button
    Friend WithEvents FirstCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SecondCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FourthCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FirstCheckLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCheckLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdCheckLabel As System.Windows.Forms.Label
    Friend WithEvents FourthCheckLabel As System.Windows.Forms.Label
End Class
