' Checks a user name, domain and password by logging on through the Windows API and, on success,
' impersonating that account on the calling thread. TryImpersonate first reverts any current
' impersonation, logs on interactively, duplicates the logon token at impersonation level 2,
' builds a WindowsIdentity from the duplicate and starts impersonating, keeping the resulting
' context in a shared field. Both raw token handles are closed before it returns, and any
' exception makes it return False. EndImpersonation undoes that stored context, so it belongs
' after a TryImpersonate call that returned True.
Imports System.Runtime.InteropServices
Imports System.Security.Principal

Public Class Impersonator
#Region "Impersonation"

    '-- using these constants
    Const LOGON32_PROVIDER_DEFAULT As Integer = 0

    Const LOGON32_LOGON_INTERACTIVE As Integer = 2
    Const LOGON32_LOGON_NETWORK As Integer = 3
    Const LOGON32_LOGON_BATCH As Integer = 4
    Const LOGON32_LOGON_SERVICE As Integer = 5
    Const LOGON32_LOGON_UNLOCK As Integer = 7
    Const LOGON32_LOGON_NETWORK_CLEARTEXT As Integer = 8
    Const LOGON32_LOGON_NEW_CREDENTIALS As Integer = 9

    ''' <summary>
    ''' Shared by every instance, so a later successful TryImpersonate from any instance replaces
    ''' the context that EndImpersonation will undo.
    ''' </summary>
    Private Shared impersonationContext As WindowsImpersonationContext

    '-- obtain a handle to an access token
    Public Declare Function LogonUserA Lib "advapi32.dll" (ByVal lpszUsername As String, ByVal lpszDomain As String, ByVal lpszPassword As String, ByVal dwLogonType As Integer, ByVal dwLogonProvider As Integer, ByRef phToken As IntPtr) As Integer
    '-- create a duplicate token handle
    Public Declare Auto Function DuplicateToken Lib "advapi32.dll" (ByVal ExistingTokenHandle As IntPtr, ByVal ImpersonationLevel As Integer, ByRef DuplicateTokenHandle As IntPtr) As Integer
    '-- release security context
    Public Declare Auto Function RevertToSelf Lib "advapi32.dll" () As Long
    '-- close handle opened by LogonUser and DuplicateToken
    Public Declare Auto Function CloseHandle Lib "kernel32.dll" (ByVal handle As IntPtr) As Long


    Public Function TryImpersonate(ByVal strUserName As String, ByVal strDomain As String, ByVal strPassword As String) As Boolean

        Dim impersonated As Boolean
        Dim impersonatedUser As WindowsIdentity
        Dim tokenHandle As IntPtr = IntPtr.Zero
        Dim dupeTokenHandle As IntPtr = IntPtr.Zero
        impersonated = False

        Try
            'call revert
            If RevertToSelf() <> 0 Then

                'do logon
                If LogonUserA(strUserName, strDomain, strPassword, LOGON32_LOGON_INTERACTIVE, _
                LOGON32_PROVIDER_DEFAULT, tokenHandle) <> 0 Then

                    'do get token
                    If DuplicateToken(tokenHandle, 2, dupeTokenHandle) <> 0 Then

                        ' The identity is built from the duplicated token rather than the logon
                        ' token, and impersonation starts here, before either handle is closed
                        ' below.
                        impersonatedUser = New System.Security.Principal.WindowsIdentity(dupeTokenHandle)
                        impersonationContext = impersonatedUser.Impersonate()

                        If impersonationContext IsNot Nothing Then
                            impersonated = True
                        End If

                    End If
                End If
            End If

            'Release Tokens just opened
            If (Not dupeTokenHandle.Equals(IntPtr.Zero)) Then
                ' On every path without an exception this cleanup runs, and each handle is still
                ' IntPtr.Zero unless its call filled it, so only opened handles are closed.
                CloseHandle(dupeTokenHandle)
            End If

            If (Not tokenHandle.Equals(IntPtr.Zero)) Then
                CloseHandle(tokenHandle)
            End If


        Catch ex As Exception
            'Impersonation Failed
            impersonated = False

        End Try

        ' True only when revert, logon, duplication and Impersonate all succeeded and a context
        ' came back.
        Return impersonated

    End Function

    Public Sub EndImpersonation()

        ' Stop impersonating the user.
        impersonationContext.Undo()

    End Sub

#End Region

End Class
