Imports Xunit

Public Class RecordTests
    <Fact>
    Public Sub FilledReadingsShowAndUnfilledFieldsKeepTheirCaptions()
        Dim alarm As New jouleAlarm
        ' Only chan1temp is filled, so the other readings can be checked against their defaults.
        alarm.chan1temp = "4.2"
        Assert.Equal("4.2", alarm.chan1temp)
        ' An unset reading keeps its caption text rather than being empty or Nothing.
        Assert.Equal("Chan 2 Temp", alarm.chan2temp)
        Assert.Equal("Humidity Last Alarm", alarm.humiditylastalarm)
        ' The url and both text fields have no default, unlike the readings, so they stay Nothing.
        Assert.Null(alarm.url)
        Assert.Null(alarm.getresult_txt)
        Assert.Null(alarm.getdesc_txt)

        Dim temp As New jouleTemp
        temp.s1temp = "-18.5"
        temp.workingsetpoint = "-20"
        Assert.Equal("-18.5", temp.s1temp)
        Assert.Equal("-20", temp.workingsetpoint)
        Assert.Equal("S2 Temp", temp.s2temp)
        ' Filling two fields leaves the others, like nextdefrost, at their captions.
        Assert.Equal("Next Defrost Time", temp.nextdefrost)
        Assert.Null(temp.url)
        Assert.Null(temp.getresult_txt)
        Assert.Null(temp.getdesc_txt)
    End Sub
End Class
