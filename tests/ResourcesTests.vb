''' <summary>
''' Finds the static non-public Bitmap properties on the generated resources class by reflection. It
''' expects exactly 19 of them and checks that reading each one returns a Bitmap.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EachImagePropertyReturnsItsBitmap()
        Dim images = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(19, images.Count)
        For Each image In images
            Assert.IsType(Of Bitmap)(image.GetValue(Nothing))
        Next
    End Sub

End Class
