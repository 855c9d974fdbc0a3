' Shows install progress by copying the InstallTask instance's public fields on each timer tick,
' and closes itself once the task reports it is no longer running.
Partial Public Class ProgressForm
    Public installer As New InstallTask()

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf ProgressForm_Load
    End Sub

    Private Sub time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles time.Tick
        lblStatus.Text = installer.strState
        pbarInstalling.Value = installer.nProgress

        If installer.bRunning = False Then
            Me.Close()
        End If
    End Sub

End Class
