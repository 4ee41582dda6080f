''' <summary>
''' Holds the program's version text in one shared field that nothing in this module assigns.
''' </summary>
Module AppConfig
    Public VersionString As String
End Module
