Public Class frmWait

    Private WithEvents _ModbusScheduler As ModbusScheduler.ModbusScheduler

    Public Sub New(ByVal mdbS As ModbusScheduler.ModbusScheduler)
        InitializeComponent()

        _ModbusScheduler = mdbS

    End Sub

    ''' <summary>
    ''' BeginInvoke moves the close onto the UI thread without blocking the raiser; before the
    ''' handle exists the event is ignored.
    ''' </summary>
    Private Sub ReadyRead(sender As Object, e As EventArgs) Handles _ModbusScheduler.Empty
        'using delegate - (LamdaExpresiion)
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
            BeginInvoke(Sub()
                            Me.Close()
                        End Sub)
        End If
    End Sub
End Class
