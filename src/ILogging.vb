' Declares a single contract for adding log data, taking no arguments.
Imports PelsaFen.Data

Public Interface ILogging
    Sub AddLogData()

End Interface
