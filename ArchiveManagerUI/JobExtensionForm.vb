''' <summary>
''' Edits the stored extension list for one owner. On load it reads the connection string from the
''' registry, falling back to a default, and lists only the rows whose owner column equals Owner,
''' with their check states. Add and Remove change only the on-screen list. Save replaces that
''' owner's stored rows with the list inside one transaction, so Owner must be set before the form
''' loads.
''' </summary>
Public Class JobExtensionForm
    Public Options As JobEditForm
    Public Owner As String = ""

    Private Sub JobExtensionForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Text & Decryptor.rx & Owner

        ' The default is used both when the registry value is missing and when GetValue yields
        ' Nothing.
        Dim connectionString As String = If(My.Computer.Registry.GetValue(Decryptor.rz, Decryptor.ᠾᙂ, Decryptor.sc), Decryptor.sc)

        JobExtInstTableAdapter.Connection.ConnectionString = connectionString
        JobExtInstTableAdapter.Fill(AmdbDataSet.JOBEXTINST)

        For Each row As DataRow In AmdbDataSet.JOBEXTINST.Rows()
            If row(Decryptor.se).Equals(Owner) Then
                ' The stored flag is parsed as a Boolean string, so any value other than "True" or
                ' "False" throws and stops the load.
                ExtensionList.Items.Add(row(Decryptor.sg), Boolean.Parse(row(Decryptor.sh)))
            End If
        Next
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Close()
    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If ItemTextBox.Text <> "" Then
            ' IndexOf returns 0 only for a leading dot, so ".pdf" passes while "pdf" or "a.pdf"
            ' shows the warning.
            If ItemTextBox.Text.IndexOf(".") <> 0 Then
                MessageBox.Show(Decryptor.sj, Decryptor.sl, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim i As Integer
                Dim found As Boolean = False

                For i = 0 To ExtensionList.Items.Count - 1
                    ' Matching ignores case, and new items are stored lowercased, so "PDF" and
                    ' "pdf" count as one entry.
                    If ItemTextBox.Text.ToLower = ExtensionList.Items(i).ToString.ToLower Then
                        found = True
                    End If
                Next
                If found = True Then
                    MessageBox.Show(Decryptor.sn, Decryptor.ᠠᙂ, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ExtensionList.Items.Add(ItemTextBox.Text.ToLower, NewItemChecked.Checked)
                End If
            End If
        End If
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        If ExtensionList.SelectedItem IsNot Nothing Then
            ExtensionList.Items.Remove(ExtensionList.SelectedItem)
        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Using scope As New Transactions.TransactionScope
            For Each row As DataRow In AmdbDataSet.JOBEXTINST.Rows()
                If row(Decryptor.ᠢᙂ).Equals(Owner) Then
                    row.Delete()
                End If
            Next

            ' Deletions are written before the inserts, so the stored list is replaced rather than
            ' merged; if the second Update fails, the transaction keeps this owner's stored rows.
            JobExtInstTableAdapter.Update(AmdbDataSet.JOBEXTINST)
            AmdbDataSet.JOBEXTINST.AcceptChanges()

            Dim i As Integer

            For i = 0 To ExtensionList.Items.Count - 1
                Dim row As DataRow = AmdbDataSet.JOBEXTINST.NewRow()

                row(Decryptor.ᠤᙂ) = Owner
                row(Decryptor.ᠦᙂ) = ExtensionList.Items(i).ToString
                row(Decryptor.ᠨᙂ) = ExtensionList.GetItemCheckState(i)

                AmdbDataSet.JOBEXTINST.Rows.Add(row)
                row.EndEdit()
            Next

            JobExtInstTableAdapter.Update(AmdbDataSet.JOBEXTINST)
            AmdbDataSet.JOBEXTINST.AcceptChanges()
            ' Without Complete, disposing the scope rolls back both updates.
            scope.Complete()
        End Using

        ' This is reached only after the commit; an exception in either Update skips the message
        ' and leaves the form open.
        MessageBox.Show(Decryptor.ᠪᙂ, Decryptor.ᠬᙂ, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Close()
    End Sub
End Class
