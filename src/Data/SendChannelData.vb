' Drives a simulated sending channel. PrepareValue lays out a ucSendValue control for one value
' row, either as an enum combo box or as a numeric field, and ends by calling ComposeValue.
' ComposeValue turns the control's choice into raw bits in Data and then writes the availability
' bits through SetAvail. CalculateSendValue goes the opposite way, decoding bits from Data back
' into the row and the control. SendChannel settles the NU and T21 flags from the profile's
' commands before handing Data to the SendRegister, and the register's DataReady is raised again
' with this object as sender.
Imports PelsaFen.Register
Imports PelsaFen.SensorInfo

Namespace Data
Public Class SendChannelData
    Inherits ChannelData(Of dtsPelsaFen.SendChannelRow, SendRegister)

    Public Sub New(ByVal rwChan As dtsPelsaFen.SendChannelRow, ByVal callbackGUI As Action(Of ModbusScheduler.Transaction))
        _rwChan = rwChan
        Register = New SendRegister(rwChan, callbackGUI)
        ' Listeners of this object receive the register's DataReady with this object as sender,
        ' through SendDataReady.
        AddHandler Register.DataReady, AddressOf SendDataReady
    End Sub

    Public Sub SendChannel(ByVal ButtonChecked As Boolean)
        ' The status flags are settled before Data is handed to the register.
        SetStatusByte(ButtonChecked)
        Register.Send(Data)
    End Sub

    Public Sub WriteReg()
        Register.WriteReg(Data)
    End Sub

    ''' <summary>
    ''' Unlike SendChannel, this passes no data and leaves the status flags as they are.
    ''' </summary>
    Public Sub SendTelegramm()
        Register.Send()
    End Sub

    Public Sub Learn()
        Register.Learn()
    End Sub

    Private Sub SendDataReady(ByVal sender As Object, ByVal e As DataArgs)
        OnDataReady(Me, e)
    End Sub

    ''' <summary>
    ''' Calculates the value for a function in the MapValFunc table
    ''' </summary>
    ''' <param name="ucV">UserControl for setting the send value</param>
    ''' <param name="rwVal"></param>
    ''' <remarks>The UserControl must exist already</remarks>
    Public Sub CalculateSendValue(ByRef ucV As ucSendValue, ByRef rwVal As dtsPelsaFen.ValueRow)
        'value interpretation for enum
        Dim rwMVF As dtsPelsaFen.MapValFuncRow = rwVal.MapValFuncRow
        ' The first EnumT row whose inclusive range holds the decoded field wins; its text is also
        ' looked up exactly in the combo box.
        If Not rwMVF.EnumFuncRow Is Nothing Then
            Dim RwEnum As dtsPelsaFen.EnumFuncRow = rwMVF.EnumFuncRow
            Dim lstAvail As List(Of dtsPelsaFen.AvailFuncRow) = GetAvail(RwEnum.GetAvailFuncRows, rwVal, base.DEVICE.SIMUL_SENSOR)
            ' IsFuncAllowed passes when there are no AvailFunc rows; otherwise every availability
            ' field must lie within its min..max window. If one does not, the control is greyed
            ' out and nothing is decoded.
            If Not IsFuncAllowed(lstAvail) Then
                rwVal.Avail = False
                ucV.SetAvail(False)
                Exit Sub
            End If
            rwVal.Avail = True
            ucV.SetAvail(True)
            ' Bit offsets count from the top bit of the last list element, so offset 8 with size 4
            ' reads the high nibble of Data(Count-2). The first bit read becomes the highest bit
            ' of the result.
            Dim value As UInt32 = GetValueFromByteArray(RwEnum.Offset, RwEnum.Size)
            ' Check which entry to attach
            Dim arrEnumT() As dtsPelsaFen.EnumTRow = RwEnum.GetEnumTRows
            For Each rwEnumT As dtsPelsaFen.EnumTRow In arrEnumT
                If value >= rwEnumT.RangeMin AndAlso value <= rwEnumT.RangeMax Then
                    rwVal.ValueText = rwEnumT.Value
                    Dim iIndex As Integer = ucV.cbEnum.FindStringExact(rwEnumT.Value)
                    ' If the text is not in the combo box, ValueText is still set but the
                    ' selection stays unchanged.
                    If iIndex < 0 Then Exit For
                    ucV.cbEnum.SelectedIndex = iIndex
                    Exit For
                End If
            Next
            'value interpretation for linear
        ElseIf Not rwMVF.LinFuncRow Is Nothing Then
            Dim rwLin As dtsPelsaFen.LinFuncRow = rwMVF.LinFuncRow
            Dim lstAvail As List(Of dtsPelsaFen.AvailFuncRow) = GetAvail(rwLin.GetAvailFuncRows, rwVal, base.DEVICE.SIMUL_SENSOR)
            If Not IsFuncAllowed(lstAvail) Then
                rwVal.Avail = False
                ucV.SetAvail(False)
                Exit Sub
            End If
            rwVal.Avail = True
            ucV.SetAvail(True)
            Dim value As UInt32 = GetValueFromByteArray(rwLin.Offset, rwLin.Size)
            ' Worked example: Range 0..255 and Scale 0..40 give a coefficient of 40/255, so a raw
            ' value of 51 becomes 8.00.
            Dim CoeffLin As Double = (rwLin.ScaleMax - rwLin.ScaleMin) / (rwLin.RangeMax - rwLin.RangeMin)
            Dim nmbRes As Double = CoeffLin * (value - rwLin.RangeMin) + rwLin.ScaleMin
            ' This always shows two decimals, whereas the receive side derives the decimal places
            ' from Increment.
            rwVal.ValueText = nmbRes.ToString("F2") & "  " & rwLin.Unit
            ' PrepareValue must already have set Minimum and Maximum, since a NumericUpDown
            ' rejects values outside them.
            ucV.nudValue.Value = nmbRes
        End If
    End Sub

    ''' <summary>
    ''' Sets the range of values for send values.
    ''' </summary>
    ''' <param name="ucv">Control with values and appearance</param>
    ''' <param name="rwVal"></param>
    ''' <remarks></remarks>
    Public Sub PrepareValue(ByRef ucv As ucSendValue, ByRef rwVal As dtsPelsaFen.ValueRow)
        Dim rwMVF As dtsPelsaFen.MapValFuncRow = rwVal.MapValFuncRow
        Dim rwsAvail As List(Of dtsPelsaFen.AvailFuncRow)
        ' The availability checkbox is shown only when the profile restricts this function through
        ' AvailFunc rows. The combo box is bound to the EnumT rows, and the numeric parts are
        ' hidden.
        If Not rwMVF.EnumFuncRow Is Nothing Then
            Dim RwEnum As dtsPelsaFen.EnumFuncRow = rwMVF.EnumFuncRow
            Dim rwsAvailAll() As dtsPelsaFen.AvailFuncRow = RwEnum.GetAvailFuncRows
            rwsAvail = GetAvail(rwsAvailAll, rwVal, base.DEVICE.SIMUL_SENSOR)
            If rwsAvail.Count <> 0 Then ucv.ckbAvail.Visible = True
            Dim listEnumText() As String = (From eTable In RwEnum.GetEnumTRows Select eTable.Value).ToArray
            ucv.cbEnum.DataSource = RwEnum.GetEnumTRows
            ucv.cbEnum.DisplayMember = "Value"
            ucv.cbEnum.Visible = True
            ' Selecting the first entry makes the ComposeValue call at the end encode that entry
            ' by default.
            ucv.cbEnum.SelectedIndex = 0
            ucv.cbEnum.SelectionLength = 0
            ucv.nudValue.Visible = False
            ucv.lblRange.Visible = False
            ucv.lblUnit.Visible = False
            rwVal.ValueTitle = RwEnum.FunctionTitle
            ucv.lblValueTitle.Text = rwVal.ValueTitle
        ElseIf Not rwMVF.LinFuncRow Is Nothing Then
            Dim rwLin As dtsPelsaFen.LinFuncRow = rwMVF.LinFuncRow
            Dim rwsAvailAll() As dtsPelsaFen.AvailFuncRow = rwLin.GetAvailFuncRows
            rwsAvail = GetAvail(rwsAvailAll, rwVal, base.DEVICE.SIMUL_SENSOR)
            If rwsAvail.Count <> 0 Then ucv.ckbAvail.Visible = True
            ucv.cbEnum.Visible = False
            ucv.cbEnum.Items.Clear()
            With ucv.nudValue
                .Minimum = rwLin.ScaleMin
                .Maximum = rwLin.ScaleMax
                ' Starting at ScaleMin makes ComposeValue encode RangeMin unless the user changes
                ' the value.
                .Value = rwLin.ScaleMin
                .Increment = rwLin.Increment
                ' Decimal places follow the step size; for example, 0.5 gives 1 place, 0.05 gives
                ' 2 and 0.001 gives 3.
                Select Case rwLin.Increment
                    Case 1 To 1000
                        .DecimalPlaces = 0
                    Case 0.1D To 1
                        .DecimalPlaces = 1
                    Case 0.01D To 0.99D
                        .DecimalPlaces = 2
                    Case Else
                        .DecimalPlaces = 3
                End Select
                .Visible = True
            End With
            rwVal.ValueTitle = rwLin.FunctionTitle
            ucv.lblValueTitle.Text = rwVal.ValueTitle
            ucv.lblRange.Text = rwLin.ScaleMin.ToString & ".." & rwLin.ScaleMax.ToString & _
                " , step: " & rwLin.Increment.ToString
            ucv.lblRange.Visible = True
            ucv.lblUnit.Text = rwLin.Unit
            ucv.lblUnit.Visible = True
        End If
        'compose the send value and compare with state of availability
        ComposeValue(ucv, rwVal)
    End Sub

    ''' <summary>
    ''' Creates the value from the UserControl
    ''' </summary>
    ''' <param name="ucV">UserControl with data</param>
    ''' <param name="rwVal">ValueRow from database</param>
    ''' <remarks></remarks>
    Public Sub ComposeValue(ByVal ucV As ucSendValue, ByRef rwVal As dtsPelsaFen.ValueRow)
        Dim rwMVF As dtsPelsaFen.MapValFuncRow = rwVal.MapValFuncRow
        Dim rwsAvail As List(Of dtsPelsaFen.AvailFuncRow) = Nothing
        ' Field bits are written only while rwVal.Avail is set; the availability fields are
        ' updated in either case.
        If Not rwMVF.EnumFuncRow Is Nothing Then
            Dim rwEnum As dtsPelsaFen.EnumFuncRow = rwMVF.EnumFuncRow
            Dim rwsAvailAll() As dtsPelsaFen.AvailFuncRow = rwEnum.GetAvailFuncRows
            rwsAvail = GetAvail(rwsAvailAll, rwVal, base.DEVICE.SIMUL_SENSOR)
            If rwVal.Avail Then
                Dim arrEnumT() As dtsPelsaFen.EnumTRow = rwEnum.GetEnumTRows
                For Each rwEnumT As dtsPelsaFen.EnumTRow In arrEnumT
                    Dim eTable As dtsPelsaFen.EnumTRow = CType(ucV.cbEnum.SelectedItem, dtsPelsaFen.EnumTRow)
                    If rwEnumT.Value = eTable.Value Then
                        ' The midpoint of the selected entry's range is written, so decoding it
                        ' falls back into the same entry. For example, range 4..7 gives 5.5, which
                        ' is rounded to 6 when passed as UInt32.
                        PutValueIntoByteArray((rwEnumT.RangeMin + rwEnumT.RangeMax) / 2, _
                        rwEnumT.EnumFuncRow.Offset, rwEnumT.EnumFuncRow.Size)
                        Exit For
                    End If
                Next
            End If
        ElseIf Not rwMVF.LinFuncRow Is Nothing Then
            Dim rwLin As dtsPelsaFen.LinFuncRow = rwMVF.LinFuncRow
            Dim rwsAvailAll() As dtsPelsaFen.AvailFuncRow = rwLin.GetAvailFuncRows
            rwsAvail = GetAvail(rwsAvailAll, rwVal, base.DEVICE.SIMUL_SENSOR)
            If rwVal.Avail Then
                Dim tmp As Double = rwLin.ScaleMax - rwLin.ScaleMin
                Dim Coeff As Double = If(tmp = 0, 0, (rwLin.RangeMax - rwLin.RangeMin) / tmp)
                ' Inverse of the decoding formula: with Scale 0..40 and Range 0..255, a control
                ' value of 8 gives 51. A result of 2^size or more makes PutValueIntoByteArray
                ' return False and leaves the bits untouched.
                Dim value As Double = (Convert.ToDouble(ucV.nudValue.Value) - rwLin.ScaleMin) * Coeff + rwLin.RangeMin
                PutValueIntoByteArray(value, rwLin.Offset, rwLin.Size)
            End If
        End If
        ' When enabling, each availability field not yet claimed gets ValueForAvailMin and its
        ' offset is recorded. When disabling, it gets a value just outside the window: Max+1 when
        ' Min is 0, otherwise Min-1. Offsets claimed earlier are skipped.
        SetAvail(rwsAvail, rwVal.Avail)
    End Sub

    ''' <summary>
    ''' Sets the learn bit for a subsequent sending of data
    ''' </summary>
    ''' <param name="org">EEP organization byte</param>
    ''' <remarks></remarks>
    Public Sub SetNoLearnTelegram(ByVal org As String)
        ' For A5 this sets bit offset 28, the same bit IsDataValid checks on receive, which is bit
        ' 3 of Data(Count-4). For D5 it sets bit 3 of the last element, and other orgs are left
        ' alone.
        Select Case org
            Case "A5"
                PutValueIntoByteArray(1, 28, 1)
            Case "D5"
                PutValueIntoByteArray(1, 4, 1)
        End Select
    End Sub

    ''' <summary>
    ''' Inclusive check against the linear scale limits of the value row.
    ''' </summary>
    Public Function CheckValue(ByVal ucV As ucSendValue, ByVal rwVal As dtsPelsaFen.ValueRow) As Boolean
        Return Convert.ToDouble(ucV.nudValue.Value) <= rwVal.MapValFuncRow.LinFuncRow.ScaleMax AndAlso _
        Convert.ToDouble(ucV.nudValue.Value) >= rwVal.MapValFuncRow.LinFuncRow.ScaleMin
    End Function

    ''' <summary>
    ''' Set the NU and T21 flags resp. to 0 if they can be varied.
    ''' </summary>
    ''' <remarks>For transmitted messages</remarks>
    Private Sub SetStatusByte(ByVal ButtonChecked As Boolean)
        Dim rwsMPF() As dtsPelsaFen.MapProfFuncRow = _rwChan.SimulSensorRow.ProfileRow.GetMapProfFuncRows
        ' Without a CommID the profile offers no flag commands, so the status byte stays as it is.
        If Not _rwChan.SimulSensorRow.ProfileRow.HasCommID Then Exit Sub
        Dim lstProfFunc As New List(Of String)
        For Each rwMPF As dtsPelsaFen.MapProfFuncRow In rwsMPF
            Dim descr As IEnumerable(Of String) = (From mpfc In rwMPF.GetMapProfFuncCommRows Select mpfc.ProfileCommandRow.CommandTitle)
            lstProfFunc.AddRange(descr)
        Next
        ' If only one of NU-0 and NU-1 is listed, that one is used; if both are listed, the button
        ' decides. T21 is 1 only when T21-1 is listed, and nothing changes when neither NU command
        ' exists.
        If lstProfFunc.Contains("NU-1") OrElse lstProfFunc.Contains("NU-0") Then
            Dim NU As String
            If Not lstProfFunc.Contains("NU-1") Then
                NU = "NU-0"
            ElseIf Not lstProfFunc.Contains("NU-0") Then
                NU = "NU-1"
            Else
                NU = If(ButtonChecked, "NU-1", "NU-0")
            End If
            Dim T21 As String = If(lstProfFunc.Contains("T21-1"), "T21-1", "T21-0")
            SetNU(NU = "NU-1")
            SetT21(T21 = "T21-1")
            ' The row keeps the status byte as two hex digits.
            _rwChan.SimulSensorRow.StatusByte = GetStatusByte.ToString("X2")
        End If
    End Sub

End Class
End Namespace
