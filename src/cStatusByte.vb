''' <summary>
''' Holds a status byte and decodes two flags from it: mask &amp;H10 as NU and mask &amp;H20 as T21.
''' </summary>
Public Class cStatusByte
    Private _statusByte As Byte
    Private Const maskNU As Byte = &H10
    Private Const maskT21 As Byte = &H20
    Private _NU As Boolean
    Private _T21 As Boolean

    Property StatusByte As Byte
        Get
            Return _statusByte
        End Get
        Set(ByVal value As Byte)
            _statusByte = value
            ' The previous NU is saved before decoding, so OldNU shows a change. &H30 sets both
            ' flags, while &H20 sets only T21.
            OldNU = _NU
            _NU = ((_statusByte And maskNU) <> 0)
            _T21 = ((_statusByte And maskT21) <> 0)
        End Set
    End Property

    Property OldNU As Boolean

    Property NU As Boolean
        Get
            Return _NU
        End Get
        Set(ByVal Value As Boolean)
            ' Changes only the byte; the NU getter still reports the flag decoded at the last
            ' StatusByte assignment.
            If Value = True Then
                _statusByte = _statusByte Or maskNU
            Else
                _statusByte = _statusByte And Not maskNU
            End If
        End Set
    End Property

    Property T21 As Boolean
        Get
            Return _T21
        End Get

        Set(ByVal Value As Boolean)
            ' As with NU, this updates the byte but not the flag the getter returns.
            If Value = True Then
                _statusByte = _statusByte Or maskT21
            Else
                _statusByte = _statusByte And Not maskT21
            End If
        End Set
    End Property
End Class
