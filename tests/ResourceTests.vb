Public Class ResourceTests

    <Fact>
    Public Sub EveryImageIsABitmap()
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(15, images.Count)
        For Each image In images
            Assert.IsType(Of Bitmap)(image.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub EveryTextIsPresent()
        Dim texts = GetType(My.Resources.English).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(String)).ToList()
        Assert.Equal(198, texts.Count)
        For Each prop In texts
            Assert.False(String.IsNullOrEmpty(CStr(prop.GetValue(Nothing))), "English." & prop.Name)
        Next
    End Sub

End Class
