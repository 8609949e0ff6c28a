''' <summary>
''' Holds one project-wide String, shared by all code and Nothing until first assigned.
''' </summary>
Module vMod

    Public goText As String

End Module
