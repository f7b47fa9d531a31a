' Stand-in for WinRAR's console program rar.exe, which cannot be had here: "rar e -o+ <archive> <folder>\"
' extracts every file of the archive into the folder, without the archive's folders, overwriting.
' The RAR reading is the package SharpCompress's.
Imports System.IO
Imports SharpCompress.Archives
Imports SharpCompress.Archives.Rar
Imports SharpCompress.Common

Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 4 OrElse args(0) <> "e" OrElse args(1) <> "-o+" OrElse Not args(3).EndsWith("\") Then
            Console.Error.WriteLine("usage: rar e -o+ <archive> <folder>\")
            Return 1
        End If
        Dim archivePath As String = FindIgnoringCase(args(2))
        If Not File.Exists(archivePath) Then
            Console.Error.WriteLine("Cannot open " & args(2))
            Return 1
        End If
        Using archive As RarArchive = RarArchive.Open(archivePath)
            For Each entry As RarArchiveEntry In archive.Entries.Where(Function(e) Not e.IsDirectory)
                entry.WriteToDirectory(FindIgnoringCase(args(3).TrimEnd("\"c)), New ExtractionOptions With {.ExtractFullPath = False, .Overwrite = True})
            Next
        End Using
        Return 0
    End Function

End Module
