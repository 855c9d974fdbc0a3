''' <summary>
''' A Friend class, visible only inside its assembly, that declares no members.
''' </summary>
Friend Class ArchiveJobForm

End Class
