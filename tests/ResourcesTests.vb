' One class, so that the tests that set My.Resources.Culture do not run beside the others.
Public Class ResourcesTests

    <Fact>
    Public Sub EveryTypedPropertyReturnsItsPicture()
        ' Gathers the static non-public Bitmap properties, so adding or removing a picture changes
        ' the expected 174.
        Dim properties = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(174, properties.Count)
        For Each p In properties
            Assert.True(p.GetValue(Nothing) IsNot Nothing, p.Name & " returns no picture")
        Next
    End Sub

    <Fact>
    Public Sub LookupByNameGivesThePictureOrNothing()
        ' Two reads must give one cached manager instance.
        Assert.Same(My.Resources.ResourceManager, My.Resources.ResourceManager)
        Assert.IsType(Of Bitmap)(My.Resources.ResourceManager.GetObject("Aufgabe100_L"))
        ' A name with no resource gives Nothing rather than throwing.
        Assert.Null(My.Resources.ResourceManager.GetObject("Aufgabe5"))
    End Sub

    <Fact>
    Public Sub AnotherCultureFallsBackToTheNeutralPictures()
        My.Resources.Culture = New CultureInfo("fr-FR")
        Try
            Assert.NotNull(My.Resources.Aufgabe12)
            ' The fr-FR lookup is expected to fall back to the neutral pictures.
            Assert.IsType(Of Bitmap)(My.Resources.ResourceManager.GetObject("Aufgabe217", My.Resources.Culture))
        Finally
            ' Resetting in Finally keeps the changed culture from leaking into later tests.
            My.Resources.Culture = Nothing
        End Try
    End Sub

End Class
