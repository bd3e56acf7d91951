''' <summary>
''' Contract to start and stop polling reads and expose whether polling runs.
''' </summary>
Public Interface IPolling
    Sub StartPollingRead(ChangeWaitTime As Boolean)
    Sub StopPollingRead()
    Property Polling As Boolean
End Interface
