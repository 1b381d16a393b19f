''' <summary>
''' Finds every static non-public Bitmap property of the resource class, expects 28, and requires
''' each to return a bitmap under the default culture and under fr-FR.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub EveryBitmapLoadsFromAppWithAndWithoutCulture()
        Dim bitmaps = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(System.Drawing.Bitmap)).ToArray()
        Assert.Equal(28, bitmaps.Length)
        Try
            For Each culture In {Nothing, New CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                For Each p In bitmaps
                    Assert.True(p.GetValue(Nothing) IsNot Nothing, p.Name & " in culture " & If(culture?.Name, "default"))
                Next
            Next
        Finally
            ' Culture is shared static state, so it is reset even when an assertion fails.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
