''' <summary>
''' The buttons' images: blank placeholders in place of the program's art.
''' </summary>
Friend Module ImageResources
    Public ReadOnly HelpIcon As Image = New Bitmap(32, 32)
    Public ReadOnly UpArrow As Image = New Bitmap(32, 32)
End Module
