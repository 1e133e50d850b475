Namespace Bradaza.Controls
Partial Public Class ucCartaDelCielo
    ''' <summary>
    ''' The point at the given longitude and distance from the centre: 0 degrees of Aries on the
    ''' left, the zodiac running counterclockwise.
    ''' </summary>
    Private Function PuntoGradi(ByVal gradi As Double, ByVal ray As Double) As PointF
        Return New PointF(_centerX - Math.Cos(gradi * _radiansPerDegree) * ray, _centerY + Math.Sin(gradi * _radiansPerDegree) * ray)
    End Function
    Private Function Distanza(ByVal pt As PointF, ByVal x As Single, ByVal y As Single) As Double
        Return Math.Sqrt((pt.X - x) ^ 2 + (pt.Y - y) ^ 2)
    End Function
    ''' <summary>
    ''' The inner edge of the sign ring, which lies between the two outer circles.
    ''' </summary>
    Private Function RaggioSegni() As Double
        Return _chartRadius - If(IsDoubleChart(), 40, 60)
    End Function
    Private Sub DisegnaSimbolo(ByRef g As Graphics, ByVal s As String, ByVal fnt As Font, ByVal colore As Color, ByVal pt As PointF, ByVal lato As Single)
        Dim Br As New SolidBrush(colore)
        DrawTextCenteredF(g, s, fnt, Br, New PointF(pt.X - lato / 2, pt.Y - lato / 2), New SizeF(lato, lato))
        Br.Dispose()
    End Sub

    ''' <summary>
    ''' Draws the sign ring: a line at the start of each sign and, for a visible sign, its symbol
    ''' in its colour.
    ''' </summary>
    Private Sub DisegnaGradi(ByRef g As Graphics)
        Dim r As Double = RaggioSegni()
        Dim P As New Pen(ColorChart)
        Dim fnt As Font = CreateFont(SymbolFontSize * SymbolScale)
        _signCharts = New Dictionary(Of Common.EnumDef.Signs, Common.CSignChart)
        For Each s As Common.CSignInfo In _horoscope.Env.SignsInfo.Values
            DrawLineF(g, PuntoGradi((s.ID - 1) * 30, r), PuntoGradi((s.ID - 1) * 30, _chartRadius), P)
            If s.Visible Then DisegnaSimbolo(g, s.Symbol, fnt, s.Colore, PuntoGradi((s.ID - 1) * 30 + 15, (r + _chartRadius) / 2), _chartRadius - r)
            _signCharts.Add(s.ID, New Common.CSignChart With {.Sign = s})
        Next
        fnt.Dispose()
        P.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the cusp line of each visible house from offset inside the outer ring to the aspect
    ''' circle (outwards to scale times the radius when scale is above 1), and its number at scale
    ''' times the radius in the middle of the house.
    ''' </summary>
    Private Sub DisegnaCuspidi(ByRef g As Graphics, ByVal offset As Single, ByVal houses As Dictionary(Of Integer, Common.CHouseData), ByVal scale As Double, ByRef charts As Dictionary(Of Integer, Common.CHouseChart))
        Dim P As New Pen(ColorHouse)
        Dim fnt As New Font(DefaultFontName, SymbolFontSize / 2)
        Dim r As Double = If(scale > 1, _chartRadius * scale, _chartRadius * 0.3)
        charts = New Dictionary(Of Integer, Common.CHouseChart)
        For Each h As Common.CHouseData In houses.Values
            Dim ampiezza As Double = (houses(h.House.ID Mod houses.Count + 1).Cuspide - h.Cuspide + 360) Mod 360
            Dim c As New Common.CHouseChart With {.HouseData = h, .SymbolPoint = PuntoGradi(h.Cuspide + ampiezza / 2, _chartRadius * scale)}
            If h.House.Visible Then
                DrawLineF(g, PuntoGradi(h.Cuspide, _chartRadius - offset), PuntoGradi(h.Cuspide, r), P)
                DisegnaSimbolo(g, h.House.Symbol, fnt, ColorFontHouse, c.SymbolPoint, SymbolFontSize * 2)
            End If
            charts.Add(h.House.ID, c)
        Next
        fnt.Dispose()
        P.Dispose()
    End Sub
    ''' <summary>
    ''' Places each planet at its longitude, offset inside the degree ticks; its aspect lines end
    ''' on the aspect circle at the same longitude.
    ''' </summary>
    Private Sub DisegnaPianeti(ByRef g As Graphics, ByVal offset As Single, ByVal planets As Dictionary(Of Common.EnumDef.Planet, Common.CPlanetData), ByRef charts As Dictionary(Of Common.EnumDef.Planet, Common.CPlanetChart))
        Dim r As Double = _chartRadius - If(IsDoubleChart(), 145, 100) - 25 - offset
        charts = New Dictionary(Of Common.EnumDef.Planet, Common.CPlanetChart)
        For Each pd As Common.CPlanetData In planets.Values
            charts.Add(pd.Planet.ID, New Common.CPlanetChart With {.PlanetData = pd, .Trans = PuntoGradi(pd.Position, _chartRadius * 0.3), .SymbolPoint = PuntoGradi(pd.Position, r)})
        Next
    End Sub
    Private Sub DrawPlanets(ByRef g As Graphics, ByVal charts As Dictionary(Of Common.EnumDef.Planet, Common.CPlanetChart))
        Dim fnt As Font = CreateFont(SymbolFontSize)
        For Each c As Common.CPlanetChart In charts.Values
            If c.PlanetData.Planet.Visible Then
                DisegnaSimbolo(g, c.PlanetData.Planet.Symbol, fnt, c.PlanetData.Planet.Colore, c.SymbolPoint, SymbolFontSize * 2)
            End If
        Next
        fnt.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the visible planet whose symbol is nearest the point, within half a symbol, or 0,
    ''' and raises its click.
    ''' </summary>
    Private Function GetPianeta(ByRef charts As Dictionary(Of Common.EnumDef.Planet, Common.CPlanetChart), ByVal x As Single, ByVal y As Single) As Integer
        Dim d As Double = SymbolFontSize / 2
        For Each c As Common.CPlanetChart In charts.Values
            If c.PlanetData.Planet.Visible AndAlso Distanza(c.SymbolPoint, x, y) < d Then
                d = Distanza(c.SymbolPoint, x, y)
                GetPianeta = c.PlanetData.Planet.ID
            End If
        Next
        GetClickPianeta(GetPianeta, charts)
    End Function
    ''' <summary>
    ''' Returns the visible house whose number is under the point, or 0, and raises its click.
    ''' </summary>
    Private Function GetCasa(ByRef charts As Dictionary(Of Integer, Common.CHouseChart), ByVal x As Single, ByVal y As Single) As Integer
        For Each c As Common.CHouseChart In charts.Values
            If c.HouseData.House.Visible AndAlso Distanza(c.SymbolPoint, x, y) < SymbolFontSize / 2 Then GetCasa = c.HouseData.House.ID
        Next
        GetClickCasa(GetCasa, charts)
    End Function
    ''' <summary>
    ''' Returns the visible sign of the ring under the point, or 0, and raises its click.
    ''' </summary>
    Private Function GetSpazioSegni(ByVal x As Single, ByVal y As Single) As Integer
        Dim d As Double = Distanza(New PointF(_centerX, _centerY), x, y)
        If d >= RaggioSegni() And d <= _chartRadius Then
            GetSpazioSegni = Int(((Math.Atan2(y - _centerY, _centerX - x) / _radiansPerDegree + 360) Mod 360) / 30) + 1
            If Not _signCharts(GetSpazioSegni).Sign.Visible Then GetSpazioSegni = 0
        End If
        GetClickSegno(GetSpazioSegni)
    End Function

End Class
End Namespace
