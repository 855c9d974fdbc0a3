' Collects service logon credentials for the installer and accepts them only after several checks.
' OkButton_Click requires all four boxes to be filled and the two passwords to match, then
' impersonates the account through Impersonator and, while impersonating, tries to overwrite a
' text file in the system directory. Only when both the logon and the write succeed does it copy
' the user name, domain and password into OwnerInstaller and close with DialogResult OK, which the
' installer's BeforeInstall handler checks before switching the service to that account.
' OwnerInstaller must be set before the dialog is shown.
Imports System.IO

Public Class LoginForm
    Public OwnerInstaller As AppServiceInstaller

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' Every box is checked before any message appears, so one message covers any number of
        ' empty fields.
        Dim Valid As Boolean = True

        'Validate Fields and look for nothings
        If UserNameBox.Text = "" Then
            Valid = False
        End If
        If DomainBox.Text = "" Then
            Valid = False
        End If
        If PasswordBox.Text = "" Then
            Valid = False
        End If
        If ConfirmPasswordBox.Text = "" Then
            Valid = False
        End If

        If Valid = False Then
            MessageBox.Show("Please enter details into all the fields.", "OOPS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        'Validate Passwords match
        If PasswordBox.Text <> ConfirmPasswordBox.Text Then
            MessageBox.Show("The passwords entered do not match", "Password Mismatch", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        'At this point, both passwords match, and fields are filled in.


        'validate against the account
        Dim impersonation As New Impersonator
        Dim serviceuserisvalid As Boolean = False
        Dim SUIV2 As Boolean = False
        If impersonation.TryImpersonate(UserNameBox.Text, DomainBox.Text, PasswordBox.Text) Then
            serviceuserisvalid = True

            Try
                ' This runs while impersonating, so it tests the supplied account's own permission
                ' to write in the system directory; False as the second argument overwrites any
                ' existing file.
                Dim writer As New System.IO.StreamWriter(System.Environment.SystemDirectory & "\AMServiceUsername.txt", False)
                writer.WriteLine("AMS")
                writer.Close()
                SUIV2 = True
            Catch exp As System.Exception
                SUIV2 = False
            End Try

            ' Reached whether or not the write succeeded, because any exception from the write is
            ' caught just above.
            impersonation.EndImpersonation()


        Else
            'cant login with supplied credentials. account is not valid.
            serviceuserisvalid = False
        End If


        If serviceuserisvalid = False Then
            MessageBox.Show("The account details supplied could not be authenticated", "Account Verification Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If SUIV2 = False Then
            MessageBox.Show("Please edit the account privileges on the Archive Manager service and set Archive Manager to run under the Network Service account to grant temporary write permissions", "Set Service Onetime login", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        'pass the account details to the installer
        OwnerInstaller.UserName = UserNameBox.Text
        OwnerInstaller.Domain = DomainBox.Text
        OwnerInstaller.Password = PasswordBox.Text

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel makes the installer skip its credential block, leaving the NetworkService account set
    ''' in InitializeComponent.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
