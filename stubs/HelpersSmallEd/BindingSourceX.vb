' Stand-in for BindingSourceX of the maker's helper library HelpersSmallEd: the typed row behind a
' binding source's item (At) and a filter with its value filled in (FilterX), as PelsaFen calls them.
Imports System.Data
Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms

Public Module BindingSourceX

    ''' <summary>The typed row behind the current item; Nothing when there is none.</summary>
    <Extension()>
    Public Function At(Of T As DataRow)(bs As BindingSource) As T
        If bs Is Nothing OrElse bs.Position < 0 OrElse bs.Position >= bs.Count Then Return Nothing
        Return RowOf(Of T)(bs.Current)
    End Function

    ''' <summary>The typed row behind the item at index; Nothing when there is none.</summary>
    <Extension()>
    Public Function At(Of T As DataRow)(bs As BindingSource, index As Integer) As T
        If bs Is Nothing OrElse index < 0 OrElse index >= bs.Count Then Return Nothing
        Return RowOf(Of T)(bs(index))
    End Function

    Private Function RowOf(Of T As DataRow)(item As Object) As T
        Dim view = TryCast(item, DataRowView)
        If view IsNot Nothing Then Return TryCast(view.Row, T)
        Return TryCast(item, T)
    End Function

    ''' <summary>
    ''' Sets the Filter of bs to filter with its "?" replaced by value written as a filter literal:
    ''' strings quoted, numbers and booleans as such, Nothing/DBNull as NULL.
    ''' </summary>
    <Extension()>
    Public Sub FilterX(bs As BindingSource, filter As String, value As Object)
        Dim i = filter.IndexOf("?"c)
        bs.Filter = If(i < 0, filter, filter.Substring(0, i) & Literal(value) & filter.Substring(i + 1))
    End Sub

    Private Function Literal(value As Object) As String
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return "NULL"
        If TypeOf value Is Boolean Then Return If(CBool(value), "True", "False")
        If TypeOf value Is String OrElse TypeOf value Is Char OrElse TypeOf value Is Guid Then
            Return "'" & value.ToString().Replace("'", "''") & "'"
        End If
        If TypeOf value Is Date Then Return "#" & CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "#"
        Dim f = TryCast(value, IFormattable)
        If f IsNot Nothing Then Return f.ToString(Nothing, CultureInfo.InvariantCulture)
        Return "'" & value.ToString().Replace("'", "''") & "'"
    End Function

End Module
