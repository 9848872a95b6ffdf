''' <summary>
''' Keeps three private paths: the configuration folder, the configuration file and the log file.
''' </summary>
Friend Module ConfigPaths
    Private _configDir As String
    Private _configFile As String
    Private _logFile As String
End Module
