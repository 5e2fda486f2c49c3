Imports System.Drawing
Imports System.Globalization
Imports System.Reflection

Public Class ResourcesTests
    <Fact>
    Public Sub EveryImageLoadsByName()
        ' Reflection keeps the non-public shared properties of the resource class whose type is
        ' Bitmap or Icon, skipping other resources.
        Dim images = GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap) OrElse p.PropertyType Is GetType(Icon)).ToList()
        ' The count is fixed, so adding or removing an image resource fails here until this number
        ' changes.
        Assert.Equal(95, images.Count)
        For Each image In images
            ' Passing Nothing works because the properties are shared.
            Dim size As Size = image.GetValue(Nothing).Size
            Assert.Equal(New Size(16, 16), size)
        Next
    End Sub

    <Fact>
    Public Sub ACultureWithoutResourcesFallsBackToTheNeutralImages()
        My.Resources.Culture = CultureInfo.GetCultureInfo("fr-FR")
        Try
            Assert.NotNull(My.Resources.back7)
            Assert.NotNull(My.Resources.Arzo_Icons_Icon_96)
        Finally
            ' The Finally block stops fr-FR leaking into other tests even when an assertion
            ' throws.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
