' Collects an ID and a teach-in mode: the radio buttons and smart-ack check box keep Status in
' step with the chosen option, and OK closes with DialogResult.OK only for text that passes
' base.IsHexString and parses as 64-bit hex. The manual option enlarges the form; Load and
' unchecking manual restore the small layout.
Partial Public Class frmTeachIn



    Public Property Status As base.TEACHIN_STATUS = base.TEACHIN_STATUS.AUTO

    Public Property EnOceanID As String = "00000000"

    Private smart_ack As Boolean = False

    Public Sub New(ByVal enoc As String, ByVal smartack As Boolean)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If enoc = "" Then
            ' With an empty enoc the rest is skipped, so EnOceanID keeps its default and
            ' ckbSmartAck's visibility stays as the designer set it.
            Exit Sub
        End If

        EnOceanID = enoc
        tbEnID.Text = enoc

        ckbSmartAck.Visible = smartack

    End Sub
    Private Sub rbTeachInManual_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTeachInManual.CheckedChanged
        Select Case rbTeachInManual.Checked
            Case False
                ' Back to the small layout that Load also sets; Status is left as it is here.
                Size = New Size(276, 205)
                tlpOK.Location = New Point(12, 130)
                grpTeach.Size = New Size(249, 93)
            Case True
                Size = New Size(276, 266)
                tlpOK.Location = New Point(12, 192)
                grpTeach.Size = New Size(249, 154)

                ' Selects all of the ID text so that typing replaces it.
                tbEnID.Select(0, tbEnID.TextLength)
                tbEnID.Focus()
                Status = base.TEACHIN_STATUS.MANUAL
        End Select

    End Sub

    Private Sub frmTeachIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Size = New Size(276, 205)
        tlpOK.Location = New Point(12, 130)
        grpTeach.Size = New Size(249, 93)

    End Sub

    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        ' An ID too large for 64 bits does not parse and is refused like any other false ID,
        ' before DialogResult is set.
        Dim value As UInt64
        ' The text itself, not the parsed value, becomes EnOceanID, so leading zeros are kept.
        If base.IsHexString(tbEnID.Text) AndAlso UInt64.TryParse(tbEnID.Text, Globalization.NumberStyles.AllowHexSpecifier, Nothing, value) Then

            EnOceanID = tbEnID.Text

            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            MessageBox.Show("False ID")
        End If
    End Sub

    Private Sub ckbSmartAck_CheckedChanged(sender As Object, e As EventArgs) Handles ckbSmartAck.CheckedChanged
        If (ckbSmartAck.Checked) Then
            Status = base.TEACHIN_STATUS.AUTO_SMARTACK
        Else
            ' AUTO is restored only while the auto option is checked, so clearing the box when
            ' auto loses its check leaves Status alone.
            If (rbTeachAuto.Checked) Then
                Status = base.TEACHIN_STATUS.AUTO
            End If
        End If
    End Sub

    Private Sub rbDelete_CheckedChanged(sender As Object, e As EventArgs) Handles rbDelete.CheckedChanged
        Status = base.TEACHIN_STATUS.DELETE
    End Sub

    Private Sub rbTeachAuto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbTeachAuto.CheckedChanged

        ckbSmartAck.Enabled = rbTeachAuto.Checked

        If (rbTeachAuto.Checked) Then
            Status = base.TEACHIN_STATUS.AUTO
        Else
            ckbSmartAck.Checked = False
        End If
    End Sub


End Class
