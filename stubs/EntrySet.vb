' Stand-in for the PureComponents EntrySet control library (commercial, not on NuGet): only what
' src/ uses.

Namespace PureComponents.EntrySet

    ''' <summary>Holds the run-time licence key that the program sets; no key is made or checked.</summary>
    Public Class Licensing
        Public Shared Property RunTimeLicenseKey As String
    End Class

    Public Enum BorderStyle
        None
        Solid
    End Enum

    Public Class MarkStyle
    End Class

End Namespace
