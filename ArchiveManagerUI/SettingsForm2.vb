''' <summary>
''' A settings dialog that reads seven rows of the SETTINGS table in the dataset of a JobManagerForm
''' into check boxes, a time picker and a track bar, and writes them back when Save is clicked. Data
''' must be assigned before the form is shown, because Load reads through it at once. Each row is
''' located by one key constant and its value column is named by a matching constant.
''' enable_disable_chkb links the boxes in a chain, so each box is only enabled when the one before
''' it is on.
''' </summary>
Public Class SettingsForm2

    Public Data As JobManagerForm

    Private Sub SettingsForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim DRSETTINGS As DataRow

        ' Rows.Find returns Nothing when no row has the key, so every key row must already exist.
        ' The stored value must also convert to Boolean.
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_AutDl)
        MasterCheck.Checked = DRSETTINGS(gSt_AutDl_val)

        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_DelArQ)
        OptionOneCheck.Checked = DRSETTINGS(gSt_DelArQ_val)

        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_DelArCmpQ)
        OptionTwoCheck.Checked = DRSETTINGS(gSt_DelArCmpQ_val)

        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_TwthEnd)
        OptionThreeCheck.Checked = DRSETTINGS(gSt_TwthEnd_val)

        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_DelUpdt)
        OptionFourCheck.Checked = DRSETTINGS(gSt_DelUpdt_val)

        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_AutDlTim)
        ' The stored value must be a date inside the picker's MinDate to MaxDate range, or the
        ' assignment throws.
        TimePicker.Value = DRSETTINGS(gSt_AutDlTim_val)

        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_AutDlPri)
        ' The track bar throws ArgumentOutOfRangeException if the stored number is outside its
        ' Minimum to Maximum range.
        VolumeTrackBar.Value = DRSETTINGS(gSt_AutDlPri_val)

        ' Setting Checked above already raises the CheckedChanged handlers, but only for values
        ' that actually change. This final call makes the enabled states right even when every box
        ' kept its default.
        enable_disable_chkb()

    End Sub

    Private Sub MasterCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If MasterCheck.Checked = True Then

            TimePicker.Enabled = True

        Else

            TimePicker.Enabled = False

        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        Dim DRSETTINGS As DataRow

        '****************************************************************
        '**********     DELETE  ARCHIVES  ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_AutDl)
        ' EndEdit ends any pending edit, and Update then writes the changed row to the database.
        ' AcceptChanges marks the rows unchanged so the next Update does not send this row again.
        ' Each setting is committed on its own, so if a later Update fails, the earlier settings
        ' stay saved.
        DRSETTINGS.Item(gSt_AutDl_val) = MasterCheck.Checked
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        '****************************************************************
        '**********     delete archive queue list   ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_DelArQ)
        ' Disabled boxes keep their Checked value, and that value is still saved here.
        DRSETTINGS.Item(gSt_DelArQ_val) = OptionOneCheck.Checked
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        '****************************************************************
        '**********     delete all files in archive dest too  ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_TwthEnd)
        DRSETTINGS.Item(gSt_TwthEnd_val) = OptionThreeCheck.Checked
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        '****************************************************************
        '**********     delete only updated   ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_DelUpdt)
        DRSETTINGS.Item(gSt_DelUpdt_val) = OptionFourCheck.Checked
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        '****************************************************************
        '**********     delete archive queue list - completed history   ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_DelArCmpQ)
        DRSETTINGS.Item(gSt_DelArCmpQ_val) = OptionTwoCheck.Checked
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        '****************************************************************
        '**********     set time   ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_AutDlTim)
        DRSETTINGS.Item(gSt_AutDlTim_val) = TimePicker.Value
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        '****************************************************************
        '**********     AUTO DELETE PRIORITY   ***************
        DRSETTINGS = Data.JobsDataSet.SETTINGS.Rows.Find(gSt_AutDlPri)
        DRSETTINGS.Item(gSt_AutDlPri_val) = VolumeTrackBar.Value
        DRSETTINGS.EndEdit()

        Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
        Data.JobsDataSet.SETTINGS.AcceptChanges()

        ' The message is only reached after all seven rows have been written without an exception.
        MessageBox.Show("Settings Updated Succesfully", "Settings Updated", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Close()

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        ' Cancel closes the form without touching the dataset, so any changes made in the controls
        ' are dropped.
        Me.Close()

    End Sub

    ''' <summary>
    ''' This method rebuilds every Enabled flag from the current check states. Example: if Master
    ''' and One are on and Two is off, then Two is enabled while Three and Four are disabled.
    ''' </summary>
    Private Sub enable_disable_chkb()
        'enable disable check boxes

        If MasterCheck.Checked = False Then

            OptionFourCheck.Enabled = False
            OptionOneCheck.Enabled = False
            OptionTwoCheck.Enabled = False
            OptionThreeCheck.Enabled = False
            TimePicker.Enabled = False

        Else
            TimePicker.Enabled = True

            OptionOneCheck.Enabled = True

            If OptionOneCheck.Checked = True Then
                OptionTwoCheck.Enabled = True
            Else
                OptionTwoCheck.Enabled = False
            End If

            ' Two can stay checked after One is cleared and Two is disabled. Testing Enabled stops
            ' that leftover check from enabling Three.
            If OptionTwoCheck.Checked.Equals(True) And OptionTwoCheck.Enabled.Equals(True) Then
                OptionThreeCheck.Enabled = True
            Else
                OptionThreeCheck.Enabled = False
            End If

            If OptionThreeCheck.Checked.Equals(True) And OptionThreeCheck.Enabled.Equals(True) Then
                OptionFourCheck.Enabled = True
            Else
                OptionFourCheck.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Each box's CheckedChanged handler reruns the whole chain, so a change early in the chain
    ''' also updates every box after it.
    ''' </summary>
    Private Sub OptionThreeCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionThreeCheck.CheckedChanged
        enable_disable_chkb()

    End Sub

    Private Sub MasterCheck_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MasterCheck.CheckedChanged
        enable_disable_chkb()
    End Sub

    Private Sub OptionOneCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionOneCheck.CheckedChanged
        enable_disable_chkb()
    End Sub

    Private Sub OptionTwoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionTwoCheck.CheckedChanged
        enable_disable_chkb()
    End Sub

    Private Sub OptionFourCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionFourCheck.CheckedChanged
        enable_disable_chkb()
    End Sub
End Class
