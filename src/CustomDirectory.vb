Imports System.IO
Imports System.Linq

Namespace Global.GetAllFiles
    Public Class CustomDirectory
        ''' <summary>
        ''' Returns the files in path whose names match the pattern: one or several wildcards joined
        ''' by ";", matched without regard to case. A nestedlevel of 0 searches path alone, which is
        ''' how ScanFolder calls it while it walks the subfolders itself; any other value searches
        ''' all subfolders too.
        ''' </summary>
        Public Shared Function GetFiles(ByVal path As String, ByVal pattern As String, ByVal nestedlevel As Integer) As String()
            Dim wildcards() As String = pattern.ToLower().Split(";"c)
            Dim depth As SearchOption = If(nestedlevel = 0, SearchOption.TopDirectoryOnly, SearchOption.AllDirectories)
            Return Directory.GetFiles(path, "*", depth).Where(Function(f) wildcards.Any(Function(w) w <> "" AndAlso System.IO.Path.GetFileName(f).ToLower() Like w)).ToArray()
        End Function
    End Class
End Namespace
