' Stand-in for the script host's shell object, which only Windows has. CreateObject finds it by its
' ProgId. It reads registry values from Mono's registry; nothing else.

<ProgId("WScript.Shell")>
Public Class ScriptShell
    ''' <summary>
    ''' Returns the value at path: a key that starts with its hive, a backslash, then the value's
    ''' name. A value that is not there fails, as it would in the real object.
    ''' </summary>
    Public Function RegRead(ByVal path As String) As Object
        Dim split As Integer = path.LastIndexOf("\"c)
        Dim value As Object = Microsoft.Win32.Registry.GetValue(path.Substring(0, split), path.Substring(split + 1), Nothing)
        If value Is Nothing Then Throw New IOException("No registry value at " & path)
        Return value
    End Function
End Class
