' Stand-in for the Windows Script Host COM library (IWshRuntimeLibrary), which has no Mono/Linux
' form. Only what FileMoveJob calls: WshShellClass.CreateShortcut, and on the shortcut TargetPath,
' WindowStyle and Save. Save writes a Windows shell link (.lnk) file holding the header and a
' LinkInfo block with the target's local path.
Imports System.IO
Imports System.Text

Namespace IWshRuntimeLibrary

    Public Class WshShellClass
        Public Function CreateShortcut(ByVal PathLink As String) As Object
            Return New WshShortcut(PathLink)
        End Function
    End Class

    Public Class WshShortcut
        Public FullName As String
        Public TargetPath As String = ""
        Public WindowStyle As Integer = 1

        Public Sub New(ByVal pathLink As String)
            FullName = pathLink
        End Sub

        Public Sub Save()
            Dim target As Byte() = Encoding.Default.GetBytes(TargetPath & ChrW(0))
            Dim volumeId As Byte() = {&H11, 0, 0, 0, 3, 0, 0, 0, 0, 0, 0, 0, &H10, 0, 0, 0, 0}
            Dim linkInfoHeader As Integer = &H1C
            Dim linkInfoSize As Integer = linkInfoHeader + volumeId.Length + target.Length + 1
            Using writer As New BinaryWriter(File.Create(FullName))
                ' ShellLinkHeader: size, CLSID 00021401-0000-0000-C000-000000000046, flags HasLinkInfo.
                writer.Write(&H4C)
                writer.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray())
                writer.Write(&H2)
                writer.Write(If(Directory.Exists(TargetPath), &H10, &H20))
                writer.Write(New Byte(23) {})
                writer.Write(If(File.Exists(TargetPath), CInt(New FileInfo(TargetPath).Length), 0))
                writer.Write(0)
                writer.Write(WindowStyle)
                writer.Write(New Byte(11) {})
                ' LinkInfo with VolumeID and LocalBasePath, empty common path suffix.
                writer.Write(linkInfoSize)
                writer.Write(linkInfoHeader)
                writer.Write(1)
                writer.Write(linkInfoHeader)
                writer.Write(linkInfoHeader + volumeId.Length)
                writer.Write(0)
                writer.Write(linkInfoSize - 1)
                writer.Write(volumeId)
                writer.Write(target)
                writer.Write(CByte(0))
                ' No extra data blocks.
                writer.Write(0)
            End Using
        End Sub
    End Class
End Namespace
