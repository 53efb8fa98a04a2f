''' <summary>
''' Flag is the licence flag. Nothing sets it, so AddFilesToList's 5-item cap stays in force.
''' </summary>
Friend Module AppSettings
    Public ReadOnly Flag As Boolean = False
End Module
