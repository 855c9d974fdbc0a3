''' <summary>
''' Lets the user view and edit six rows of the SETTINGS table in the caller's JobsDataSet, each
''' found by its key. The caller must assign Data before the form loads, because Load reads it at
''' once. Load copies each row's VALUE into a control, and Save writes the controls back, sends each
''' row to the database through Data.SettingsAdapter, then closes. AuthModeList shows the
''' DELETE_SCANS value as "No" or "Yes" and enables UserNameTextBox and PasswordTextBox only for
''' "Yes".
''' </summary>
Public Class SettingsForm3
    Public Data As JobManagerForm
    Private Sub SettingsForm3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each key must exist as a row, because Find returns Nothing for a missing key and the
        ' next line would then throw.
        Dim row = Data.JobsDataSet.SETTINGS.Rows.Find("ATTACHED_DOCS")
        ServerTextBox.Text = row.Item("VALUE")

        row = Data.JobsDataSet.SETTINGS.Rows.Find("BASE_NO_ATT")
        PortTextBox.Text = row.Item("VALUE")

        row = Data.JobsDataSet.SETTINGS.Rows.Find("SCAN_OUTBOX_PATH")
        UserNameTextBox.Text = row.Item("VALUE")


        row = Data.JobsDataSet.SETTINGS.Rows.Find("MAX_PIC_COUNTER")
        PasswordTextBox.Text = row.Item("VALUE")


        row = Data.JobsDataSet.SETTINGS.Rows.Find("MATURITY_MONTHS")
        DatabaseTextBox.Text = row.Item("VALUE")

        row = Data.JobsDataSet.SETTINGS.Rows.Find("DELETE_SCANS")
        ' A value of 0 shows "No" and disables the two boxes; any other value, such as 1, shows
        ' "Yes".
        If row.Item("VALUE") = 0 Then
            AuthModeList.SelectedItem = "No"
            UserNameTextBox.Enabled = False
            PasswordTextBox.Enabled = False
        Else
            AuthModeList.SelectedItem = "Yes"
            UserNameTextBox.Enabled = True
            PasswordTextBox.Enabled = True
        End If


    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the same enable rule as Load whenever the user changes the choice.
    ''' </summary>
    Private Sub AuthModeList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AuthModeList.SelectedIndexChanged
        If AuthModeList.SelectedItem = "No" Then
            UserNameTextBox.Enabled = False
            PasswordTextBox.Enabled = False
        Else
            UserNameTextBox.Enabled = True
            PasswordTextBox.Enabled = True
        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim row = Data.JobsDataSet.SETTINGS.Rows.Find("ATTACHED_DOCS")
        row("VALUE") = ServerTextBox.Text
        row.EndEdit()
        ' Update sends only rows whose state is changed, and AcceptChanges then marks them
        ' unchanged, so each later Update sends just the row edited since. If an Update throws,
        ' the settings before it are already saved and the ones after it are not.
        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        row = Data.JobsDataSet.SETTINGS.Rows.Find("BASE_NO_ATT")
        row("VALUE") = PortTextBox.Text
        row.EndEdit()
        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        row = Data.JobsDataSet.SETTINGS.Rows.Find("SCAN_OUTBOX_PATH")
        row("VALUE") = UserNameTextBox.Text
        row.EndEdit()
        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        row = Data.JobsDataSet.SETTINGS.Rows.Find("MAX_PIC_COUNTER")
        row("VALUE") = PasswordTextBox.Text
        row.EndEdit()
        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        row = Data.JobsDataSet.SETTINGS.Rows.Find("MATURITY_MONTHS")
        row("VALUE") = DatabaseTextBox.Text
        row.EndEdit()
        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        row = Data.JobsDataSet.SETTINGS.Rows.Find("DELETE_SCANS")

        ' Stores 0 or 1, matching the test in Load.
        If AuthModeList.SelectedItem = "No" Then
            row("VALUE") = 0
        Else
            row("VALUE") = 1
        End If

        row.EndEdit()
        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        MessageBox.Show("The new values are saved. If you change EXTERNAL scanning application settings then you need to restart application to use them.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Close()

    End Sub


End Class
