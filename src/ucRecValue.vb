Public Class ucRecValue
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    ''' <summary>
    ''' Rereads the current value title and text; False keeps the binding schema.
    ''' </summary>
    Public Sub Reset()
        ValueBindingSource.ResetBindings(False)
    End Sub

End Class
