''' <summary>
''' Severity levels whose values rise from Fatal (-3) to Debug (1).
''' </summary>
Public Enum LogEntryType
    Fatal = -3
    Err = -2
    Warn = -1
    Information = 0
    Debug = 1
End Enum
