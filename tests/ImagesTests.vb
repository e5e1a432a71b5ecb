<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ImagesTests
    <Fact>
    Public Sub EveryImageLoadsAndTheButtonsShowTheirs()
        ' Takes the static non-public Bitmap properties of the resources class; the count of 30
        ' must change whenever an image is added or removed.
        Dim images = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap)).ToList()
        Assert.Equal(30, images.Count)
        For Each image In images
            ' Reading a property loads its image, and the property name labels any failure.
            Assert.True(image.GetValue(Nothing) IsNot Nothing, image.Name)
        Next
        Using form As New Form1
            Assert.NotNull(form.OpenButton.Image)
            Assert.NotNull(form.ClearButton.Image)
        End Using
    End Sub
End Class
