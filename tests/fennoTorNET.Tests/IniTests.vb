''' <summary>
''' Checks tINI on a file in the temporary folder, deleted in the constructor so each test, which
''' xUnit runs on a new instance, starts empty; False keeps the title line out. Section and key
''' names match in any case, keep their first spelling, and a rewrite replaces the value in place.
''' Booleans are written as 1, and any nonzero number reads as true; missing keys and non-numbers
''' give the default, and a 300-character value reads back as 255.
''' </summary>
Public Class IniTests
    Private ReadOnly ini As New tINI(IO.Path.Combine(IO.Path.GetTempPath(), "fennoTorNET.Tests.tconfig"), False)

    Public Sub New()
        IO.File.Delete(ini.FileName)
    End Sub

    <Fact>
    Public Sub ValuesWrittenAreReadBackWithNamesInAnyCase()
        ini.WriteString("Chung", "Ten", "Lịch âm")
        ini.WriteInteger("Chung", "So", -42)
        ini.WriteBoolean("Khac", "Bat", True)
        ini.WriteString("CHUNG", "ten", "Lịch dương")
        Assert.Equal("Lịch dương", ini.GetString("chung", "TEN", ""))
        Assert.Equal(-42, ini.GetInteger("Chung", "So", 0))
        Assert.True(ini.GetBoolean("Khac", "Bat", False))
        Assert.Equal({"[Chung]", "Ten=Lịch dương", "So=-42", "[Khac]", "Bat=1"}, IO.File.ReadAllLines(ini.FileName))
    End Sub

    <Fact>
    Public Sub AnyNonzeroNumberReadsAsTrue()
        ini.WriteString("Chung", "Bat", "2")
        ini.WriteBoolean("Chung", "Tat", False)
        Assert.True(ini.GetBoolean("Chung", "Bat", False))
        Assert.False(ini.GetBoolean("Chung", "Tat", True))
    End Sub

    <Fact>
    Public Sub MissingKeyOrNumberGivesDefault()
        ini.WriteString("Chung", "Ten", "không phải số")
        Assert.Equal("mặc định", ini.GetString("Chung", "Khac", "mặc định"))
        Assert.Equal("", ini.GetString("Thieu", "Ten", ""))
        Assert.Equal(7, ini.GetInteger("Thieu", "So", 7))
        Assert.Equal(7, ini.GetInteger("Chung", "Ten", 7))
        Assert.True(ini.GetBoolean("Chung", "Bat", True))
    End Sub

    <Fact>
    Public Sub LongValueIsCutTo255Characters()
        ini.WriteString("Chung", "Dai", New String("x"c, 300))
        Assert.Equal(New String("x"c, 255), ini.GetString("Chung", "Dai", ""))
    End Sub
End Class
