''' <summary>
''' Form for editing two rows of the SETTINGS table in the dataset held by the Database form. Load
''' fills ValueUpDown with a number and ChoiceList with an item picked from a Boolean, and Save
''' writes both rows back through SettingsAdapter. Database must be assigned before the form loads.
''' </summary>
Public Class SettingsForm
    Public Database As JobManagerForm

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim trueValue As Boolean = True
        Dim row As DataRow

        ' Rows.Find searches by primary key and returns Nothing when no row matches, so the next
        ' line would then throw.
        row = Database.JobsDataSet.SETTINGS.Rows.Find("awx")
        ValueUpDown.Value = row("awz")

        row = Database.JobsDataSet.SETTINGS.Rows.Find("axb")
        ' Boolean.Parse accepts only "True" or "False" text and throws FormatException on anything
        ' else.
        Dim flag As Boolean = Boolean.Parse(row("axd"))

        If flag = False Then
            ChoiceList.SelectedItem = "axf"
            Return
        End If

        If flag = trueValue Then
            ChoiceList.SelectedItem = "axh"
            Return
        End If

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        Dim row As DataRow

        row = Database.JobsDataSet.SETTINGS.Rows.Find("axj")
        row.Item("ᥘᙇ") = ValueUpDown.Value
        row.EndEdit()
        ' Update runs before AcceptChanges because AcceptChanges clears the row's modified state,
        ' which would leave Update nothing to send.
        Database.SettingsAdapter.Update(Database.JobsDataSet.SETTINGS)
        Database.JobsDataSet.SETTINGS.AcceptChanges()

        row = Database.JobsDataSet.SETTINGS.Rows.Find("axm")

        ' If ChoiceList's item matches neither case, the row keeps its loaded value.
        Select Case ChoiceList.SelectedItem

            Case "axn"
                row.Item("ᥒᙇ") = False

            Case "ᥔᙇ"
                row.Item("ᥖᙇ") = True

        End Select

        row.EndEdit()
        Database.SettingsAdapter.Update(Database.JobsDataSet.SETTINGS)
        Database.JobsDataSet.SETTINGS.AcceptChanges()
        MessageBox.Show("axo", "ᥚᙇ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()

    End Sub

End Class
