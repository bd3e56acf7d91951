' Builds and removes the per-device value rows in the dtsPelsaFen dataset for received sensors,
' simulated sensors and transceivers, and keeps the availability of simulated send values
' consistent. Each Generate method adds one MapDeviceValue row for the device, then AddValues or
' AddTransValues creates one Value row per enum or linear function of the profile that passes a
' filter, sorted by Order. For sensors the filter uses a STATUS_STRUCT holding the NU, T21 or
' DIRECTION command titles that apply to the channel. The Delete methods remove the MapValFunc
' rows of the first mapping and then the mapping. CheckAvail uses the shared dictionary of send
' controls to mirror availability changes onto other values that share an offset.
Imports base
Imports PelsaFen.dtsPelsaFen
Imports HelpersSmallEd.Ctrls
Imports PelsaFen.ModbusScheduler
Imports PelsaFen.Register
Imports PelsaFen.SensorInfo

Public Class Values

    ''' <summary>
    ''' Dataset that every Generate, Add and Delete method changes directly.
    ''' </summary>
    Private _dts As dtsPelsaFen
    ''' <summary>
    ''' Received channel data indexed by ChanID - 1, so channel 1 is element 0; it supplies the
    ''' status byte and the NU and T21 bits.
    ''' </summary>
    Private _lstRecChnData As List(Of Data.ReceiveChannelData)
    ''' <summary>
    ''' Send channel data, indexed the same way; GenerateSimSensorValues writes NU and T21 into it
    ''' and then reads its status byte.
    ''' </summary>
    Private _lstSendChnData As List(Of Data.SendChannelData)
    ''' <summary>
    ''' Send controls keyed by Value row; CheckAvail updates only values that have an entry here and
    ''' clears every entry's changed flag.
    ''' </summary>
    Dim _dictucSend As Dictionary(Of ValueRow, ucSendValue)

    ''' <summary>
    ''' Keeps the caller's collections by reference, so entries the caller adds later are seen by
    ''' CheckAvail and the Generate methods.
    ''' </summary>
    Public Sub New(ByRef dts As dtsPelsaFen, lstRecChnData As List(Of Data.ReceiveChannelData), lstSendChnData As List(Of Data.SendChannelData), dictucSend As Dictionary(Of ValueRow, ucSendValue))
        _dts = dts
        _lstRecChnData = lstRecChnData
        _lstSendChnData = lstSendChnData
        _dictucSend = dictucSend
    End Sub

    ''' <summary>
    ''' Builds the values of a received sensor: stores its status byte as two uppercase hex digits
    ''' (5 becomes "05", 200 becomes "C8"), works out which NU/T21 or direction titles apply, then
    ''' adds one MapDeviceValue row and its filtered Value rows.
    ''' </summary>
    Public Sub GenerateSensorValues(rwChan As dtsPelsaFen.ReceiveChannelRow)
        'Get all ProfileFunc from current sensor
        Dim mfRows = rwChan.SensorRow.ProfileRow.GetMapProfFuncRows
        'Create MapDeviceValueRow for current sensor
        Dim rwMapDevVal As MapDeviceValueRow


        'Get all CommandTitles from matching profile
        Dim mfcRows As IEnumerable(Of String)
        Dim lst As List(Of String)

        'Set Statusbyte for sensor
        rwChan.SensorRow.StatusByte = _lstRecChnData(rwChan.ChanID - 1).GetStatusByte.ToString("X2")
        ' Without commands the struct fields keep their defaults, which AddValues never reads
        ' because it filters only when the profile's HasCommID is set.
        Dim statStruc As New STATUS_STRUCT

        'Only set T21/NU if profile has commands (CommID) 
        If rwChan.SensorRow.ProfileRow.HasCommID Then
            ' Collects the command titles of all functions of the profile into one list, so the
            ' checks below ask whether any function carries a title.
            lst = New List(Of String)
            For Each mfRow In mfRows
                mfcRows = mfRow.GetMapProfFuncCommRows().Select(Function(mpfc) mpfc.ProfileCommandRow.CommandTitle)
                lst.AddRange(mfcRows)
            Next

            'Only add NU/T21 to statusbyte if profile has NU/T21
            If lst.Contains("NU-1") OrElse lst.Contains("NU-0") Then
                ' NU and T21 are read from the live channel bits, e.g. NU set and T21 clear give
                ' "NU-1" and "T21-0"; T21 is filled even if the profile lists no T21 title.
                statStruc.NU = If(_lstRecChnData(rwChan.ChanID - 1).GetNU, "NU-1", "NU-0")
                statStruc.T21 = If(_lstRecChnData(rwChan.ChanID - 1).GetT21, "T21-1", "T21-0")
            Else
                ' Without NU titles the sensor is treated as direction-based: dir is DIRECTION-1
                ' if any function lists it, and blank NU and T21 make AddValues keep only
                ' functions with that title.
                statStruc.dir = If(lst.Contains("DIRECTION-1"), "DIRECTION-1", "")
                statStruc.NU = ""
                statStruc.T21 = ""
            End If
        End If

        ' One mapping row per call, with only the sensor slot filled; the Value rows created next
        ' hang off it.
        rwMapDevVal = _dts.MapDeviceValue.AddMapDeviceValueRow(rwChan.SensorRow, Nothing, Nothing)
        AddValues(mfRows, rwMapDevVal, statStruc)
    End Sub

    'Returns true if Sim-Sensor-Form should be marked
    Public Function GenerateSimSensorValues(rwChan As dtsPelsaFen.SendChannelRow, ButtonChecked As Boolean) As Boolean
        'Get all ProfileFunc from current sensor
        Dim mfRows = rwChan.SimulSensorRow.ProfileRow.GetMapProfFuncRows
        'Create MapDeviceValueRow for current sensor
        Dim rwMapDevVal As MapDeviceValueRow

        'Get all CommandTitles from matching profile
        Dim mfcRows As IEnumerable(Of String)
        Dim lst As List(Of String)

        ' Result is True only when the profile lists both NU-1 and NU-0, the case where
        ' ButtonChecked chooses NU.
        Dim retval = False

        Dim statStruc As New STATUS_STRUCT

        'Only set T21/NU if profile has commands (CommID) 
        If rwChan.SimulSensorRow.ProfileRow.HasCommID Then

            lst = New List(Of String)
            For Each mfRow In mfRows
                mfcRows = mfRow.GetMapProfFuncCommRows().Select(Function(mpfc) mpfc.ProfileCommandRow.CommandTitle)
                lst.AddRange(mfcRows)
            Next

            'Only add NU/T21 to statusbyte if profile has NU/T21
            If lst.Contains("NU-1") OrElse lst.Contains("NU-0") Then
                ' Worked cases: only NU-0 listed gives NU-0, only NU-1 gives NU-1, both give the
                ' button's choice and set the result.
                If lst.Contains("NU-1") = False Then
                    statStruc.NU = "NU-0"
                ElseIf lst.Contains("NU-0") = False Then
                    statStruc.NU = "NU-1"
                Else
                    statStruc.NU = If(ButtonChecked, "NU-1", "NU-0")
                    retval = True
                End If

                ' T21 comes from the profile, not the channel: T21-1 whenever any function lists
                ' it, even alongside T21-0.
                statStruc.T21 = If(lst.Contains("T21-1"), "T21-1", "T21-0")

                ' The chosen bits go into the send channel before the status byte is read below,
                ' so that byte reflects them; swapping the order would store the previous byte.
                _lstSendChnData(rwChan.ChanID - 1).SetNU(statStruc.NU = "NU-1")
                _lstSendChnData(rwChan.ChanID - 1).SetT21(statStruc.T21 = "T21-1")
            Else
                ' The send side looks for DIRECTION-2 where the receive side uses DIRECTION-1.
                statStruc.dir = If(lst.Contains("DIRECTION-2"), "DIRECTION-2", "")
                statStruc.NU = ""
                statStruc.T21 = ""
            End If

            'Set Statusbyte for sensor
            rwChan.SimulSensorRow.StatusByte = _lstSendChnData(rwChan.ChanID - 1).GetStatusByte.ToString("X2")
        End If

        ' Unlike the receive side, the status byte above is updated only when the profile has
        ' commands; this mapping fills only the simulated sensor slot.
        rwMapDevVal = _dts.MapDeviceValue.AddMapDeviceValueRow(Nothing, rwChan.SimulSensorRow, Nothing)
        AddValues(mfRows, rwMapDevVal, statStruc)

        Return retval
    End Function

    ''' <summary>
    ''' Builds the values of a transceiver from the given Profile rather than from the channel, with
    ''' no status filtering; AddTransValues chooses the functions.
    ''' </summary>
    Public Sub GenerateTransValues(rwChan As dtsPelsaFen.ActuatorChannelRow, Profile As ProfileRow)
        'Get all ProfileFunc from current sensor
        Dim mfRows = Profile.GetMapProfFuncRows
        'Create MapDeviceValueRow for current sensor
        Dim rwMapDevVal As MapDeviceValueRow

        rwMapDevVal = _dts.MapDeviceValue.AddMapDeviceValueRow(Nothing, Nothing, rwChan.TransceiverRow)
        AddTransValues(mfRows, rwMapDevVal)
    End Sub

    ''' <summary>
    ''' For each profile function that passes the status filter, creates one Value row for its enum
    ''' function and one for its linear function, each with its own new MapValFunc row, then adds
    ''' them to the table by ascending Order.
    ''' </summary>
    Public Sub AddValues(fr As MapProfFuncRow(), MapDevVal As MapDeviceValueRow, statStr As STATUS_STRUCT)
        Dim lst As New List(Of ValueRow)
        Dim mvr As MapValFuncRow
        'Get MapProfFuncCommRows
        Dim mfcRows As IEnumerable(Of String)

        With _dts
            'Create new value-rows (to avoid save) from all EnumFunc and LinFunc in current profile
            For Each mpf In fr
                'Only add enum/lin functions to sensor-values if profile has commands (CommID) and func is available after last-command
                mfcRows = mpf.GetMapProfFuncCommRows().Select(Function(mpfc) mpfc.ProfileCommandRow.CommandTitle)

                ' With commands, a function is kept if it lists dir, or if it lists both the NU
                ' and the T21 title; e.g. NU "NU-1" and T21 "T21-0" skip a function tagged NU-1
                ' and T21-1. VB string comparison treats Nothing as empty, so an unset dir fails
                ' the first test.
                If mpf.ProfileRow.HasCommID Then
                    If mpf.ProfileRow.HasCommID AndAlso
                       statStr.dir <> "" AndAlso
                       mfcRows.Contains(statStr.dir) Then
                        ' go on
                    Else
                        If statStr.NU <> "" AndAlso
                           mfcRows.Contains(statStr.NU) AndAlso
                           statStr.T21 <> "" AndAlso
                           mfcRows.Contains(statStr.T21) Then

                        Else
                            Continue For
                        End If
                    End If
                End If

                If mpf.EnumFuncRow IsNot Nothing Then
                    mvr = .MapValFunc.AddMapValFuncRow(mpf.EnumFuncRow, Nothing)
                    ' NewValueRow gives a detached row, so values can be sorted before they enter
                    ' the table; the MapValFunc row above is added at once.
                    Dim rwVal As ValueRow = .Value.NewValueRow
                    rwVal.MapDeviceValueRow = MapDevVal
                    rwVal.MapValFuncRow = mvr
                    rwVal.Order = mpf.EnumFuncRow.Order
                    rwVal.ValueTitle = mpf.EnumFuncRow.FunctionTitle
                    rwVal.ValueText = ""
                    rwVal.Avail = True
                    lst.Add(rwVal)
                End If

                ' A function with both an enum and a linear row yields two values.
                If mpf.LinFuncRow IsNot Nothing Then
                    mvr = .MapValFunc.AddMapValFuncRow(Nothing, mpf.LinFuncRow)
                    Dim rwVal As ValueRow = .Value.NewValueRow
                    rwVal.MapDeviceValueRow = MapDevVal
                    rwVal.MapValFuncRow = mvr
                    rwVal.Order = mpf.LinFuncRow.Order
                    rwVal.ValueTitle = mpf.LinFuncRow.FunctionTitle
                    rwVal.ValueText = ""
                    rwVal.Avail = True
                    lst.Add(rwVal)
                End If
            Next

            'Sort values by FuncOrder and add to _dts.Value
            lst.Sort(Function(x, y) x.Order.CompareTo(y.Order))
            ' Rows enter the Value table in ascending Order; List.Sort is unstable, so rows with
            ' equal Order may come in either order.
            For Each rwVal In lst
                .Value.AddValueRow(rwVal)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Like AddValues but without the status filter: keeps only functions listing DIRECTION-1 whose
    ''' enum or linear offset lies in 8 to 15 inclusive, so offset 7 or 16 is left out.
    ''' </summary>
    Public Sub AddTransValues(fr As MapProfFuncRow(), MapDevVal As MapDeviceValueRow)
        Dim lst As New List(Of ValueRow)
        Dim mvr As MapValFuncRow
        'Get MapProfFuncCommRows
        Dim mfcRows As IEnumerable(Of String)

        With _dts
            'Create new value-rows (to avoid save) from all EnumFunc and LinFunc in current profile
            For Each mpf In fr
                'Only enum/lin functions with DIRECTION-1 and an offset from 8 to 15
                mfcRows = mpf.GetMapProfFuncCommRows().Select(Function(mpfc) mpfc.ProfileCommandRow.CommandTitle)
                If mfcRows.Contains("DIRECTION-1") AndAlso mpf.EnumFuncRow IsNot Nothing AndAlso mpf.EnumFuncRow.Offset >= 8 AndAlso mpf.EnumFuncRow.Offset <= 15 Then
                    mvr = .MapValFunc.AddMapValFuncRow(mpf.EnumFuncRow, Nothing)
                    Dim rwVal As ValueRow = .Value.NewValueRow
                    rwVal.MapDeviceValueRow = MapDevVal
                    rwVal.MapValFuncRow = mvr
                    rwVal.Order = mpf.EnumFuncRow.Order
                    rwVal.ValueTitle = mpf.EnumFuncRow.FunctionTitle
                    rwVal.ValueText = ""
                    rwVal.Avail = True
                    lst.Add(rwVal)
                End If

                ' Enum and linear rows are tested separately, so one may pass while the other's
                ' offset is out of range.
                If mfcRows.Contains("DIRECTION-1") AndAlso mpf.LinFuncRow IsNot Nothing AndAlso mpf.LinFuncRow.Offset >= 8 AndAlso mpf.LinFuncRow.Offset <= 15 Then
                    mvr = .MapValFunc.AddMapValFuncRow(Nothing, mpf.LinFuncRow)
                    Dim rwVal As ValueRow = .Value.NewValueRow
                    rwVal.MapDeviceValueRow = MapDevVal
                    rwVal.MapValFuncRow = mvr
                    rwVal.Order = mpf.LinFuncRow.Order
                    rwVal.ValueTitle = mpf.LinFuncRow.FunctionTitle
                    rwVal.ValueText = ""
                    rwVal.Avail = True
                    lst.Add(rwVal)
                End If
            Next

            'Sort values by FuncOrder and add to _dts.Value
            lst.Sort(Function(x, y) x.Order.CompareTo(y.Order))
            For Each rwVal In lst
                .Value.AddValueRow(rwVal)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Removes the MapValFunc row behind each value of the sensor's first mapping, then that
    ''' mapping; a sensor without a mapping is left as is.
    ''' </summary>
    Public Sub DeleteSensorValues(rwChan As dtsPelsaFen.ReceiveChannelRow)
        Dim rwMapDevVals = rwChan.SensorRow.GetMapDeviceValueRows
        If rwMapDevVals.Length = 0 Then Exit Sub
        ' Value rows are fetched while the mapping still exists, since they are found through it.
        Dim valrows = rwMapDevVals(0).GetValueRows
        For Each rwVal In valrows
            _dts.MapValFunc.RemoveMapValFuncRow(rwVal.MapValFuncRow)
        Next
        _dts.MapDeviceValue.RemoveMapDeviceValueRow(rwMapDevVals(0))
    End Sub

    ''' <summary>
    ''' Same steps as DeleteSensorValues, for the simulated sensor of a send channel.
    ''' </summary>
    Public Sub DeleteSimSensorValues(rwChan As dtsPelsaFen.SendChannelRow)
        Dim rwMapDevVals = rwChan.SimulSensorRow.GetMapDeviceValueRows
        If rwMapDevVals.Length = 0 Then Exit Sub
        Dim valrows = rwMapDevVals(0).GetValueRows
        For Each rwVal In valrows
            _dts.MapValFunc.RemoveMapValFuncRow(rwVal.MapValFuncRow)
        Next
        _dts.MapDeviceValue.RemoveMapDeviceValueRow(rwMapDevVals(0))
    End Sub

    ''' <summary>
    ''' Same steps for the transceiver of an actuator channel.
    ''' </summary>
    Public Sub DeleteTransValues(rwChan As dtsPelsaFen.ActuatorChannelRow)
        Dim rwMapDevVals = rwChan.TransceiverRow.GetMapDeviceValueRows
        If rwMapDevVals.Length = 0 Then Exit Sub
        Dim valrows = rwMapDevVals(0).GetValueRows
        For Each rwVal In valrows
            _dts.MapValFunc.RemoveMapValFuncRow(rwVal.MapValFuncRow)
        Next
        _dts.MapDeviceValue.RemoveMapDeviceValueRow(rwMapDevVals(0))
    End Sub

    ''' <summary>
    ''' Spreads the availability of one send value onto sibling values whose availability rules
    ''' share an offset, and mirrors each change onto the matching control. With init set, a value
    ''' whose control the user changed is left alone and changed flags are kept; otherwise all flags
    ''' are cleared at the end.
    ''' </summary>
    Public Sub CheckAvail(rwVal As ValueRow, init As Boolean)
        Dim uc As ucSendValue
        ' uc stays Nothing when the value has no control, so the init check below does not exit.
        If _dictucSend.ContainsKey(rwVal) Then uc = _dictucSend(rwVal)

        If (init AndAlso uc IsNot Nothing AndAlso uc.changed) Then Exit Sub

        'Get MapFuncs
        Dim senrc As SimulSensorRow = rwVal.MapDeviceValueRow.SimulSensorRow
        ' Only values of simulated sensors are handled; values of received sensors or transceivers
        ' return here.
        If senrc Is Nothing Then Exit Sub
        Dim prrc = senrc.ProfileRow

        'Get Availabilities of all functions
        Dim availFuncs = prrc.GetMapProfFuncRows().Where(Function(rwMapProfFunc) rwMapProfFunc.AvailFuncRow IsNot Nothing).Select(Function(rwMapProfFunc) rwMapProfFunc.AvailFuncRow)

        'Get availabilities of EnumFuncs
        Dim availSet = prrc.GetMapProfFuncRows().Where(Function(rwMapProfFunc) rwMapProfFunc.EnumFuncRow IsNot Nothing).Select(Function(rwMapProfFunc) rwMapProfFunc.EnumFuncRow)

        'Group functions by offset
        If availFuncs Is Nothing Then Exit Sub
        ' Groups every availability rule of the profile by Offset; groups with fewer than two
        ' rules are skipped below, as a lone rule has no sibling to change.
        Dim availFuncsGroup = availFuncs.GroupBy(Function(rwAvail) rwAvail.Offset, Function(Offset, e) New With {Key .Offset = Offset, Key .OffsetGroup = e})

        Dim rwMapValFunc = rwVal.MapValFuncRow
        'Get all availible functions for current value
        availFuncs = If(rwMapValFunc.EnumFuncRow Is Nothing, rwMapValFunc.LinFuncRow.GetAvailFuncRows, rwMapValFunc.EnumFuncRow.GetAvailFuncRows)
        ' availFuncs now holds only the rules of this value's own function, while availFuncsGroup
        ' keeps the earlier profile-wide query it was built from. The count decides whether
        ' unavailability spreads.
        Dim cntAvailFuncs = availFuncs.Count

        'Check availabilities of all the functions
        For Each availFunc As AvailFuncRow In availFuncs

            For Each avGroup In availFuncsGroup
                'If avGroup has only one element of if availFunc is not included in avGroup, skipp avGroup
                If avGroup.OffsetGroup.Count < 2 OrElse
                    Not avGroup.OffsetGroup.Contains(availFunc) Then Continue For

                ' Set once the first shared sibling range of this group has been made available;
                ' siblings handled after that take the clearing path instead.
                Dim grouppassed = False

                For Each rwAvSet In avGroup.OffsetGroup
                    'Skip availFunc itself
                    If rwAvSet Is availFunc Then
                        Continue For
                    End If

                    'Check if rwAvSet is needed for avail 
                    Dim groupavails = avGroup.OffsetGroup.Where(Function(rwAvGrp) rwAvGrp.ValueForAvailMin = rwAvSet.ValueForAvailMin AndAlso rwAvGrp.ValueForAvailMax = rwAvSet.ValueForAvailMax)

                    ' A sibling's value row is found through its first MapValFunc row; siblings
                    ' without one are skipped.
                    Dim mapRowVals As MapValFuncRow() = If(rwAvSet.EnumFuncRow Is Nothing, rwAvSet.LinFuncRow.GetMapValFuncRows(), rwAvSet.EnumFuncRow.GetMapValFuncRows())

                    If mapRowVals.Length > 0 Then
                        Dim rwVals As ValueRow() = mapRowVals(0).GetValueRows
                        If rwVals.Length > 0 Then

                            Dim ucEnum As ucSendValue = If(_dictucSend.ContainsKey(rwVals(0)), _dictucSend(rwVals(0)), Nothing)

                            ' Sibling with the same min/max range as the current rule: it follows
                            ' the current value when that becomes available, but is cleared only
                            ' if the current value has exactly one rule.
                            If rwAvSet.ValueForAvailMax = availFunc.ValueForAvailMax AndAlso rwAvSet.ValueForAvailMin = availFunc.ValueForAvailMin Then
                                Dim OffsetEnums = availSet.Where(Function(x) x.Offset = availFunc.Offset)
                                If rwVal.Avail Then
                                    rwVals(0).Avail = True
                                    If ucEnum IsNot Nothing Then
                                        ucEnum.SetAvail(True)
                                    End If
                                Else
                                    If cntAvailFuncs = 1 Then
                                        rwVals(0).Avail = False
                                        If ucEnum IsNot Nothing Then
                                            ucEnum.SetAvail(False)
                                        End If
                                    End If
                                End If
                            Else
                                ' Sibling with a different range: it is cleared whenever the
                                ' current value is available.
                                If rwVal.Avail Then
                                    rwVals(0).Avail = False
                                    If ucEnum IsNot Nothing Then
                                        ucEnum.SetAvail(False)
                                    End If
                                ElseIf cntAvailFuncs > 1 AndAlso groupavails.Count > 1 Then
                                    If grouppassed = False Then
                                        For Each rwAv In groupavails
                                            Dim MapValFunc As MapValFuncRow() = If(rwAv.EnumFuncRow Is Nothing, rwAv.LinFuncRow.GetMapValFuncRows(), rwAv.EnumFuncRow.GetMapValFuncRows)
                                            If MapValFunc.Length > 0 Then
                                                Dim ValRows = MapValFunc(0).GetValueRows
                                                If ValRows.Length > 0 Then
                                                    Dim ucAv As ucSendValue = If(_dictucSend.ContainsKey(ValRows(0)), _dictucSend(ValRows(0)), Nothing)
                                                    ValRows(0).Avail = True
                                                    If ucAv IsNot Nothing Then
                                                        ucAv.SetAvail(True)
                                                    End If
                                                End If
                                            End If
                                        Next
                                        grouppassed = True
                                    Else
                                        If ucEnum IsNot Nothing AndAlso ucEnum.changed Then
                                            Continue For
                                        Else
                                            rwVals(0).Avail = False
                                            If ucEnum IsNot Nothing Then
                                                ucEnum.SetAvail(False)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            Next
        Next
        ' With init the changed flags survive for later calls; any other call clears every
        ' control's flag once propagation is done.
        If init Then Exit Sub
        For Each uc In _dictucSend.Values
            uc.changed = False
        Next
    End Sub

End Class
