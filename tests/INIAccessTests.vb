''' <summary>
''' Exercises INIWrite on throwaway files in the temp folder: a missing file gets both section and
''' key, a key already in the section is replaced whatever its case while other sections and lines
''' stay, and a new key lands after the section's last non-blank line. Each test writes, reads the
''' whole file back, compares every line in order, then deletes the file.
''' </summary>
Public Class INIAccessTests

    ''' <summary>
    ''' A fresh GUID name gives each test its own file, so tests never share or inherit contents.
    ''' </summary>
    Private Function TempIni() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")
    End Function

    <Fact>
    Public Sub NewFileGetsSectionAndKey()
        Dim file As String = TempIni()
        INIAccess.INIWrite(file, "Security", "GUID", "1234")
        Assert.Equal({"[Security]", "GUID=1234"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SameKeyIsReplacedWhateverItsCaseAndOtherLinesStay()
        Dim file As String = TempIni()
        IO.File.WriteAllLines(file, {"; settings", "[Other]", "GUID=keep", "[SECURITY]", "guid=old", "Mode=1"})
        INIAccess.INIWrite(file, "Security", "GUID", "new")
        Assert.Equal({"; settings", "[Other]", "GUID=keep", "[SECURITY]", "GUID=new", "Mode=1"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub NewKeyGoesAtTheEndOfItsSection()
        Dim file As String = TempIni()
        ' The blank line before [Other] shows that a new key goes right after Mode=1, ahead of the
        ' blank line.
        IO.File.WriteAllLines(file, {"[Security]", "Mode=1", "", "[Other]", "GUID=keep"})
        INIAccess.INIWrite(file, "Security", "GUID", "1234")
        Assert.Equal({"[Security]", "Mode=1", "GUID=1234", "", "[Other]", "GUID=keep"}, IO.File.ReadAllLines(file))
        IO.File.Delete(file)
    End Sub
End Class
