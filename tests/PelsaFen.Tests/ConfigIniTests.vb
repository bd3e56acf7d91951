''' <summary>
''' Checks that ConfigIni keeps sections and keys in insertion order through a write and reload,
''' non-ASCII values included, and that lookups of missing entries fall back to the given default.
''' </summary>
Public Class ConfigIniTests

    <Fact>
    Public Sub WriteThenLoad_GivesBackSectionsKeysAndValues()
        Dim path As String = System.IO.Path.GetTempFileName()
        Try
            Dim ini As New ConfigIni()
            ini.SetValue("Net", "Port", "ttyUSB0")
            ini.SetValue("Net", "Baud", "19200")
            ini.SetValue("Mode", "Expert", "äöü")
            ini.WriteFile(path)

            ' A second instance read from the file, so the assertions see only what WriteFile
            ' stored.
            Dim loaded As New ConfigIni(path)
            Assert.Equal({"Net", "Mode"}, loaded.GetSections())
            Assert.Equal({"Port", "Baud"}, loaded.GetKeys("Net"))
            Assert.Equal("19200", loaded.GetValue("Net", "Baud", "x"))
            Assert.Equal("äöü", loaded.GetValue("Mode", "Expert", "x"))
        Finally
            System.IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub MissingSectionOrKey_FallsBackToDefault_UnknownSectionHasNoKeys()
        Dim ini As New ConfigIni()
        ini.SetValue("Net", "Port", "a")
        Assert.Equal("def", ini.GetValue("Other", "Port", "def"))
        Assert.Equal("def", ini.GetValue("Net", "Baud", "def"))
        ' An unknown section gives Nothing from GetKeys rather than an empty list, while GetValue
        ' on it returns the default.
        Assert.Null(ini.GetKeys("Other"))
    End Sub

End Class
