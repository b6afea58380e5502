''' <summary>
''' Checks that the generated resource properties return loaded, non-empty bitmaps, then switches
''' the resource culture to Polish to read one more image, resetting it in Finally so later tests
''' are not left on that culture.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub PropertiesReadTheirBitmapsFromTheEmbeddedSet()
        Dim images As Bitmap() = {My.Resources.Resources.F1_2014,
                                  My.Resources.Resources.installshield_professional_3,
                                  My.Resources.Resources.The_Last_of_Us__Copy_,
                                  My.Resources.Resources.Twierdza_Krzyżowiec_HD__Copy_}
        For Each image In images
            Assert.NotNull(image)
            Assert.True(image.Width > 0)
        Next
        My.Resources.Resources.Culture = New CultureInfo("pl-PL")
        Try
            Assert.NotNull(My.Resources.Resources.The_Sims_Średniowiecze__Copy_)
        Finally
            My.Resources.Resources.Culture = Nothing
        End Try
    End Sub
End Class
