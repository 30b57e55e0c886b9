Imports System.Drawing
Imports System.Reflection
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EveryBitmapLoadsFromTheResourceSet()
        ' The bitmaps are static non-public properties, so reflection finds them and filters them
        ' by property type.
        Dim properties = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(17, properties.Count)
        For Each p In properties
            ' GetValue(Nothing) reads the static property, which must produce an actual Bitmap
            ' rather than Nothing.
            Assert.IsType(Of Bitmap)(p.GetValue(Nothing))
        Next
    End Sub
End Class
