''' <summary>
''' A button click runs State.Uninstall on a separate thread and starts a timer that copies the
''' shared State's StatusText and Progress into the label and progress bar. The form closes itself
''' once the worker clears KeepOpen. State is the only link between the two threads.
''' </summary>
Public Class UninstallForm

    Public State As New UninstallState()

    Public Sub New()

        InitializeComponent()

        AddHandler ActionButton.Click, AddressOf ActionButton_Click

    End Sub

    Private Sub UninstallForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UpdateTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick

        StatusLabel.Text = State.StatusText
        ' State.Progress runs from 1 to 9, so the bar's range must cover those values.
        ProgressBar.Value = State.Progress

        ' KeepOpen is cleared after both success and failure, so the next tick closes the form
        ' either way.
        If State.KeepOpen = False Then

            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Runs Uninstall on a worker thread and starts the timer, which shows its status and progress.
    ''' </summary>
    Private Sub ActionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim worker As New System.Threading.Thread(AddressOf State.Uninstall)

        worker.Start()

        UpdateTimer.Start()

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        Me.Close()

    End Sub

End Class
