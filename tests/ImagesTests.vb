<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ImagesTests
    <Fact>
    Public Sub EveryImageLoads()
        Dim images = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap)).ToList()
        Assert.Equal(30, images.Count)
        For Each image In images
            Assert.True(image.GetValue(Nothing) IsNot Nothing, image.Name)
        Next
    End Sub
End Class
