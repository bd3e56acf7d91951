' Stand-in for FormX of the maker's helper library HelpersSmallEd: ties a data set to its form and
' to the XML file it belongs to, and fills it from that file, as PelsaFen calls them
' (dts.Register(form, flag).DataFile(path).Fill(), FormX.Fill(FormX.DataFile(dts, path))).
Imports System.Data
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms

Public Module FormX

    Private ReadOnly Forms As New ConditionalWeakTable(Of DataSet, Form)
    Private ReadOnly Files As New ConditionalWeakTable(Of DataSet, String)

    ''' <summary>
    ''' Ties the data set to its form and returns the data set. The one caller passes False for the
    ''' flag and needs nothing beyond the tie, so the flag changes nothing here.
    ''' </summary>
    <Extension()>
    Public Function Register(dts As DataSet, frm As Form, flag As Boolean) As DataSet
        Forms.Remove(dts)
        Forms.Add(dts, frm)
        Return dts
    End Function

    ''' <summary>Remembers the XML file the data set belongs to and returns the data set.</summary>
    <Extension()>
    Public Function DataFile(dts As DataSet, path As String) As DataSet
        Files.Remove(dts)
        Files.Add(dts, path)
        Return dts
    End Function

    ''' <summary>Clears the data set and reads its XML file into it; returns the data set.</summary>
    <Extension()>
    Public Function Fill(dts As DataSet) As DataSet
        Dim path As String = Nothing
        If Not Files.TryGetValue(dts, path) Then
            Throw New InvalidOperationException("FormX.Fill: no DataFile given for the data set.")
        End If
        dts.Clear()
        dts.ReadXml(path)
        Return dts
    End Function

End Module
