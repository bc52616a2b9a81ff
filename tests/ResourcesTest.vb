''' <summary>
''' Uses reflection to check that the resource class exposes exactly twenty static Bitmap properties
''' and that each one returns a Bitmap.
''' </summary>
Public Class ResourcesTest

    <Fact>
    Public Sub EveryTypedPropertyReturnsItsEmbeddedBitmap()
        Dim properties = GetType(My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(20, properties.Count)
        For Each p In properties
            ' Passing Nothing as the target works because only static properties were gathered.
            Assert.IsType(Of Bitmap)(p.GetValue(Nothing))
        Next
    End Sub
End Class
