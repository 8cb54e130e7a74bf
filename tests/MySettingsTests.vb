Imports Xunit

Public Class MySettingsTests
    <Fact>
    Public Sub MyConnStrIsReadFromConnectionStrings()
        ' Passes only when the test run's settings yield exactly this value.
        Assert.Equal("Data Source=tests", My.MySettings.Default.MyConnStr)
    End Sub

    <Fact>
    Public Sub TemplateConnectionStringFallsBackToItsDefault()
        ' Compares the whole string exactly, so any change to this setting's value fails the test.
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\template\template.mdb;Persist Security Info=True;Jet OLEDB:Database Password=<password>",
                     My.MySettings.Default.templateConnectionString)
    End Sub
End Class
