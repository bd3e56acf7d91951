Public Class frmWait

    Private WithEvents _ModbusScheduler As ModbusScheduler.ModbusScheduler
    Private ReadOnly _emptyLock As New Object()
    Private _emptyPending As Boolean

    Public Sub New(ByVal mdbS As ModbusScheduler.ModbusScheduler)
        InitializeComponent()

        _ModbusScheduler = mdbS

    End Sub

    ''' <summary>
    ''' BeginInvoke moves the close onto the UI thread without blocking the raiser; before the
    ''' handle exists the event is remembered and the form closes once it is shown.
    ''' </summary>
    Private Sub ReadyRead(sender As Object, e As EventArgs) Handles _ModbusScheduler.Empty
        'using delegate - (LamdaExpresiion)
        SyncLock _emptyLock
            If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
                BeginInvoke(Sub()
                                Me.Close()
                            End Sub)
            Else
                _emptyPending = True
            End If
        End SyncLock
    End Sub

    Private Sub frmWait_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        SyncLock _emptyLock
            If Not _emptyPending Then Return
            _emptyPending = False
        End SyncLock
        Me.Close()
    End Sub
End Class
