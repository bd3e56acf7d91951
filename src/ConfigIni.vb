''' <summary>
''' Keeps INI-style settings in memory as named sections, each mapping keys to string values, and
''' reads or writes them as Windows-1252 text. LoadFile walks the file line by line, and a bracketed
''' line changes the current section. Every other nonblank line is stored under that section through
''' SetValue, so keys that come before any header land under an empty section name. A key that is
''' set again replaces the earlier value. WriteFile writes the whole dictionary back, one header per
''' section followed by its key=value lines.
''' </summary>
Public Class ConfigIni

    Private Config As New Dictionary(Of String, Dictionary(Of String, String))

    Public Sub LoadFile(path As String)
        Dim line As String = ""
        Dim sec As String = ""

        Using sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding(1252))
            While Not sr.EndOfStream
                line = sr.ReadLine()
                If line.StartsWith("[") Then
                    ' Drops the first and last characters, so a header must end with "]": "[Main]"
                    ' (6 chars) gives Substring(1, 4) = "Main".
                    sec = line.Substring(1, line.Length - 2)
                ElseIf Not String.IsNullOrWhiteSpace(line) Then
                    ' Each such line must contain "=". Only the parts before the first and second
                    ' "=" are used, so "Port=502" stores key "Port" with value "502".
                    Me.SetValue(sec, line.Split("="c)(0), line.Split("="c)(1))
                End If
            End While
        End Using
    End Sub

    Public Function SecExists(sec As String) As Boolean
        Return Config.ContainsKey(sec)
    End Function

    Public Function KeyExists(sec As String, key As String) As Boolean
        If Config.ContainsKey(sec) AndAlso Config(sec).ContainsKey(key) Then
            Return True
        End If
        Return False
    End Function

    Public Function GetValue(sec As String, key As String, DefValue As String) As String
        If Config.ContainsKey(sec) AndAlso Config(sec).ContainsKey(key) Then
            Return Config(sec)(key)
        End If
        Return DefValue
    End Function

    Public Sub SetValue(sec As String, key As String, value As String)
        Dim tmp As New Dictionary(Of String, String)

        If Config.ContainsKey(sec) Then
            If Config(sec).ContainsKey(key) Then
                Config(sec)(key) = value
            Else
                Config(sec).Add(key, value)
            End If
        Else
            Dim tmpKey As New Dictionary(Of String, String)
            tmpKey.Add(key, value)
            Config.Add(sec, tmpKey)
        End If
    End Sub

    Public Sub WriteFile(path As String)
        ' Passing False replaces any existing file, and sections come out in the dictionary's
        ' enumeration order.
        Using sw As New System.IO.StreamWriter(path, False, System.Text.Encoding.GetEncoding(1252))
            For Each sec In Config
                sw.WriteLine("[" & sec.Key & "]")
                For Each kvp In sec.Value
                    sw.WriteLine(kvp.Key & "=" & kvp.Value)
                Next
            Next
        End Using
    End Sub

    Public Function GetSections() As String()
        Return Config.Keys.ToArray
    End Function

    Public Function GetSectionsCount() As Integer
        Return Config.Keys.Count
    End Function

    Public Function GetKeys(sec As String) As String()
        If SecExists(sec) Then Return Config(sec).Keys.ToArray
        Return Nothing
    End Function

    ''' <summary>
    ''' Indexes the section directly, so an unknown section throws KeyNotFoundException, whereas
    ''' GetKeys returns Nothing.
    ''' </summary>
    Public Function GetKeysCount(sec As String) As Integer
        Return Config(sec).Keys.Count
    End Function

    Public Sub New()
        Config = New Dictionary(Of String, Dictionary(Of String, String))
    End Sub

    Public Sub New(path As String)
        Config = New Dictionary(Of String, Dictionary(Of String, String))
        LoadFile(path)
    End Sub

End Class
