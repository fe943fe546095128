''' <summary>
''' Public module fields are shared project-wide and need no instance to access.
''' </summary>
Module Module1

    Public AppListFileLocation As String
    Public LoadOnStartup As Boolean
    Public LogViewerText As String
    Public PreviousDetectedProcessList As String
    Public UserWhitelist() As String
End Module
