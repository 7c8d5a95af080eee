Imports Xunit

Public Class ScreenItemTests
    <Fact>
    Public Sub EachItemOwnsItsControlAndItsLocationFieldsLeaveTheControlWhereItIs()
        Dim icon1 As New screenIcon, icon2 As New screenIcon
        ' Each item must create its own control, or moving one would move the other.
        Assert.NotSame(icon1.icon, icon2.icon)
        Dim label1 As New screenLabel, label2 As New screenLabel
        Assert.NotSame(label1.label, label2.label)

        ' Positions are captured before the fields change, so the comparison is against the
        ' starting place.
        Dim iconAt = icon1.icon.Location, labelAt = label1.label.Location
        icon1.locationX = 120
        icon1.locationY = 45
        label1.locationX = 300
        label1.locationY = 80
        ' The location fields only store numbers; nothing moves until a caller copies them to
        ' Location.
        Assert.Equal(iconAt, icon1.icon.Location)
        Assert.Equal(labelAt, label1.label.Location)
    End Sub
End Class
