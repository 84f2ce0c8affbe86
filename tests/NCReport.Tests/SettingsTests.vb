Imports System.IO

''' <summary>
''' Deletes the test host's settings folders under LocalApplicationData, then checks that a value
''' saved by one MySettings instance reads back in a new one while unsaved settings keep their
''' defaults.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingSavedWithItsDefaultReadsBackAtNextStart()
        ' A first start: no settings file yet.
        Dim local = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        For Each company In Directory.GetDirectories(local)
            For Each folder In Directory.GetDirectories(company, "NCReport.Tests_*")
                Directory.Delete(folder, True)
            Next
        Next
        Dim firstStart As New NC_Report.My.MySettings()
        firstStart.ProviderInfoTxt = "株式会社 見本"
        firstStart.Save()
        Dim nextStart As New NC_Report.My.MySettings()
        Assert.Equal("株式会社 見本", nextStart.ProviderInfoTxt)
        Assert.Equal("1", nextStart.Format)
        Assert.Equal("99998,99999,00011,20126,00012,30019", nextStart.ViewID)
        ' Reset persists the defaults, so the saved value does not carry into later tests.
        nextStart.Reset()
    End Sub

End Class
