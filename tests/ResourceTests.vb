Imports Xunit
Imports AppResources = jouleConnect.My.Resources.Resources

Public Class ResourceTests
    <Fact>
    Public Sub EveryBitmapNamedInTheDesignerComesBack()
        ' Lists every bitmap property the designer exposes; a newly added image needs adding here
        ' to be covered.
        Dim bitmaps() As Drawing.Bitmap = {
            AppResources.alarm, AppResources.control, AppResources.control1, AppResources.defrost,
            AppResources.humidity, AppResources.status0, AppResources.status1, AppResources.status2,
            AppResources.status3, AppResources.status4, AppResources.status5, AppResources.status6,
            AppResources.status7, AppResources.trash}
        ' A property whose resource cannot be loaded as a bitmap gives Nothing and fails here.
        For Each bitmap In bitmaps
            Assert.NotNull(bitmap)
        Next
    End Sub
End Class
