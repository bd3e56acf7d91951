Imports System.Windows.Forms
Imports PelsaFen.SensorInfo
Imports PelsaFen.Register

Namespace Data
''' <summary>
''' Abstract class for the data of a valid channel. The class was implemented because
''' the old SensorChannels.dll and the new STCChannels.dll work differently.
''' The old DLL was based on events for the data and the SensorChannel object
''' was used in the main program.
''' The new DLL uses methods to provide data and the MainForm holds a reference to
''' the appropriate ReceiveChannelData object. The ChannelInfo object in this class
''' is used to get telegrams from other objects for the data.
''' </summary>
''' <remarks></remarks>
Public MustInherit Class ChannelData(Of T As DataRow, T1 As BaseRegister(Of T))
    ''' <summary>
    ''' Location for the data. First byte is at 0.
    ''' </summary>
    ''' <remarks></remarks>
    Protected Data As New List(Of Byte)

    ''' <summary>
    ''' The maximal length of the byte array in bytes.
    ''' </summary>
    ''' <remarks></remarks>
    Private _number As Integer

    ''' <summary>
    ''' List with the byte offsets of fields, which have entries in the tblAvail table.
    ''' </summary>
    ''' <remarks></remarks>
    Protected AvailOffsets As New List(Of UInt32)

    ''' <summary>
    ''' StatusByte
    ''' </summary>
    ''' <remarks></remarks>
    Protected _statusByte As New cStatusByte

    ''' <summary>
    ''' tblChannel row for the receiving channel
    ''' </summary>
    ''' <remarks></remarks>
    Protected Property _rwChan As T

    ''' <summary>
    ''' View to ChannelInfo register object
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Register As T1


    ''' <summary>
    ''' DataReady event for ChannelInfo
    ''' </summary>
    ''' <remarks></remarks>
    Public Event DataReady As EventHandler(Of DataArgs)

    ''' <summary>
    ''' Trigger for the DataReady event
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub OnDataReady(sender As Object, e As DataArgs)
        RaiseEvent DataReady(sender, e)
    End Sub

    ''' <summary>
    ''' Initializes the data array with zeros.
    ''' </summary>
    ''' <param name="nmb">Maximum length in bytes</param>
    ''' <remarks></remarks>
    Public Sub InitData(ByVal nmb As Integer)
        Data.Clear()
        ' Only this overload sets _number, so ClearData restores the length last given here, or 0
        ' if it was never called.
        _number = nmb
        For i As Integer = 0 To _number - 1
            Data.Add(0)
        Next
    End Sub

    ''' <summary>
    ''' Initializes the data array with the values from the argument
    ''' </summary>
    ''' <param name="NewData"></param>
    ''' <remarks></remarks>
    Public Sub InitData(ByVal NewData As List(Of Byte))
        Data.Clear()
        For i As Integer = 0 To NewData.Count - 1
            ' The argument is stored in reverse order, which matches the bit addressing used by
            ' the field readers and writers.
            Data.Add(NewData(NewData.Count - 1 - i))
        Next
    End Sub

    ''' <summary>
    ''' Provides the values of the data array.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData() As List(Of Byte)
        ' The internal list itself is returned, so changes by the caller alter the channel data.
        Return Data
    End Function

    ''' <summary>
    ''' Sets all values in the data array to zero.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearData()
        InitData(_number)
        ' The availability bits recorded by SetAvail went with the old data.
        AvailOffsets.Clear()
    End Sub

    ''' <summary>
    ''' Provides the status byte
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetStatusByte() As Byte
        Return _statusByte.StatusByte
    End Function

    ''' <summary>
    ''' Provides the NU flag
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetNU() As Boolean
        Return _statusByte.NU
    End Function

    ''' <summary>
    ''' Sets the NU flag
    ''' </summary>
    ''' <param name="NU"></param>
    ''' <remarks></remarks>
    Public Sub SetNU(ByVal NU As Boolean)
        _statusByte.NU = NU
    End Sub

    ''' <summary>
    ''' Checks whether the NU flag has changed.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsNUChanged() As Boolean
        Return Not (_statusByte.OldNU = _statusByte.NU)
    End Function

    ''' <summary>
    ''' Provides the T21 flag
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetT21() As Boolean
        Return _statusByte.T21
    End Function

    ''' <summary>
    ''' Sets the T21 flag in the status byte
    ''' </summary>
    ''' <param name="T21"></param>
    ''' <remarks></remarks>
    Public Sub SetT21(ByVal T21 As Boolean)
        _statusByte.T21 = T21
    End Sub

    ''' <summary>
    ''' Updates the textboxes of the ChannelForm
    ''' </summary>
    ''' <param name="lstTB">Collection of textboxes</param>
    ''' <remarks></remarks>
    Public Sub SetTBData(ByRef lstTB As List(Of TextBox))
        ' When there are more textboxes than bytes, nothing is updated. Textbox i shows telegram
        ' byte i in two hex digits.
        If lstTB.Count > Data.Count Then Exit Sub
        For i As Integer = 0 To lstTB.Count - 1
            lstTB(i).Text = Data(Data.Count - 1 - i).ToString("X2")
        Next
    End Sub

    ''' <summary>
    ''' Calculates the value for a function in the MapValFunc table
    ''' </summary>
    ''' <param name="rwVal"></param>
    ''' <param name="Dev">Device type</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CalculateValue(ByRef rwVal As dtsPelsaFen.ValueRow, ByVal dev As base.DEVICE) As Boolean
        'value interpretation for enum
        Dim rwMVF As dtsPelsaFen.MapValFuncRow = rwVal.MapValFuncRow
        If Not rwMVF.EnumFuncRow Is Nothing Then
            Dim RwEnum As dtsPelsaFen.EnumFuncRow = rwMVF.EnumFuncRow
            Dim lstAvail As List(Of dtsPelsaFen.AvailFuncRow) = GetAvail(RwEnum.GetAvailFuncRows, rwVal, dev)
            If Not IsFuncAllowed(lstAvail) Then
                rwVal.Avail = False
                Return False
            End If
            rwVal.Avail = True
            rwVal.ValueTitle = RwEnum.FunctionTitle
            Dim value As UInt32 = GetValueFromByteArray(RwEnum.Offset, RwEnum.Size)
            ' Check which entry to attach
            Dim arrEnumT() As dtsPelsaFen.EnumTRow = RwEnum.GetEnumTRows
            For Each rwEnumT As dtsPelsaFen.EnumTRow In arrEnumT
                ' The first EnumT row whose inclusive range holds the value wins; if none matches,
                ' ValueText keeps its previous text.
                If value >= rwEnumT.RangeMin AndAlso value <= rwEnumT.RangeMax Then
                    rwVal.ValueText = rwEnumT.Value
                    Exit For
                End If
            Next
            'value interpretation for linear
        ElseIf Not rwMVF.LinFuncRow Is Nothing Then
            Dim rwLin As dtsPelsaFen.LinFuncRow = rwMVF.LinFuncRow
            Dim lstAvail As List(Of dtsPelsaFen.AvailFuncRow) = GetAvail(rwLin.GetAvailFuncRows, rwVal, dev)
            If Not IsFuncAllowed(lstAvail) Then
                rwVal.Avail = False
                Return False
            End If
            rwVal.Avail = True
            rwVal.ValueTitle = rwLin.FunctionTitle
            Dim value As UInt32 = GetValueFromByteArray(rwLin.Offset, rwLin.Size)
            Dim tmp As Integer = rwLin.RangeMax - rwLin.RangeMin
            ' A zero raw range gives coefficient 0, so every raw value shows as ScaleMin.
            Dim CoeffLin As Double = If(tmp = 0, 0, (rwLin.ScaleMax - rwLin.ScaleMin) / tmp)
            ' Raw range 0..255 mapped to scale 0..40 turns raw 51 into 8.0.
            Dim nmbRes As Double = CoeffLin * (value - rwLin.RangeMin) + rwLin.ScaleMin
            Dim nmbPlaces As Integer = 0
            ' The step size sets the decimals shown: 0.5 gives 1 place, 0.05 gives 2, 0.001 gives
            ' 3.
            Select Case rwLin.Increment
                Case Is >= 1
                    nmbPlaces = 0
                Case Is >= 0.1D
                    nmbPlaces = 1
                Case Is >= 0.01D
                    nmbPlaces = 2
                Case Else
                    nmbPlaces = 3
            End Select
            rwVal.ValueText = nmbRes.ToString("F" & nmbPlaces.ToString) & "  " & rwLin.Unit
        End If
        ' A row with neither an enum nor a linear function returns True unchanged.
        Return True
    End Function

    ''' <summary>
    ''' Provides a value from the data array
    ''' </summary>
    ''' <param name="offset"></param>
    ''' <param name="size"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetValueFromByteArray(ByVal offset As UInt32, ByVal size As Integer) As UInt32
        'check, whether message gets beyond the maximal length (8 bit times length in byte)
        If offset + size > Data.Count * 8 Then
            Return 0
        End If
        Dim result As UInt32 = 0
        For i As Integer = 0 To size - 1
            ' Offset counts bits from the most significant bit of the last list element, so the
            ' first telegram byte sits at the end of Data. For example, offset 10 with size 4
            ' reads bits 5..2 of Data(Count-2), most significant first.
            Dim iPos As Integer = Data.Count - 1 - ((i + offset) \ 8)
            Dim iShift As Integer = 7 - ((i + offset) Mod 8)
            Dim bWhat As Byte = 1 << iShift
            Dim Bit As Boolean = Not (Data(iPos) And bWhat) = 0
            Dim iPos2 As Integer = size - 1 - i
            If Bit Then
                ' The result holds at most 32 bits, so Size above 32 cannot be represented.
                result = result Or (1UI << iPos2)
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Puts a value into the data array
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="offset"></param>
    ''' <param name="size"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function PutValueIntoByteArray(ByVal value As UInt32, ByVal offset As UInt32, ByVal size As Integer) As Boolean
        ' A value needing more than Size bits, or a field past the end, returns False and leaves
        ' Data unchanged.
        If 2 ^ size <= value OrElse offset + size > Data.Count * 8 Then
            Return False
        End If
        For i As Integer = 0 To size - 1
            Dim iPos As Integer = Data.Count - 1 - ((i + offset) \ 8)
            Dim iShift As Integer = 7 - ((i + offset) Mod 8)
            Dim Bit As Boolean = Not ((value And (1 << (size - 1 - i))) = 0)
            Dim bWhat As Byte = 1 << iShift
            If Bit Then
                ' Only the field's own bits are changed; neighbouring fields in the same byte keep
                ' their values.
                Data(iPos) = Data(iPos) Or bWhat
            Else
                Data(iPos) = Data(iPos) And Not bWhat
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Checks, whether a function in the table MapValFunc may be activated.
    ''' </summary>
    ''' <param name="rwsAvail">Array with entries in the table AvailFunc</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function IsFuncAllowed(ByVal rwsAvail As List(Of dtsPelsaFen.AvailFuncRow)) As Boolean
        ' No AvailFunc rows means the function is always allowed.
        If rwsAvail.Count = 0 Then Return True
        For Each rwAvail As dtsPelsaFen.AvailFuncRow In rwsAvail
            Dim value As UInt32 = GetValueFromByteArray(rwAvail.Offset, rwAvail.Size)
            ' Every AvailFunc row must hold an in-range value, bounds inclusive; Exit Function
            ' returns the default False on the first miss.
            If value < rwAvail.ValueForAvailMin OrElse value > rwAvail.ValueForAvailMax Then Exit Function
        Next
        Return True
    End Function

    ''' <summary>
    ''' Clears the list of set AvailFunc events
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ResetOffsets()
        AvailOffsets.Clear()
    End Sub

    ''' <summary>
    ''' Handles the setting of AvailFunc events for the data array
    ''' </summary>
    ''' <param name="rwsAvail"></param>
    ''' <param name="Avail"></param>
    ''' <remarks>
    ''' The setting of a bit in the data array may be required several times due
    ''' to a neighbouring field with its own AvailFunc event.
    ''' The related AvailFunc call is then ignored.
    ''' </remarks>
    Protected Sub SetAvail(ByVal rwsAvail As List(Of dtsPelsaFen.AvailFuncRow), ByVal Avail As Boolean)
        If Avail Then
            For Each rwAvail As dtsPelsaFen.AvailFuncRow In rwsAvail
                ' An offset already recorded by an enabling call keeps its value until
                ' ResetOffsets or ClearData, so the first field that enables a shared bit wins.
                If AvailOffsets.Contains(rwAvail.Offset) Then Continue For
                PutValueIntoByteArray(rwAvail.ValueForAvailMin, rwAvail.Offset, rwAvail.Size)
                AvailOffsets.Add(rwAvail.Offset)
            Next
        Else
            For Each rwAvail As dtsPelsaFen.AvailFuncRow In rwsAvail
                If AvailOffsets.Contains(rwAvail.Offset) Then Continue For
                ' Disabling never records the offset, so a later enabling call in the same pass
                ' can still overwrite it.
                If rwAvail.ValueForAvailMin = 0 Then
                    ' A value just outside the allowed range is written to mark the field as
                    ' unavailable. The write is refused when Max+1 does not fit in Size bits (Min
                    ' 0, Max 1, Size 1 gives 2).
                    PutValueIntoByteArray(rwAvail.ValueForAvailMax + 1, rwAvail.Offset, rwAvail.Size)
                Else
                    PutValueIntoByteArray(rwAvail.ValueForAvailMin - 1, rwAvail.Offset, rwAvail.Size)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Retrieves the array of rows from the AvailFunc table.
    ''' </summary>
    ''' <param name="rwsAvailAll">Array with all available rows in the assigned profiles</param>
    ''' <param name="rwVal">Row from the table Value</param>
    ''' <param name="Dev">DeviceType</param>
    ''' <returns></returns>
    ''' <remarks>The array only contains components for functions from
    ''' the profiles of this ChannelInfo object.
    ''' It needs information from the Value table to determine profiles.
    ''' </remarks>
    Protected Function GetAvail(ByVal rwsAvailAll() As dtsPelsaFen.AvailFuncRow, ByRef rwVal As dtsPelsaFen.ValueRow, ByVal Dev As base.DEVICE) As List(Of dtsPelsaFen.AvailFuncRow)
        Dim rwsMPF() As dtsPelsaFen.MapProfFuncRow = Nothing
        ' Dev must be one of these three values; otherwise rwsMPF stays Nothing for the join.
        Select Case Dev
            Case base.DEVICE.SENSOR
                rwsMPF = rwVal.MapDeviceValueRow.SensorRow.ProfileRow.GetMapProfFuncRows
            Case base.DEVICE.SIMUL_SENSOR
                rwsMPF = rwVal.MapDeviceValueRow.SimulSensorRow.ProfileRow.GetMapProfFuncRows
            Case base.DEVICE.TRANSCEIVER
                rwsMPF = rwVal.MapDeviceValueRow.TransceiverRow.ProfileRow.GetMapProfFuncRows
        End Select
        ' Only AvailFunc rows referenced by this device's profile are kept; a row referenced by
        ' several MapProfFunc rows appears once per reference.
        Return (From mpr In rwsMPF
             Join rwAvail In rwsAvailAll
      On mpr.AvailFuncRow Equals rwAvail
                Select rwAvail).ToList()
    End Function

    ''' <summary>
    ''' Checks whether the data of the channel are valid
    ''' </summary>
    ''' <param name="org"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function IsDataValid(ByVal org As String) As Boolean
        Dim result As Boolean = True
        Select Case org
            Case "A5"
                ' for quick check whether Data is valid rorg Bit should be set
                result = GetValueFromByteArray(28, 1) = 1
        End Select
        Return result
    End Function

End Class

End Namespace
