' Stand-in for the Windows Shell's "Shell.Application" object, which Mono cannot create (it has no COM;
' its CreateObject makes the class of the program's folder whose ProgId fits). It holds the members that
' UnZip calls, and copies the entries of a .zip into a folder through System.IO.Compression.
Imports System.IO
Imports System.IO.Compression
Imports System.Runtime.InteropServices

<ProgId("Shell.Application")>
Public Class ShellApplication

    Public Function [NameSpace](ByVal folderPath As Object) As Folder
        Return New Folder(FindIgnoringCase(CStr(folderPath)))
    End Function

End Class

Public Class Folder

    Friend ReadOnly FolderPath As String

    Friend Sub New(ByVal folderPath As String)
        Me.FolderPath = folderPath
    End Sub

    'The items of a folder stand for the folder itself here
    Public Function Items() As Folder
        Return Me
    End Function

    'Copies the entries of a zip's items into this folder, with their folders, overwriting (options 16: yes to all)
    Public Sub CopyHere(ByVal items As Object, ByVal options As Object)
        Using zip As ZipArchive = ZipFile.OpenRead(CType(items, Folder).FolderPath)
            For Each entry As ZipArchiveEntry In zip.Entries
                Dim target As String = Path.Combine(FolderPath, entry.FullName)
                Directory.CreateDirectory(Path.GetDirectoryName(target))
                If entry.Name <> "" Then
                    entry.ExtractToFile(target, True)
                End If
            Next
        End Using
    End Sub

End Class
