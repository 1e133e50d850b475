''' <summary>
''' Checks that every image set returns images of the requested square size. For 32 and then 16
''' pixels, it asks for each value of the argument, aspect, planet, sign and miscellaneous enums,
''' and each house from 1 to 12. Each size is compared exactly, so a resource of any other size
''' fails.
''' </summary>
Public Class ImagesTests

    <Fact>
    Public Sub EveryImageSetGivesImagesOfTheAskedSize()
        Dim lati As New Dictionary(Of Bradaza.Images.ImageSize, Integer) From {
            {Bradaza.Images.ImageSize.Size32x32, 32}, {Bradaza.Images.ImageSize.Size16x16, 16}}
        For Each lato In lati
            Dim atteso As New Size(lato.Value, lato.Value)
            For Each a As Bradaza.Common.EnumDef.ArgumentType In [Enum].GetValues(GetType(Bradaza.Common.EnumDef.ArgumentType))
                Assert.Equal(atteso, Bradaza.Images.Proxy.Imgs.Argomenti.GetImage(a, lato.Key).Size)
            Next
            For Each a As Bradaza.Common.EnumDef.Aspects In [Enum].GetValues(GetType(Bradaza.Common.EnumDef.Aspects))
                Assert.Equal(atteso, Bradaza.Images.Proxy.Imgs.Aspetti.GetImage(a, lato.Key).Size)
            Next
            For casa As Integer = 1 To 12
                Assert.Equal(atteso, Bradaza.Images.Proxy.Imgs.Case.GetImage(casa, lato.Key).Size)
            Next
            For Each p As Bradaza.Common.EnumDef.Planet In [Enum].GetValues(GetType(Bradaza.Common.EnumDef.Planet))
                Assert.Equal(atteso, Bradaza.Images.Proxy.Imgs.Pianeti.GetImage(p, lato.Key).Size)
            Next
            For Each s As Bradaza.Common.EnumDef.Signs In [Enum].GetValues(GetType(Bradaza.Common.EnumDef.Signs))
                Assert.Equal(atteso, Bradaza.Images.Proxy.Imgs.Segni.GetImage(s, lato.Key).Size)
                ' The 192-pixel sign images have no loop of their own, so they are checked again
                ' on each pass of the outer loop.
                Assert.Equal(New Size(192, 192), Bradaza.Images.Proxy.Imgs.Segni.GetImage(s, Bradaza.Images.ImageSize.Size192x192jpg).Size)
            Next
            For Each v As Bradaza.Images.VarieImages In [Enum].GetValues(GetType(Bradaza.Images.VarieImages))
                Assert.Equal(atteso, Bradaza.Images.Proxy.Imgs.Varie.GetImage(v, lato.Key).Size)
            Next
        Next
    End Sub

End Class
