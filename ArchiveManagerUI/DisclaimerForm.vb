''' <summary>
''' Keeps the user from reaching the scheduling tab until four acknowledgement checkboxes are
''' ticked. Every checkbox change, and a click on the first box's label, checks the boxes again and
''' enables Continue only when all four are checked. Continue shows MainForm's scheduling tab, hides
''' its options tab and closes this form.
''' </summary>
Public Class DisclaimerForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be assigned by the caller before Continue is clicked, or ContinueButton_Click throws on
    ''' a null reference.
    ''' </summary>
    Public MainForm As JobSettingsForm

	Private Sub FirstCheckLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstCheckLabel.Click
		' "=" binds tighter than And, so only FourthCheck is compared with True; the test is still
		' true only when all four boxes are checked.
		If FirstCheck.Checked And SecondCheck.Checked And ThirdCheck.Checked And FourthCheck.Checked = True Then


			ContinueButton.Enabled = True
		Else

			ContinueButton.Enabled = False
		End If
	End Sub

	Private Sub FirstCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstCheck.CheckedChanged
		If FirstCheck.Checked And SecondCheck.Checked And ThirdCheck.Checked And FourthCheck.Checked = True Then


			ContinueButton.Enabled = True
		Else

			ContinueButton.Enabled = False
		End If
	End Sub

	Private Sub SecondCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondCheck.CheckedChanged
		If FirstCheck.Checked And SecondCheck.Checked And ThirdCheck.Checked And FourthCheck.Checked = True Then


			ContinueButton.Enabled = True
		Else

			ContinueButton.Enabled = False
		End If
	End Sub
	Private Sub ThirdCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdCheck.CheckedChanged
		If FirstCheck.Checked And SecondCheck.Checked And ThirdCheck.Checked And FourthCheck.Checked = True Then


			ContinueButton.Enabled = True
		Else

			ContinueButton.Enabled = False
		End If
	End Sub
	Private Sub FourthCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthCheck.CheckedChanged
		If FirstCheck.Checked And SecondCheck.Checked And ThirdCheck.Checked And FourthCheck.Checked = True Then


			ContinueButton.Enabled = True
		Else

			ContinueButton.Enabled = False
		End If
	End Sub
	Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
		MainForm.SchedulingTab.Show()
		MainForm.OptionsTab.Hide()
		Me.Close()
	End Sub
End Class
