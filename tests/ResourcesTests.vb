Imports System.Drawing
Imports System.Reflection
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EveryImagePropertyReturnsAnImageOfItsType()
        ' Asks for both public and non-public static properties, so Friend resource accessors are
        ' found too.
        Dim properties = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim images = properties.Where(Function(p) p.PropertyType Is GetType(Icon) OrElse p.PropertyType Is GetType(Bitmap)).ToList()
        ' Pins the image resource count, so adding or removing one fails until this number is
        ' updated.
        Assert.Equal(43, images.Count)
        For Each p In images
            Dim value = p.GetValue(Nothing)
            ' A null value fails here, and the property name shows which resource failed.
            Assert.True(p.PropertyType.IsInstanceOfType(value), p.Name)
        Next
    End Sub
End Class
