''' <summary>
''' Edits the list of file extensions held in the EXTENSIONS table of the dataset on the
''' JobManagerForm passed in Data, so Data must be set before the form loads. Load copies each row
''' into a checked list, where the check mark is the row's enabled flag. Add and Remove change only
''' that list. Save then replaces the whole table with the list's contents inside one transaction.
''' </summary>
Public Class ExtensionsForm

    Public Data As JobManagerForm

    Private Sub ExtensionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each r As DataRow In Data.JobsDataSet.EXTENSIONS.Rows
            ' The enabled value is turned into text and parsed, so a null or non-boolean value
            ' here throws.
            ExtensionsList.Items.Add(r.Item("extension"), Boolean.Parse(CStr(r.Item("enabled"))))
        Next
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        If (ExtensionsList.SelectedItem IsNot Nothing) Then
            ExtensionsList.Items.Remove(ExtensionsList.SelectedItem)
        End If
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If InputTextBox.Text <> "" Then
            ' Only text that starts with a dot is accepted: ".txt" passes, while "txt" and "a.txt"
            ' are rejected.
            If InputTextBox.Text.IndexOf(".") <> 0 Then
                MessageBox.Show(Archive_Manager.MSG_NOT_AN_EXTENSION, Archive_Manager.MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim exist As Boolean = False
                For i As Integer = 0 To ExtensionsList.Items.Count - 1 Step 1
                    ' The comparison ignores case, so ".TXT" counts as a duplicate of ".txt". New
                    ' items are stored in lowercase.
                    If (InputTextBox.Text.ToLower = ExtensionsList.Items.Item(i).ToString.ToLower) Then
                        exist = True
                    End If
                Next
                If exist = True Then
                    MessageBox.Show(Archive_Manager.MSG_EXTENSION_EXISTS, Archive_Manager.MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ExtensionsList.Items.Add(InputTextBox.Text.ToLower, NewItemCheckBox.Checked)
                End If
            End If
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Using scope As New Transactions.TransactionScope
            ' Every stored row is deleted and saved first, and the list is then inserted as new
            ' rows, so items removed from the list disappear from the table.
            For Each r2 As DataRow In Data.JobsDataSet.EXTENSIONS.Rows
                r2.Delete()
                r2.EndEdit()
            Next
            Data.ExtensionsAdapter.Update(Data.JobsDataSet.EXTENSIONS)
            ' AcceptChanges drops the deleted rows, so the table is empty before the inserts.
            Data.JobsDataSet.EXTENSIONS.AcceptChanges()
            For ii As Integer = 0 To ExtensionsList.Items.Count - 1 Step 1
                Dim newEXTRow As DataRow = Data.JobsDataSet.EXTENSIONS.NewRow
                newEXTRow.Item("extension") = ExtensionsList.Items.Item(ii).ToString
                newEXTRow.Item("enabled") = ExtensionsList.GetItemChecked(ii)
                Data.JobsDataSet.EXTENSIONS.Rows.Add(newEXTRow)
                newEXTRow.EndEdit()
            Next
            Data.ExtensionsAdapter.Update(Data.JobsDataSet.EXTENSIONS)
            Data.JobsDataSet.EXTENSIONS.AcceptChanges()
            ' If anything throws before Complete, the scope is disposed uncompleted and its work
            ' is not committed.
            scope.Complete()
        End Using
        MessageBox.Show(Archive_Manager.MSG_SETT_SAVED, Archive_Manager.MSGBOX_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()

    End Sub

End Class
