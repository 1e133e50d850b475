''' <summary>
''' The wheel, transits and astro-rhythm controls, each docked in a shown form; the mouse reaches
''' them through their picture box, as it does in the program. The wheel is 600 pixels square, so
''' its centre is at (300, 300); Aries starts on the left and the zodiac runs counterclockwise.
''' </summary>
Public Class ChartControlsTests

    ''' <summary>
    ''' CalcDate keeps only the day and CalcTime the full moment. Every chart here uses a zone one
    ''' hour ahead of Greenwich.
    ''' </summary>
    Private Shared Function Dati(ByVal giorno As Date, ByVal lat As Double, ByVal lon As Double) As Common.CDatiOroscopo
        Return New Common.CDatiOroscopo With {.CalcDate = giorno.Date, .CalcTime = giorno, .Latitude = lat, .Longitude = lon, .TimeZone = 1}
    End Function

    Private Shared ReadOnly Mario As New Common.CPerson("Mario", Dati(#5/15/1970 8:30:00 AM#, 41.9, 12.5))
    Private Shared ReadOnly Anna As New Common.CPerson("Anna", Dati(#11/2/1975 10:10:00 PM#, 45.46, 9.19))
    ''' <summary>
    ''' Start of the transit and astro-rhythm plots; hover dates are counted from it.
    ''' </summary>
    Private Shared ReadOnly Inizio As Date = #1/1/2020 12:00:00 PM#

    Private Shared Function Env() As Common.CEnvironment
        Dim e As New Common.CEnvironment
        e.LoadInfo()
        Return e
    End Function

    ''' <summary>
    ''' The control is docked and added before Show so it fills the client area. The horoscope is
    ''' assigned after the form is shown, and DoEvents runs pending messages, so the chart has drawn
    ''' before any hit-test or capture.
    ''' </summary>
    Private Shared Function Ospita(ByVal ctl As Controls.ucBaseOroscopo, ByVal w As Integer, ByVal h As Integer, ByVal oroscopo As Common.CHoroscope) As Form
        Dim f As New Form With {.ClientSize = New Size(w, h)}
        ctl.Dock = DockStyle.Fill
        f.Controls.Add(ctl)
        f.Show()
        ctl.Oroscopo = oroscopo
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Calls the protected OnMouse method by reflection with a left-button single click at (x, y)
    ''' and the wheel delta. Invoke dispatches virtually, so the control's override and its event
    ''' handlers run as they would for a real mouse.
    ''' </summary>
    Private Shared Sub Mouse(ByVal c As Control, ByVal metodo As String, ByVal x As Integer, ByVal y As Integer, Optional ByVal delta As Integer = 0)
        GetType(Control).GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, x, y, delta)})
    End Sub

    ''' <summary>What each point of the ray from the centre at the longitude raises when clicked.</summary>
    Private Shared Function Raggio(ByVal ctl As Controls.ucBaseOroscopo, ByVal gradi As Double) As List(Of KeyValuePair(Of Point, Html.HTMLElement))
        Dim trovati As New List(Of KeyValuePair(Of Point, Html.HTMLElement))
        Dim pt As Point
        ' The handler records the current pt, which names the click that raised it as long as the
        ' event fires during the Mouse call.
        Dim h As Html.HTMLClickEventHandler = Sub(e) trovati.Add(New KeyValuePair(Of Point, Html.HTMLElement)(pt, e))
        AddHandler ctl.HTMLClick, h
        For r As Integer = 0 To 299
            ' Longitude 0 points left from the centre and 90 straight down, e.g. gradi 90 with r
            ' 100 gives (300, 400). Points are one pixel apart out to radius 299.
            pt = New Point(CInt(300 - Math.Cos(gradi * Math.PI / 180) * r), CInt(300 + Math.Sin(gradi * Math.PI / 180) * r))
            Mouse(ctl.Controls(0), "OnMouseDown", pt.X, pt.Y)
        Next
        ' Removed so later rays do not record into this list.
        RemoveHandler ctl.HTMLClick, h
        Return trovati
    End Function

    ''' <summary>The mean point of the ray where a click raises the element, or Nothing.</summary>
    Private Shared Function Dove(ByVal ctl As Controls.ucBaseOroscopo, ByVal gradi As Double, ByVal tipo As Html.HTMLElemntType, ByVal elemento As Object) As Point?
        ' Elements are matched by type and by reference, not by name. Example: hits at radii 200
        ' to 210 on the 0-degree ray average to (95, 300).
        Dim punti = Raggio(ctl, gradi).Where(Function(t) t.Value.ElementType = tipo AndAlso t.Value.Element Is elemento).Select(Function(t) t.Key).ToList()
        ' Returns Nothing when the ray never raises the element; the tests use this to prove a
        ' hidden item no longer answers.
        If punti.Count = 0 Then Return Nothing
        Return New Point(CInt(punti.Average(Function(p) p.X)), CInt(punti.Average(Function(p) p.Y)))
    End Function

    Private Shared Function Distanza(ByVal p As Point?) As Double
        ' Reading Value of Nothing throws, so a point Dove could not find fails the test here.
        Return Math.Sqrt((p.Value.X - 300) ^ 2 + (p.Value.Y - 300) ^ 2)
    End Function

    Private Shared Function Immagine(ByVal ctl As Control) As Bitmap
        Dim bmp As New Bitmap(ctl.Width, ctl.Height)
        ' Only the picture box is drawn, into a bitmap sized like the hosting control.
        ctl.Controls(0).DrawToBitmap(bmp, New Rectangle(0, 0, ctl.Width, ctl.Height))
        Return bmp
    End Function

    ''' <summary>How many pixels of the rectangle have the colour.</summary>
    Private Shared Function Pixel(ByVal bmp As Bitmap, ByVal r As Rectangle, ByVal colore As Color) As Integer
        ' Bounds run inclusive, so Intorno(p, 12) scans 25 by 25 pixels, clamped to the bitmap.
        ' The colour must match exactly, so blended edge pixels are not counted. The function's
        ' own name holds the running count, starting at 0.
        For x As Integer = Math.Max(r.Left, 0) To Math.Min(r.Right, bmp.Width - 1)
            For y As Integer = Math.Max(r.Top, 0) To Math.Min(r.Bottom, bmp.Height - 1)
                If bmp.GetPixel(x, y).ToArgb() = colore.ToArgb() Then Pixel += 1
            Next
        Next
    End Function

    Private Shared Function Intorno(ByVal p As Point?, ByVal lato As Integer) As Rectangle
        ' A square of side 2 times lato, centred on p.
        Return New Rectangle(p.Value.X - lato, p.Value.Y - lato, lato * 2, lato * 2)
    End Function

    ''' <summary>The midpoint of the shorter arc between the aspect's planets.</summary>
    Private Shared Function Mezzo(ByVal h As Common.CHoroscope, ByVal a As Common.CAspectData) As Double
        Dim g1 As Double = h.Planets(a.Pianeta1.ID).Position
        ' (d + 540) Mod 360 - 180 turns the raw difference d into the signed shorter arc, which is
        ' halved and added to the first planet. Example: positions 350 and 10 give 200 - 180 = 20,
        ' so the middle is 360, the same ray as 0.
        Return g1 + ((h.Planets(a.Pianeta2.ID).Position - g1 + 540) Mod 360 - 180) / 2
    End Function

    Private Shared Function IsAspect(ByVal e As Html.HTMLElement, ByVal a As Common.CAspectData) As Boolean
        ' An aspect arrives as a list of planet, aspect, planet, each compared by reference in
        ' that order.
        If e.ElementType <> Html.HTMLElemntType.VariosType Then Return False
        Dim li As List(Of Html.HTMLElement) = e.Element
        Return li(0).Element Is a.Pianeta1 AndAlso li(1).Element Is a.Aspetto AndAlso li(2).Element Is a.Pianeta2
    End Function

    ''' <summary>A long visible aspect, whose line the ray to its middle crosses well inside the wheel.</summary>
    Private Shared Function Lungo(ByVal h As Common.CHoroscope) As Common.CAspectData
        ' First throws if the chart has no visible aspect of 60 degrees or more between visible
        ' planets.
        Return h.Aspects.Values.First(Function(a) a.Aspetto.Visible AndAlso a.Pianeta1.Visible AndAlso a.Pianeta2.Visible AndAlso a.Aspetto.Degrees >= 60)
    End Function

    <Fact>
    Public Sub NatalWheelPlacesEachPlanetAndClicksRaiseTheElement()
        Dim h As New Common.CHoroscope(Env(), Mario)
        Dim ctl As New Controls.ucCartaDelCielo
        Using f As Form = Ospita(ctl, 600, 600, h)
            ' Every visible planet must answer somewhere on the ray at its own longitude.
            For Each p As Common.CPlanetData In h.Planets.Values.Where(Function(x) x.Planet.Visible)
                Assert.True(Dove(ctl, p.Position, Html.HTMLElemntType.ClickPianeta, p.Planet).HasValue, p.Planet.Name)
            Next
            Dim a As Common.CAspectData = Lungo(h)
            ' The aspect must be hit on the ray through the middle of its two planets.
            Assert.Contains(Raggio(ctl, Mezzo(h, a)), Function(t) IsAspect(t.Value, a))
            Dim c1 As Double = h.Houses(1).Cuspide
            ' The middle of house 1 wraps across 0. Example: cusps 350 and 20 give (20 - 350 +
            ' 360) Mod 360 = 30, so the middle is 365, the ray of 5.
            Dim mezzoCasa As Double = c1 + ((h.Houses(2).Cuspide - c1 + 360) Mod 360) / 2
            Assert.True(Dove(ctl, mezzoCasa, Html.HTMLElemntType.ClickHouse, h.Houses(1).House).HasValue)
            ' 135 is the middle of the Leo slice, 120 to 150, with 30 degrees per sign counted
            ' from Aries at 0.
            Assert.True(Dove(ctl, 135, Html.HTMLElemntType.ClickSegno, h.Env.SignsInfo(Common.EnumDef.Signs.Leo)).HasValue)
        End Using
    End Sub

    <Fact>
    Public Sub TwoPersonWheelDrawsAndHitTestsBothRings()
        Dim h As New Common.CHoroscope(Env(), Mario, Anna)
        Dim ctl As New Controls.ucCartaDelCielo
        Using f As Form = Ospita(ctl, 600, 600, h)
            ' Both people share the one Sun info object, so both hits match the same reference and
            ' are checked for the same colour.
            Dim sole As Common.CPlanetInfo = h.Env.PlanetsInfo(Common.EnumDef.Planet.Sole)
            Dim p1 As Point? = Dove(ctl, h.Planets(Common.EnumDef.Planet.Sole).Position, Html.HTMLElemntType.ClickPianeta, sole)
            Dim p2 As Point? = Dove(ctl, h.Planets2(Common.EnumDef.Planet.Sole).Position, Html.HTMLElemntType.ClickPianeta, sole)
            ' The second person's ring must lie more than 30 pixels farther out than the first
            ' person's.
            Assert.True(Distanza(p2) > Distanza(p1) + 30)
            Using bmp As Bitmap = Immagine(ctl)
                Assert.True(Pixel(bmp, Intorno(p1, 12), sole.Colore) > 0)
                Assert.True(Pixel(bmp, Intorno(p2, 12), sole.Colore) > 0)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub HidingAPlanetOrAnAspectRedrawsWithoutIt()
        Dim h As New Common.CHoroscope(Env(), Mario)
        Dim ctl As New Controls.ucCartaDelCielo
        Using f As Form = Ospita(ctl, 600, 600, h)
            Dim sole As Common.CPlanetData = h.Planets(Common.EnumDef.Planet.Sole)
            Dim a As Common.CAspectData = Lungo(h)
            Dim pSole As Point? = Dove(ctl, sole.Position, Html.HTMLElemntType.ClickPianeta, sole.Planet)
            ' The first hit is kept, not a mean, so the 5-by-5 check below sits on a point that
            ' answered.
            Dim pAspetto As Point = Raggio(ctl, Mezzo(h, a)).First(Function(t) IsAspect(t.Value, a)).Key
            Dim dipinti As Integer = 0
            ' Counts repaints from here on, proving the hide below causes one without the test
            ' asking.
            AddHandler ctl.Controls(0).Paint, Sub() dipinti += 1
            Using bmp As Bitmap = Immagine(ctl)
                Assert.True(Pixel(bmp, Intorno(pSole, 12), sole.Planet.Colore) > 0)
            End Using

            ' Only flags on the shared info objects change. DoEvents then lets the control react
            ' and repaint.
            sole.Planet.Visible = False
            a.Aspetto.Visible = False
            Application.DoEvents()

            Assert.True(dipinti > 0)
            Assert.False(Dove(ctl, sole.Position, Html.HTMLElemntType.ClickPianeta, sole.Planet).HasValue)
            Assert.DoesNotContain(Raggio(ctl, Mezzo(h, a)), Function(t) IsAspect(t.Value, a))
            Using bmp As Bitmap = Immagine(ctl)
                ' Both checks reuse the points found while the items were shown.
                Assert.Equal(0, Pixel(bmp, Intorno(pSole, 12), sole.Planet.Colore))
                Assert.Equal(0, Pixel(bmp, Intorno(pAspetto, 2), a.Aspetto.Colore))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub HidingASignOrAHouseRedrawsWithoutIt()
        Dim h As New Common.CHoroscope(Env(), Mario)
        Dim ctl As New Controls.ucCartaDelCielo
        Using f As Form = Ospita(ctl, 600, 600, h)
            Dim ariete As Common.CSignInfo = h.Env.SignsInfo(Common.EnumDef.Signs.Aries)
            Dim casa As Common.CHouseData = h.Houses(1)
            Dim mezzoCasa As Double = casa.Cuspide + ((h.Houses(2).Cuspide - casa.Cuspide + 360) Mod 360) / 2
            ' 15 is the middle of Aries, 0 to 30.
            Dim pAriete As Point? = Dove(ctl, 15, Html.HTMLElemntType.ClickSegno, ariete)
            ' A point on cusp 1 at radius 150, checked for ColorHouse.
            Dim cuspide As New Point(CInt(300 - Math.Cos(casa.Cuspide * Math.PI / 180) * 150), CInt(300 + Math.Sin(casa.Cuspide * Math.PI / 180) * 150))
            Using bmp As Bitmap = Immagine(ctl)
                Assert.True(Pixel(bmp, Intorno(pAriete, 12), ariete.Colore) > 0)
                Assert.True(Pixel(bmp, Intorno(cuspide, 2), ctl.ColorHouse) > 0)
            End Using

            Dim dipinti As Integer = 0
            AddHandler ctl.Controls(0).Paint, Sub() dipinti += 1
            ariete.Visible = False
            Application.DoEvents()
            Assert.True(dipinti > 0)
            ' The count is reset so the house change must cause its own repaint.
            dipinti = 0
            casa.House.Visible = False
            Application.DoEvents()
            Assert.True(dipinti > 0)

            Assert.False(Dove(ctl, 15, Html.HTMLElemntType.ClickSegno, ariete).HasValue)
            Assert.False(Dove(ctl, mezzoCasa, Html.HTMLElemntType.ClickHouse, casa.House).HasValue)
            Using bmp As Bitmap = Immagine(ctl)
                Assert.Equal(0, Pixel(bmp, Intorno(pAriete, 12), ariete.Colore))
                Assert.Equal(0, Pixel(bmp, Intorno(cuspide, 2), ctl.ColorHouse))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ZoomRotationAndTheMouseWheelMoveThePlanets()
        Dim h As New Common.CHoroscope(Env(), Mario)
        Dim ctl As New Controls.ucCartaDelCielo
        Using f As Form = Ospita(ctl, 600, 600, h)
            Dim sole As Common.CPlanetData = h.Planets(Common.EnumDef.Planet.Sole)
            Dim d As Double = Distanza(Dove(ctl, sole.Position, Html.HTMLElemntType.ClickPianeta, sole.Planet))

            ' Rotating by 90 moves the Sun's hit to the ray 90 degrees further on, at the same
            ' distance within 3 pixels.
            ctl.Rotazione = 90
            Application.DoEvents()
            Assert.False(Dove(ctl, sole.Position, Html.HTMLElemntType.ClickPianeta, sole.Planet).HasValue)
            Assert.InRange(Distanza(Dove(ctl, sole.Position + 90, Html.HTMLElemntType.ClickPianeta, sole.Planet)), d - 3, d + 3)

            ctl.Rotazione = 0
            ' Zoom 50 must halve that distance.
            ctl.Zoom = 50
            Application.DoEvents()
            Assert.InRange(Distanza(Dove(ctl, sole.Position, Html.HTMLElemntType.ClickPianeta, sole.Planet)), d / 2 - 3, d / 2 + 3)

            Dim altro As New TextBox
            f.Controls.Add(altro)
            ' Focus goes elsewhere first, so the click on the picture box must hand it back to the
            ' chart.
            altro.Focus()
            Mouse(ctl.Controls(0), "OnMouseDown", 300, 300)
            Assert.True(ctl.Focused)
            ' The wheel goes to the chart itself; one notch of 120 raises Zoom from 50 to 60.
            Mouse(ctl, "OnMouseWheel", 300, 300, 120)
            Assert.Equal(60, ctl.Zoom)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesAJpegThatOpens()
        Dim ctl As New Controls.ucCartaDelCielo
        Using f As Form = Ospita(ctl, 600, 600, New Common.CHoroscope(Env(), Mario))
            ' Save returns the path of the written file; the Using block releases it.
            Using img As Image = Image.FromFile(ctl.Save("carta", 1000, 700))
                Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, img.RawFormat.Guid)
                ' Size is width then height, so Save's arguments are read as height 1000 and width
                ' 700.
                Assert.Equal(New Size(700, 1000), img.Size)
            End Using
        End Using
    End Sub

    ''' <summary>The transit plot is 780 by 420 with a margin of 30: column c is Inizio plus c steps of 730 minutes, row y is y - 30 degrees.</summary>
    <Fact>
    Public Sub TransitsDrawEachVisiblePlanetAndHoverGivesDegreeDateSignAndHouses()
        Dim env0 As Common.CEnvironment = Env()
        ' Venus is hidden in the environment both charts share, so its pixel count must stay 0.
        env0.PlanetsInfo(Common.EnumDef.Planet.Venere).Visible = False
        ' The test runs once for one person and once for two.
        For Each h As Common.CHoroscope In {New Common.CHoroscope(env0, Mario), New Common.CHoroscope(env0, Mario, Anna)}
            Dim ctl As New Controls.ucTransiti With {.Inizio = Dati(Inizio, 41.9, 12.5)}
            Using f As Form = Ospita(ctl, 780, 420, h), bmp As Bitmap = Immagine(ctl)
                ' Counters for planets 1 to 10, all starting at 0.
                Dim trovati As Dictionary(Of Integer, Integer) = Enumerable.Range(1, 10).ToDictionary(Function(p) p, Function(p) 0)
                For Each col As Integer In {100, 300, 500}
                    Dim dic As New Dictionary(Of Common.EnumDef.Planet, Common.CPlanetData)
                    ' Planet positions at the column's moment: column 100 is 73,000 minutes after
                    ' the start. The 720 columns of 730 minutes span 525,600 minutes, which is 365
                    ' days.
                    h.CalcOroscopo(Dati(Inizio.AddMinutes(730 * col), 41.9, 12.5), dic, Nothing, False)
                    For p As Integer = 1 To 10
                        Dim pd As Common.CPlanetData = dic(p)
                        ' Rectangle(x, y, 2, 4) scans 3 by 5 pixels around column 30 + col and row
                        ' 30 + position. Example: col 100 at 45 degrees covers x 129 to 131 and y
                        ' 73 to 77.
                        trovati(p) += Pixel(bmp, New Rectangle(30 + col - 1, CInt(30 + pd.Position) - 2, 2, 4), pd.Planet.Colore)
                    Next
                Next
                ' Each planet must leave pixels in at least one of the three columns exactly when
                ' it is visible.
                Assert.All(trovati, Sub(t) Assert.Equal(env0.PlanetsInfo(t.Key).Visible, t.Value > 0))

                Dim testo As String = Nothing
                AddHandler ctl.HTMLClick, Sub(e) testo = e.Element
                ' Column 200, row 100 means 146,000 minutes after the start, at 100 degrees.
                Mouse(ctl.Controls(0), "OnMouseMove", 30 + 200, 30 + 100)
                Assert.Contains(New Common.CSessagesimale(100).GradiString, testo)
                Assert.Contains(Inizio.AddMinutes(730 * 200).ToString, testo)
                ' 100 degrees lies in Cancer, 90 to 120.
                Assert.Contains(env0.SignsInfo(Common.EnumDef.Signs.Cancer).Name, testo)
                ' Finds the house whose arc from its cusp to the next contains 100 degrees; ID Mod
                ' 12 + 1 wraps house 12 to house 1. Example: cusps 80 and 110 give (100 - 80 +
                ' 360) Mod 360 = 20, which is less than 30, so that house matches.
                Dim casa = Function(houses As Dictionary(Of Integer, Common.CHouseData)) houses.Values.First(Function(c) (100 - c.Cuspide + 360) Mod 360 < (houses(c.House.ID Mod 12 + 1).Cuspide - c.Cuspide + 360) Mod 360).House.Symbol
                If h.Houses2 Is Nothing Then
                    Assert.EndsWith(casa(h.Houses), testo)
                Else
                    ' The two-person text names the first person before the second. The first
                    ' person's house appears between the names and the second person's house at
                    ' the end.
                    Dim i1 As Integer = testo.IndexOf(Mario.NomeCompleto), i2 As Integer = testo.IndexOf(Anna.NomeCompleto)
                    Assert.True(i1 >= 0 AndAlso i2 > i1)
                    Assert.Contains(casa(h.Houses), testo.Substring(i1, i2 - i1))
                    Assert.EndsWith(casa(h.Houses2), testo)
                End If
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AstroRhythmsDrawPowerBarsAndHoverGivesPowerAndDate()
        Dim ctl As New Controls.ucAstroritmi With {.Inizio = Dati(Inizio, 41.9, 12.5)}
        Using f As Form = Ospita(ctl, 780, 420, New Common.CHoroscope(Env(), Mario)), bmp As Bitmap = Immagine(ctl)
            ' Bar n spans columns 30 + 5(n - 1) to 35 + 5(n - 1), up or down from the middle row 210.
            Dim barre As Integer = Enumerable.Range(0, 144).Count(Function(n) Enumerable.Range(31, 358).Any(Function(y) y <> 210 AndAlso bmp.GetPixel(32 + 5 * n, y).A > 0))
            ' More than 100 of the 144 bars must show a non-transparent pixel in column 32 + 5n,
            ' rows 31 to 388, off the middle row.
            Assert.True(barre > 100, barre.ToString)

            Dim testo As String = Nothing
            AddHandler ctl.HTMLClick, Sub(e) testo = e.Element
            Mouse(ctl.Controls(0), "OnMouseMove", 30 + 200, 30 + 90)
            ' Row 90 reads as power (360 - 90) × 100 / 360 = 75, and column 200 as 146,000 minutes
            ' after the start.
            Assert.Contains(CInt((360 - 90) * 100 / 360).ToString, testo)
            Assert.Contains(Inizio.AddMinutes(730 * 200).ToString, testo)
        End Using
    End Sub

End Class
