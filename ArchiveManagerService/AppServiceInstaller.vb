Imports System.ComponentModel
Imports System.Configuration.Install


''' <summary>
''' RunInstaller(True) lets installer tools find and run this class.
''' </summary>
<RunInstaller(True)> Public Class AppServiceInstaller
    Inherits System.Configuration.Install.Installer
    ''' <summary>
    ''' Set by LoginForm only when the dialog ends with OK; otherwise they stay empty.
    ''' </summary>
    Public UserName As String = ""
    Public Domain As String = ""
    Public Password As String = ""

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

#Region " Component Designer generated code "

    'Installer overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ProcessSetup = New System.ServiceProcess.ServiceProcessInstaller
        Me.ServiceSetup = New System.ServiceProcess.ServiceInstaller
        '
        'ProcessSetup
        '
        Me.ProcessSetup.Account = System.ServiceProcess.ServiceAccount.NetworkService
        Me.ProcessSetup.Password = Nothing
        Me.ProcessSetup.Username = Nothing
        '
        'ServiceSetup
        '
        Me.ServiceSetup.ServiceName = "VBAMService"
        Me.ServiceSetup.StartType = System.ServiceProcess.ServiceStartMode.Automatic
        '
        'AppServiceInstaller
        '
        'Add the installers to the collection.
        Me.Installers.AddRange(New System.Configuration.Install.Installer() {Me.ProcessSetup, Me.ServiceSetup})

    End Sub
    Friend WithEvents ProcessSetup As System.ServiceProcess.ServiceProcessInstaller
    Friend WithEvents ServiceSetup As System.ServiceProcess.ServiceInstaller

#End Region

    ''' <summary>
    ''' Runs before the service is registered, so the account chosen here is the one installed.
    ''' Cancel or close keeps NetworkService.
    ''' </summary>
    Private Sub AppServiceInstaller_BeforeInstall(ByVal sender As Object, ByVal e As System.Configuration.Install.InstallEventArgs) Handles MyBase.BeforeInstall
        'user Form Here

        Dim objform As New LoginForm
        objform.OwnerInstaller = Me

        If objform.ShowDialog() = Windows.Forms.DialogResult.OK Then

            'Load Service Logon Credentials
            Me.ProcessSetup.Account = ServiceProcess.ServiceAccount.User
            ' For example, Domain "CORP" and UserName "svc" give "CORP\svc".
            Me.ProcessSetup.Username = Me.Domain & "\" & Me.UserName
            Me.ProcessSetup.Password = Me.Password

        End If

    End Sub

End Class
