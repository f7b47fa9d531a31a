' Part of the stand-ins stubs/Rar and stubs/ShellApplication, compiled into both.
Imports System.IO

Friend Module PathIgnoringCase

    'Windows opens a path with "\" and whatever its case: find each part of it ignoring case
    Friend Function FindIgnoringCase(ByVal windowsPath As String) As String
        Dim full As String = Path.GetFullPath(windowsPath.Replace("\"c, Path.DirectorySeparatorChar))
        Dim found As String = Path.GetPathRoot(full)
        For Each part As String In full.Substring(found.Length).Split(Path.DirectorySeparatorChar)
            Dim parent As String = found
            found = Path.Combine(parent, part)
            If Directory.Exists(parent) Then
                found = If(Directory.EnumerateFileSystemEntries(parent).FirstOrDefault(Function(e) String.Equals(Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase)), found)
            End If
        Next
        Return found
    End Function

End Module
