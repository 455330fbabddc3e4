''' <summary>
''' Tests ReadINI, WriteINI and LoadComboBox of Module1 on a temporary file. xunit builds a new
''' instance for each test, so the constructor rewrites the file before every test and Dispose
''' deletes it afterwards.
''' </summary>
Public Class IniTests
    Implements IDisposable

    Private ReadOnly path As String = IO.Path.Combine(IO.Path.GetTempPath(), "MainMenuIniTests.ini")

    Public Sub New()
        ' The blank line after Login shows where a key added to [Data] lands, since FindKey skips
        ' blank lines.
        IO.File.WriteAllLines(path, {"[Data]", "Login=5678", "", "[System]", "Version=6.0.24"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub ReadGivesEmptyForAMissingFileSectionOrKey()
        Assert.Equal("", ReadINI("Data", "Login", path & ".missing"))
        Assert.Equal("", ReadINI("Other", "Login", path))
        ' Version exists only under [System], so a lookup in [Data] finds nothing.
        Assert.Equal("", ReadINI("Data", "Version", path))
    End Sub

    <Fact>
    Public Sub SectionAndKeyNamesIgnoreCase()
        ' [DATA] matches [Data] whatever the case, so the key is added there and keeps the
        ' caller's spelling.
        WriteINI("DATA", "SipProxy", "1234.sip-provider.example", path)
        Assert.Equal("1234.sip-provider.example", ReadINI("data", "SIPProxy", path))
        Assert.Equal("5678", ReadINI("Data", "LOGIN", path))
    End Sub

    <Fact>
    Public Sub WriteReplacesInPlaceAndAddsKeysToTheirSectionAndNewSectionsAtTheEnd()
        WriteINI("Data", "login", "1111", path)
        ' [System]'s last nonblank line is Version at index 4, so Build goes in at 5, and login
        ' keeps the blank line after it.
        WriteINI("System", "Build", "7", path)
        ' A section that is missing is appended at the end together with its key.
        WriteINI("New", "Key", "v", path)
        Assert.Equal({"[Data]", "login=1111", "", "[System]", "Version=6.0.24", "Build=7", "[New]", "Key=v"}, IO.File.ReadAllLines(path))
    End Sub

    <Fact>
    Public Sub WriteCreatesAMissingFile()
        ' Deleting the file makes CheckIni false, so WriteINI starts from an empty list.
        IO.File.Delete(path)
        WriteINI("Data", "Displayname", "5551234567", path)
        Assert.Equal({"[Data]", "Displayname=5551234567"}, IO.File.ReadAllLines(path))
    End Sub

    <Fact>
    Public Sub ComboBoxListOfAMissingFileAddsNothing()
        Dim combo As New ComboBox
        LoadComboBox(combo, "nolist", ".txt")
        Assert.Empty(combo.Items)
    End Sub

End Class
