' Lists one display row per register, taking either the receive list or the act list, and drives
' reads of those registers. The constructor builds the rows. Unless in log mode, it also issues
' one Read on each register. The poll checkbox starts or stops polling on the same registers.
' Clicking OK or closing the form stops polling if it was on. IsRx is set once in the constructor
' and decides which list every handler walks.
Imports PelsaFen.Data

Public Class frmAll
    Private _lstRecReg As List(Of ReceiveChannelData)
    Private _lstActReg As List(Of ActChannelData)
    Private IsRx As Boolean
    Public Sub New(ByVal lstRec As List(Of ReceiveChannelData), ByVal lstAct As List(Of ActChannelData), ByVal IsRec As Boolean, ByVal Log As Boolean)

        ' This call is required by designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ckbPoll.Visible = Not Log
        IsRx = IsRec

        _lstRecReg = lstRec
        _lstActReg = lstAct
        With flpData
            ' Layout is suspended while rows are added so the panel lays out once, at
            ' ResumeLayout.
            .SuspendLayout()
            ' Disposing the first child removes it from Controls, so the loop ends once the panel
            ' is empty.
            While .Controls.Count > 0
                .Controls(0).Dispose()
            End While
            If IsRec Then
                For Each RecReg As ReceiveChannelData In _lstRecReg
                    Dim ucData As New ucRecData(RecReg.Register)
                    ucData.Dock = DockStyle.Top
                    .Controls.Add(ucData)
                Next
            Else
                For Each ActReg As ActChannelData In _lstActReg
                    Dim ucData As New ucActData(ActReg.Register)
                    ucData.Dock = DockStyle.Top
                    .Controls.Add(ucData)
                Next
                ' Act rows reuse the shared column headers under different labels.
                lblStByte.Text = "Temperature"
                lblDb.Text = "Flags"
            End If
            .ResumeLayout()
        End With
        Text = Text + If(IsRec, "   Rx", "   VAx")
        ' In log mode the poll box is hidden and no read is issued, so the rows are only
        ' displayed.
        If Log Then Return
        If IsRx Then
            For Each rec As ReceiveChannelData In _lstRecReg
                rec.Register.Read()
            Next
        Else
            For Each act As ActChannelData In _lstActReg
                act.Register.Read()
            Next
        End If
    End Sub

    Private Sub ckbPoll_CheckedChanged(sender As Object, e As EventArgs) Handles ckbPoll.CheckedChanged
        If ckbPoll.Checked = True Then
            If IsRx Then
                For Each rec As ReceiveChannelData In _lstRecReg
                    rec.Register.StartPollingRead(True)
                Next
            Else
                For Each act As ActChannelData In _lstActReg
                    act.Register.StartPollingRead(True)
                Next
            End If
        Else
            If IsRx Then
                For Each rec As ReceiveChannelData In _lstRecReg
                    rec.Register.StopPollingRead()
                Next
            Else
                For Each act As ActChannelData In _lstActReg
                    act.Register.StopPollingRead()
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' This runs for both the OK click and FormClosing, so polling is stopped however the form is
    ''' closed. It is stopped only when the box is checked, since only then was it started here.
    ''' </summary>
    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click, Me.FormClosing
        If ckbPoll.Checked = True Then
            If IsRx Then
                For Each rec As ReceiveChannelData In _lstRecReg
                    rec.Register.StopPollingRead()
                Next
            Else
                For Each act As ActChannelData In _lstActReg
                    act.Register.StopPollingRead()
                Next
            End If
        End If

        ' Close is called only for the button, because on FormClosing the form is already closing.
        If sender Is btOK Then Me.Close()
    End Sub
End Class
