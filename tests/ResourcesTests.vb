''' <summary>
''' Reads every non-public static Bitmap property of the resource class by reflection and checks
''' that each returns a Bitmap under both the default and the French culture.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImagePropertyReturnsAnImageForAnyCulture()
        Dim properties = GetType(My.Resources.Resources).GetProperties(System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(System.Drawing.Bitmap)).ToList()
        Assert.Equal(30, properties.Count)
        Try
            For Each culture In {Nothing, New System.Globalization.CultureInfo("fr-FR")}
                My.Resources.Culture = culture
                For Each p In properties
                    Assert.True(TypeOf p.GetValue(Nothing) Is System.Drawing.Bitmap, p.Name)
                Next
            Next
        Finally
            ' Resets the shared culture even when an assertion fails, so later tests get the
            ' default lookup.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
