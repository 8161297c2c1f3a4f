''' <summary>ReadFromINI and WriteToINI through the kernel32 replacement that app.config maps.</summary>
Public Class modMainTests
    ''' <summary>
    ''' xUnit creates a new instance for each test, so this runs before every test, and the reads
    ''' that expect empty strings rely on what TestData.NewFolder leaves behind.
    ''' </summary>
    Public Sub New()
        TestData.NewFolder()
    End Sub

    <Fact>
    Public Sub ValueWrittenComesBackAndASecondWriteReplacesIt()
        ObviRa.WriteToINI("REPORT", "Indv", "P")
        Assert.Equal("P", ObviRa.ReadFromINI("REPORT", "Indv"))
        ' Same section and key as before, so "Q" should replace "P" rather than sit beside it.
        ObviRa.WriteToINI("REPORT", "Indv", "Q")
        Assert.Equal("Q", ObviRa.ReadFromINI("REPORT", "Indv"))
    End Sub

    <Fact>
    Public Sub MissingFileSectionKeyOrEmptyValueReadsEmpty()
        Assert.Equal("", ObviRa.ReadFromINI("REPORT", "Indv"))
        ObviRa.WriteToINI("REPORT", "IndvImg", "")
        ' The file text is checked because an empty value and a missing key both read back as "".
        Assert.Contains("IndvImg=", File.ReadAllText(ObviRa.INIfileName))
        Assert.Equal("", ObviRa.ReadFromINI("REPORT", "IndvImg"))
        Assert.Equal("", ObviRa.ReadFromINI("REPORT", "Indv"))
        Assert.Equal("", ObviRa.ReadFromINI("OTHER", "IndvImg"))
    End Sub

    <Fact>
    Public Sub EachSectionKeepsItsOwnKeys()
        ObviRa.WriteToINI("REPORT", "Indv", "P")
        ObviRa.WriteToINI("OTHER", "Indv", "X")
        ObviRa.WriteToINI("REPORT", "IndvImg", "P")
        Assert.Equal("P", ObviRa.ReadFromINI("REPORT", "Indv"))
        Assert.Equal("X", ObviRa.ReadFromINI("OTHER", "Indv"))
        ' IndvImg was written only under REPORT, so OTHER must not see it.
        Assert.Equal("", ObviRa.ReadFromINI("OTHER", "IndvImg"))
    End Sub
End Class
