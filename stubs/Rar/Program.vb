' Stand-in for WinRAR's console program rar.exe, which cannot be had here: "rar e -o+ <archive>" extracts
' every file of the archive into the current folder, without the archive's folders, overwriting.
' The RAR reading is the package SharpCompress's.
Imports System.IO
Imports SharpCompress.Archives
Imports SharpCompress.Archives.Rar
Imports SharpCompress.Common

Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 3 OrElse args(0) <> "e" OrElse args(1) <> "-o+" Then
            Console.Error.WriteLine("usage: rar e -o+ <archive>")
            Return 1
        End If
        'Windows finds a file whatever its case: so does this
        Dim archivePath As String = Directory.GetFiles(".").FirstOrDefault(Function(f) String.Equals(Path.GetFileName(f), args(2), StringComparison.OrdinalIgnoreCase))
        If archivePath Is Nothing Then
            Console.Error.WriteLine("Cannot open " & args(2))
            Return 1
        End If
        Using archive As RarArchive = RarArchive.Open(archivePath)
            For Each entry As RarArchiveEntry In archive.Entries.Where(Function(e) Not e.IsDirectory)
                entry.WriteToDirectory(".", New ExtractionOptions With {.ExtractFullPath = False, .Overwrite = True})
            Next
        End Using
        Return 0
    End Function

End Module
