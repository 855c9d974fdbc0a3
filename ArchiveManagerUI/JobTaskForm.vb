''' <summary>
''' Lets the user edit the pre-job and post-job task lists of scheduled jobs in two grids, and
''' writes them back to storage only on Save. Load fills the two task tables of the data set held by
''' the Data form, copies their rows into the grids and lists each scheduled job name. The add and
''' remove buttons change only the grids. Save empties both stored tables and re-inserts every grid
''' row. Data must be set before the form loads, since Load reads it at once.
''' </summary>
Public Class JobTaskForm
    Public Data As JobManagerForm
    Private Sub JobTaskForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim preRow As DataRow
        Dim postRow As DataRow
        Dim jobRow As DataRow
        If Data.JobsDataSet.JOBS_SCHEDULED.Rows.Count = 0 Then
            ' With no scheduled job the form warns and closes before any table is filled or any
            ' list item is selected.
            MessageBox.Show(Decryptor.NoScheduledJobsMessage, Decryptor.NoScheduledJobsCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
        Else
            ' Both task tables are filled first, because the grids are then copied from them row
            ' by row.
            Data.PostJobTasksAdapter.Fill(Data.JobsDataSet.TASKS_POSTJOB)
            Data.PreJobTasksAdapter.Fill(Data.JobsDataSet.TASKS_PREJOB)
            For Each preRow In Data.JobsDataSet.TASKS_PREJOB.Rows
                ' Each grid row gets three stored fields plus a fixed text in its second cell;
                ' Save reads the fields back from grid cells, so the cell order here and in Save
                ' must agree.
                Me.PreJobGrid.Rows.Add(preRow(Decryptor.PreJobLoadField1), Decryptor.PreJobLoadText, preRow(Decryptor.PreJobLoadField2), preRow(Decryptor.PreJobLoadField3))
            Next
            For Each postRow In Data.JobsDataSet.TASKS_POSTJOB.Rows
                Me.PostJobGrid.Rows.Add(postRow(Decryptor.PostJobLoadField1), Decryptor.PostJobLoadText, postRow(Decryptor.PostJobLoadField2), postRow(Decryptor.PostJobLoadField3))
            Next
            For Each jobRow In Data.JobsDataSet.JOBS_SCHEDULED.Rows
                Me.JobsListBox.Items.Add(jobRow(Decryptor.JobNameField))
            Next
            ' Selecting index 0 throws unless TypeListBox holds an item; JobsListBox has one item
            ' per scheduled row, and the check above ensures at least one.
            Me.TypeListBox.SetSelected(0, True)
            Me.JobsListBox.SetSelected(0, True)
        End If
    End Sub

    Private Sub RemovePreJobButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemovePreJobButton.Click
        ' Only the first selected row is removed, and only from the grid; storage keeps it until
        ' Save rewrites the table.
        If PreJobGrid.SelectedRows.Count > 0 Then PreJobGrid.Rows.Remove(PreJobGrid.SelectedRows(0))
    End Sub

    Private Sub RemovePostJobButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemovePostJobButton.Click
        If PostJobGrid.SelectedRows.Count > 0 Then PostJobGrid.Rows.Remove(PostJobGrid.SelectedRows(0))
    End Sub

    Private Sub AddRowButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddRowButton.Click
        Dim preGridRow As DataGridViewRow
        Dim postGridRow As DataGridViewRow
        Dim rejected As Boolean = False
        ' An empty value does nothing, with no message, and a type matching neither the pre-job
        ' nor the post-job type also adds nothing.
        If ValueTextBox.Text <> "" Then
            If TypeListBox.SelectedItem = Decryptor.PreJobType Then
                For Each preGridRow In PreJobGrid.Rows
                    If preGridRow.Cells(Decryptor.PreJobMatchCell).Value = JobsListBox.SelectedItem Then
                        MessageBox.Show(Decryptor.PreJobMatchMessage, Decryptor.PreJobMatchCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Else
                        rejected = True
                    End If
                Next
                If rejected = True Then
                    MessageBox.Show(Decryptor.PreJobRejectedMessage, Decryptor.PreJobRejectedCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ElseIf rejected = False Then
                    ' The new row takes the selected job name, a fixed text, the enabled flag and
                    ' the value, in the four-cell order Load uses.
                    PreJobGrid.Rows.Add(JobsListBox.SelectedItem, Decryptor.PreJobNewRowText, EnabledCheckBox.Checked, ValueTextBox.Text)
                End If
            ElseIf TypeListBox.SelectedItem = Decryptor.PostJobType Then
                For Each postGridRow In PostJobGrid.Rows
                    If postGridRow.Cells(Decryptor.PostJobMatchCell).Value = JobsListBox.SelectedItem Then
                        MessageBox.Show(Decryptor.PostJobMatchMessage, Decryptor.PostJobMatchCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Else
                        rejected = True
                    End If
                Next
                If rejected = True Then
                    MessageBox.Show(Decryptor.PostJobRejectedMessage, Decryptor.PostJobRejectedCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ElseIf rejected = False Then
                    PostJobGrid.Rows.Add(JobsListBox.SelectedItem, Decryptor.PostJobNewRowText, EnabledCheckBox.Checked, ValueTextBox.Text)
                End If
            End If
        End If
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Closing drops any grid edits, since only Save writes to storage.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save replaces both stored tables with the grid contents, deleting every stored row before
    ''' inserting the grid rows. All four Updates run in one transaction, so if one throws, the
    ''' stored rows stay as they were.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim taskRow As DataRow
        Dim preGridRow As DataGridViewRow
        Dim postGridRow As DataGridViewRow
        Using scope As New Transactions.TransactionScope
            For Each taskRow In Data.JobsDataSet.TASKS_PREJOB.Rows
                ' Rows loaded by Fill are Unchanged, so Delete only marks them Deleted and leaves
                ' them in Rows during this loop; the Update below then sends one delete per row.
                taskRow.Delete()
                taskRow.EndEdit()
            Next
            Data.PreJobTasksAdapter.Update(Data.JobsDataSet.TASKS_PREJOB)
            ' AcceptChanges drops the rows marked Deleted, leaving the table empty for the inserts
            ' further down.
            Data.JobsDataSet.TASKS_PREJOB.AcceptChanges()
            For Each taskRow In Data.JobsDataSet.TASKS_POSTJOB.Rows
                taskRow.Delete()
                taskRow.EndEdit()
            Next
            Data.PostJobTasksAdapter.Update(Data.JobsDataSet.TASKS_POSTJOB)
            Data.JobsDataSet.TASKS_POSTJOB.AcceptChanges()
            ' Each grid row becomes a new Added row, so the following Update sends one insert per
            ' grid row; an empty grid leaves the stored table empty.
            For Each preGridRow In Me.PreJobGrid.Rows
                taskRow = Data.JobsDataSet.TASKS_PREJOB.NewRow
                taskRow(Decryptor.PreJobSaveField1) = preGridRow.Cells(Decryptor.PreJobSaveCell1).Value
                taskRow(Decryptor.PreJobSaveField2) = preGridRow.Cells(Decryptor.PreJobSaveCell2).Value
                taskRow(Decryptor.PreJobSaveField3) = preGridRow.Cells(Decryptor.PreJobSaveCell3).Value
                taskRow.EndEdit()
                Data.JobsDataSet.TASKS_PREJOB.Rows.Add(taskRow)
            Next
            Data.PreJobTasksAdapter.Update(Data.JobsDataSet.TASKS_PREJOB)
            Data.JobsDataSet.TASKS_PREJOB.AcceptChanges()
            For Each postGridRow In Me.PostJobGrid.Rows
                taskRow = Data.JobsDataSet.TASKS_POSTJOB.NewRow
                taskRow(Decryptor.PostJobSaveField1) = postGridRow.Cells(Decryptor.PostJobSaveCell1).Value
                taskRow(Decryptor.PostJobSaveField2) = postGridRow.Cells(Decryptor.PostJobSaveCell2).Value
                taskRow(Decryptor.PostJobSaveField3) = postGridRow.Cells(Decryptor.PostJobSaveCell3).Value
                taskRow.EndEdit()
                Data.JobsDataSet.TASKS_POSTJOB.Rows.Add(taskRow)
            Next
            Data.PostJobTasksAdapter.Update(Data.JobsDataSet.TASKS_POSTJOB)
            Data.JobsDataSet.TASKS_POSTJOB.AcceptChanges()
            ' Complete is reached only if every Update returned without throwing; an exception
            ' leaves the Using block early, skipping the message and Close, so the form stays
            ' open.
            scope.Complete()
        End Using
        MessageBox.Show(Decryptor.SavedMessage, Decryptor.SavedCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

End Class
