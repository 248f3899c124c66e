' Stands in for System.ServiceProcess.ServiceControllerStatus of the framework's
' System.ServiceProcess.dll, with the same names and numbers.
Namespace System.ServiceProcess
    Public Enum ServiceControllerStatus
        Stopped = 1
        StartPending = 2
        StopPending = 3
        Running = 4
        ContinuePending = 5
        PausePending = 6
        Paused = 7
    End Enum
End Namespace
