''' <summary>
''' Shown while a teach-in runs on one register: the receive register of a sensor channel or the
''' register of an actuator channel (the other argument is Nothing). It waits for that register's
''' LearnReady and closes by itself when the channel is taught in; any other result is shown on the
''' form until the user closes it. Cancel, or closing the form, while the teach-in still runs ends
''' it with the register's StopLearn.
''' </summary>
Public Class frmLearnMessage

    Private WithEvents _recRegister As Register.ReceiveRegister
    Private WithEvents _actRegister As Register.ActRegister
    Private _learning As Boolean = True
    Private _result As SensorInfo.TEACHIN_RESULT?

    ''' <summary>True when the teach-in ended with TEACHEDIN or SMARTACK_TCHDIN.</summary>
    Public ReadOnly Property IsTeachedIn As Boolean
        Get
            Return _IsTeachedIn
        End Get
    End Property
    Private _IsTeachedIn As Boolean = False

    Public Sub New(ByVal recReg As Register.ReceiveRegister, ByVal actReg As Register.ActRegister)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _recRegister = recReg
        _actRegister = actReg
    End Sub

    ''' <summary>
    ''' LearnReady comes from the scheduler's thread: the result is kept and handed to the UI
    ''' thread. A result that comes before the form has its window is taken up when it is shown.
    ''' </summary>
    Private Sub LearnReady(ByVal sender As Object, ByVal e As SensorInfo.LearnArgs) Handles _recRegister.LearnReady, _actRegister.LearnReady
        _result = e.TeachInResult
        If Me.IsHandleCreated AndAlso Not Me.IsDisposed Then
            Me.BeginInvoke(New Action(AddressOf ShowPendingResult))
        End If
    End Sub

    Private Sub ShowPendingResult() Handles Me.Shown
        If _result.HasValue Then ShowResult(_result.Value)
    End Sub

    Private Sub ShowResult(ByVal result As SensorInfo.TEACHIN_RESULT)
        If Not _learning OrElse Me.IsDisposed Then Return
        _learning = False
        Select Case result
            Case SensorInfo.TEACHIN_RESULT.TEACHEDIN, SensorInfo.TEACHIN_RESULT.SMARTACK_TCHDIN
                _IsTeachedIn = True
                DialogResult = DialogResult.OK
                Close()
                Return
            Case SensorInfo.TEACHIN_RESULT.CANCELED
                lblMessage.Text = "The teach-in was canceled."
            Case SensorInfo.TEACHIN_RESULT.TIMEOUT
                lblMessage.Text = "The teach-in timed out: no teach-in telegram arrived."
            Case SensorInfo.TEACHIN_RESULT.SMARTACK_NOTVALID
                lblMessage.Text = "The smart acknowledge teach-in is not valid."
            Case Else
                lblMessage.Text = "The teach-in failed (result " & CInt(result).ToString & ")."
        End Select
        btCancel.Text = "Close"
    End Sub

    ''' <summary>
    ''' Handles every way the form closes (Cancel is its CancelButton): a teach-in still running is
    ''' stopped, and the registers' events are let go.
    ''' </summary>
    Private Sub frmLearnMessage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If _learning Then
            _learning = False
            If _recRegister IsNot Nothing Then _recRegister.StopLearn()
            If _actRegister IsNot Nothing Then _actRegister.StopLearn()
        End If
        _recRegister = Nothing
        _actRegister = Nothing
    End Sub

End Class
