''' <summary>
''' Lets the user view the current registration and activate a license by entering a name and key.
''' The key is decrypted with TripleDesCipher and split on "/" into fields: a fixed marker, the
''' registered name, a concurrent-job count and a number compared with Store.CutoffTicks. A valid
''' key and name are written to SETTINGS rows and saved through Store.SettingsAdapter.
''' ValidateLicense then re-reads the stored key to set Store.ConcurrentJobs, and the display boxes
''' are refreshed.
''' </summary>
Public Class SettingsForm4

#Region "Variables"
    ''' <summary>
    ''' Supplies the dataset, adapter, CutoffTicks and ConcurrentJobs; Load dereferences it, so it
    ''' must be assigned before the form is shown.
    ''' </summary>
    Public Store As JobManagerForm
#End Region

#Region "Handles"

    Private Sub SettingsForm4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᢲᙇ)
        TextBoxRegisteredTo.Text = CStr(row.Item(Decryptor.ᣂᙇ))
        ' Status text is set only for counts 0 and 1; any other count leaves the box unchanged.
        If (Store.ConcurrentJobs = 0) Then
            TextBoxStatus.Text = Decryptor.ᣄᙇ

        ElseIf (Store.ConcurrentJobs = 1) Then
            TextBoxStatus.Text = Decryptor.ᣆᙇ
        End If

        row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᣈᙇ)
        TextBoxLicenseKey.Text = CStr(row.Item(Decryptor.ᣊᙇ))
    End Sub

    Private Sub ButtonActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonActivate.Click
        ' With either box empty the click does nothing.
        If (TextBoxName.Text <> "") And (TextBoxKey.Text <> "") Then
            Try

                ' 0 means the key was rejected, 1 means it is below the cutoff and nothing was
                ' saved, and 2 means it was saved.
                Select Case ActivateLicense()

                    Case 0
                        MessageBox.Show(Decryptor.ᣘᙇ, Decryptor.ᣎᙇ, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    Case 1
                        MessageBox.Show(Decryptor.awb, Decryptor.ᣒᙇ, MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    Case 2
                        MessageBox.Show(Decryptor.ᣔᙇ, Decryptor.ᣖᙇ, MessageBoxButtons.OK, MessageBoxIcon.Information)

                End Select

            Catch ex As Exception
                ' Also reached when the decrypted key has fewer than four "/"-separated fields,
                ' because indexing parts then throws.
                MessageBox.Show(Decryptor.ᣀᙇ, Decryptor.ᣚᙇ, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
#End Region

#Region "Functions"

    Private Function ActivateLicense() As Integer
        Dim cipher As New TripleDesCipher
        Dim parts() As String

        Dim decrypted As String = cipher.Decrypt(TextBoxKey.Text)

        parts = decrypted.Split("/"c)

        ' Field 0 must equal a fixed marker and field 1 must equal the typed name exactly.
        If (parts(0).ToString <> Decryptor.ᣙᙇ) Then
            Return 0
        ElseIf (TextBoxName.Text.ToString <> parts(1).ToString) Then
            Return 0
        Else
            ' For example, with CutoffTicks 500, a field 3 of 400 returns 1 before any row is
            ' edited.
            If CDbl(parts(3)) < Store.CutoffTicks Then
                Return 1
            Else

                Dim row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᣞᙇ)
                row.Item(Decryptor.ᣠᙇ) = TextBoxKey.Text
                row.EndEdit()
                ' Each edit is saved and accepted on its own, so the second Update sends only the
                ' name change.
                Store.SettingsAdapter.Update(Store.JobsDataSet.SETTINGS)
                Store.JobsDataSet.SETTINGS.AcceptChanges()

                row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᣢᙇ)
                row.Item(Decryptor.ᣤᙇ) = TextBoxName.Text
                row.EndEdit()
                Store.SettingsAdapter.Update(Store.JobsDataSet.SETTINGS)
                Store.JobsDataSet.SETTINGS.AcceptChanges()
                ' Its return value is ignored; it is called to set Store.ConcurrentJobs, which the
                ' status check below reads.
                ValidateLicense()

                row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᣦᙇ)
                TextBoxRegisteredTo.Text = CStr(row.Item(Decryptor.ᣨᙇ))
                If (Store.ConcurrentJobs = 0) Then
                    TextBoxStatus.Text = Decryptor.ᣪᙇ

                ElseIf (Store.ConcurrentJobs = 1) Then
                    TextBoxStatus.Text = Decryptor.ᣬᙇ
                End If

                row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᣮᙇ)
                TextBoxLicenseKey.Text = CStr(row.Item(Decryptor.ᣰᙇ))

                Return 2
            End If
        End If
    End Function

    ''' <summary>
    ''' Runs the same checks as ActivateLicense, but against the stored key and name.
    ''' </summary>
    Private Function ValidateLicense() As Integer
        Dim cipher As New TripleDesCipher
        Dim parts() As String

        Dim decrypted As String = cipher.Decrypt(CStr(Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᣲᙇ).Item(Decryptor.ᤂᙇ)))

        parts = decrypted.Split("/"c)

        Dim row = Store.JobsDataSet.SETTINGS.Rows.Find(Decryptor.ᤄᙇ)

        If (parts(0).ToString <> Decryptor.ᤆᙇ) Then
            Return 0
        ElseIf (row.Item(Decryptor.ᤈᙇ).ToString <> parts(1).ToString) Then
            Return 0
        Else
            ' Set before the cutoff test, so a key below the cutoff still updates the count; CInt
            ' throws on a non-numeric field.
            Store.ConcurrentJobs = CInt(parts(2))
            If CDbl(parts(3)) < Store.CutoffTicks Then
                Return 1
            Else
                Return 2
            End If

        End If
    End Function

#End Region

End Class
