''' <summary>
''' Names shared by the whole program: the kinds of channel device, the teach-in modes, the
''' command filter of a value, the hex check of entered IDs and the user's language.
''' </summary>
Public Module base

    Public Enum DEVICE
        SENSOR
        SIMUL_SENSOR
        TRANSCEIVER
    End Enum

    Public Enum TEACHIN_STATUS
        AUTO
        AUTO_SMARTACK
        MANUAL
        DELETE
    End Enum

    Public Structure STATUS_STRUCT
        Public NU As String
        Public T21 As String
        Public dir As String
    End Structure

    ''' <summary>
    ''' The Windows language ID of the user's interface culture: 1031 gives German texts.
    ''' </summary>
    Public g_intLanguageLCID As Integer = Globalization.CultureInfo.CurrentUICulture.LCID

    Public Function IsHexString(s As String) As Boolean
        Return Not String.IsNullOrEmpty(s) AndAlso s.All(Function(c) Uri.IsHexDigit(c))
    End Function

End Module
