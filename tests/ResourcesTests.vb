''' <summary>
''' Finds the Friend resource properties typed Bitmap, expects exactly 66, and checks that each
''' getter returns a Bitmap.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryResourceIsABitmap()
        Dim propriedades = GetType(Global.PeldeNo.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(66, propriedades.Count)
        Assert.All(propriedades, Sub(p) Assert.IsType(Of Bitmap)(p.GetValue(Nothing)))
    End Sub

End Class
