''' <summary>
''' Checks the generated resource classes by reflection: the shared ones must hold exactly 15
''' bitmaps that all load, and each language must have texts, none of them empty.
''' </summary>
Public Class ResourceTests

    <Fact>
    Public Sub EveryImageIsABitmap()
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        ' Adding or dropping a bitmap resource changes this count.
        Assert.Equal(15, images.Count)
        For Each image In images
            Assert.IsType(Of Bitmap)(image.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub EveryTextIsPresentInEveryLanguage()
        For Each language In {GetType(My.Resources.English), GetType(My.Resources.Chinese), GetType(My.Resources.French),
                              GetType(My.Resources.German), GetType(My.Resources.Portuguese), GetType(My.Resources.Spanish)}
            Dim texts = language.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
                Where(Function(p) p.PropertyType Is GetType(String)).ToList()
            Assert.NotEmpty(texts)
            For Each prop In texts
                ' The message names the failing text, for example French.fcusb_welcome.
                Assert.False(String.IsNullOrEmpty(CStr(prop.GetValue(Nothing))), language.Name & "." & prop.Name)
            Next
        Next
    End Sub

End Class
