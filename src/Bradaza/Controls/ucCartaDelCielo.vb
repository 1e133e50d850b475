' Draws a horoscope wheel on a Graphics surface and maps mouse clicks on it back to the chart
' element under the pointer. The DrawAll override first lays planets and house cusps out into
' shared dictionaries. It then draws rings, degree ticks, aspect lines and planet glyphs from
' those same dictionaries. Natal and transit modes use one planet set, while synastry and
' composite modes add a second set on another ring. GetMouseClick reverses the drawing transform
' and tries aspects, then planets, houses and sign space, raising an HTML click element when
' something is hit.
Imports Bradaza.Common
Imports Bradaza.Html

Namespace Bradaza.Controls
Partial Public Class ucCartaDelCielo
    Inherits ucBaseOroscopo

    ''' <summary>
    ''' Pen colour for the outer ring, the double-chart rings and the centre cross.
    ''' </summary>
    Public ColorChart As Color = Color.Black
    ''' <summary>
    ''' Pen colour for the degree ticks, and for the two innermost rings of a single chart.
    ''' </summary>
    Public ColorGradi As Color = Color.Gray
    Public ColorFontHouse As Color = Color.Gray
    Public ColorHouse As Color = Color.Gray
    ''' <summary>
    ''' Draws concentric rings inset from _chartRadius, and a degree scale on the innermost ring.
    ''' The inset x is the offset of that innermost ring, so the ticks start exactly on it. For
    ''' example, with _chartRadius = 300 a double chart gives r = 155, so a long tick runs from
    ''' radius 155 to 164.
    ''' </summary>
    Private Sub DrawCircleChart(ByRef g As Graphics)
        Dim r As Integer
        Dim x As Integer
        Dim GG As Pen

        Dim P As New Pen(ColorGradi)

        GG = New Pen(ColorChart)

        DrawCircle(g, _chartRadius, GG)

        If IsDoubleChart() Then
            DrawCircle(g, _chartRadius - 40, GG)
            DrawCircle(g, _chartRadius - 100, GG)
            DrawCircle(g, _chartRadius - 135, GG)

            DrawCircle(g, _chartRadius - 145, GG)
            x = 145
        Else
            DrawCircle(g, _chartRadius - 60, GG)
            DrawCircle(g, _chartRadius - 90, P)
            DrawCircle(g, _chartRadius - 100, P)
            x = 100
        End If
        ' Small cross, 20 units wide, marking the wheel centre.
        DrawLine(g, _centerX - 10, _centerY, _centerX + 10, _centerY, GG)
        DrawLine(g, _centerX, _centerY - 10, _centerX, _centerY + 10, GG)

        r = _chartRadius - x

        Dim n As Integer = 0

        Dim h As Integer
        ' n steps by 2 from 0 to 360 inclusive, giving 181 ticks, and every multiple of 10 gets
        ' the long tick. Math.Cos and Math.Sin take radians, so _radiansPerDegree must turn n into
        ' radians.
        While n <= 360
            h = 5
            If (n Mod 10) = 0 Then
                h = 9
            End If
            ' At n = 0 the angle is zero in both degrees and radians, so the unconverted call
            ' lands on the same spot, and 9 matches h for a multiple of 10.
            If n = 0 Then
                DrawLine(g, _centerX + Math.Cos(n) * r, _centerY + Math.Sin(n) * r, _centerX + Math.Cos(n) * (r + 9), _centerY + Math.Sin(n) * (r + 9), P)
            Else
                DrawLine(g, _centerX + Math.Cos(_radiansPerDegree * n) * r, _centerY + Math.Sin(_radiansPerDegree * n) * r, _centerX + Math.Cos(_radiansPerDegree * n) * (r + h), _centerY + Math.Sin(_radiansPerDegree * n) * (r + h), P)
            End If
            n += 2
        End While
        ' Both pens are created in this method, so they are released here once every ring and tick
        ' is drawn.
        P.Dispose()
        GG.Dispose()

    End Sub
    ''' <summary>
    ''' Draws one line per aspect whose two planets and aspect type are all visible, in the aspect's
    ''' own colour. Pianeta1 is looked up in CP1 and Pianeta2 in CP2, so in two-wheel modes the line
    ''' joins a planet of the inner set to one of the outer set. Both IDs must be keys of their
    ''' dictionaries, or the lookup throws. Aspects are read with 1-based indexes.
    ''' </summary>
    Private Sub DrawAspects(ByRef g As Graphics, ByVal CP1 As Dictionary(Of EnumDef.Planet, CPlanetChart), ByVal CP2 As Dictionary(Of EnumDef.Planet, CPlanetChart))
        Dim n2 As Integer
        Dim P As Pen
        Dim A As CAspectData
        For n2 = 1 To _horoscope.Aspects.Count
            A = _horoscope.Aspects.Item(n2)
            If A.Pianeta1.Visible And A.Pianeta2.Visible And A.Aspetto.Visible Then
                P = New Pen(A.Aspetto.Colore)
                DrawLineF(g, CP1(A.Pianeta1.ID).Trans, CP2(A.Pianeta2.ID).Trans, P)
                P.Dispose()
            End If
        Next n2
    End Sub
    ''' <summary>
    ''' Order matters here. DisegnaPianeti fills the planet dictionaries that DrawAspects,
    ''' DrawPlanets and later click tests read. Aspects are drawn before planets, so the glyphs are
    ''' painted over the lines. Modes other than the four handled here draw nothing beyond the base
    ''' class.
    ''' </summary>
    Protected Overrides Sub DrawAll(ByRef g As Graphics)
        MyBase.DrawAll(g)
        If _horoscope Is Nothing Then Exit Sub
        CalcDimention(g)

        Select Case _horoscope.Mode
            Case TipoOroscopo.TransitoNatale, TipoOroscopo.Natale
                DisegnaPianeti(g, 1, _horoscope.Planets, _planetCharts)
                ' The secondary field now points to the same dictionary, so code that reads it in
                ' a single chart finds the primary planets.
                _secondaryPlanetCharts = _planetCharts
                DrawCircleChart(g)
                DisegnaCuspidi(g, 60, _horoscope.Houses, SymbolScale, _houseCharts)

                DisegnaGradi(g)

                DrawAspects(g, _planetCharts, _planetCharts)
                DrawPlanets(g, _planetCharts)


            Case TipoOroscopo.Sinastia, TipoOroscopo.Composito

                DisegnaPianeti(g, 108, _horoscope.Planets, _planetCharts)
                DisegnaPianeti(g, 8, _horoscope.Planets2, _secondaryPlanetCharts)
                DrawCircleChart(g)

                ' Synastry draws only the primary cusps. Composite also draws the second house
                ' set, at a different offset and scale.
                If _horoscope.Mode = TipoOroscopo.Sinastia Then
                    DisegnaCuspidi(g, 105, _horoscope.Houses, 0.85, _houseCharts)
                Else
                    DisegnaCuspidi(g, 0, _horoscope.Houses2, 1.08, _secondaryHouseCharts)
                    DisegnaCuspidi(g, 100, _horoscope.Houses, 0.85, _houseCharts)

                End If

                DisegnaGradi(g)
                DrawAspects(g, _planetCharts, _secondaryPlanetCharts)
                DrawPlanets(g, _planetCharts)
                DrawPlanets(g, _secondaryPlanetCharts)

            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' A positive p is used as a key into CP, and its planet is raised as a click element. Zero or
    ''' less means nothing was hit, and nothing is raised.
    ''' </summary>
    Private Sub GetClickPianeta(ByVal p As Integer, ByRef CP As Dictionary(Of Bradaza.Common.EnumDef.Planet, Bradaza.Common.CPlanetChart))
        Dim pt As HTMLElement
        If p > 0 Then
            pt = New HTMLElement(HTMLElemntType.ClickPianeta, TextCodec.DecodeBase64Unicode("MQA="), CP.Item(p).PlanetData.Planet)
            RaiseHtmlClick(pt)
        End If
    End Sub
    Private Sub GetClickSegno(ByVal s As Integer)
        Dim pt As HTMLElement
        If s > 0 Then
            ' The sign chart is looked up by s, so s must be a valid key of _signCharts.
            pt = New HTMLElement(HTMLElemntType.ClickSegno, TextCodec.DecodeBase64Unicode("MQA="), _signCharts(s).Sign)
            RaiseHtmlClick(pt)
        End If
    End Sub
    Private Sub GetClickCasa(ByVal c As Integer, ByRef CJ As Dictionary(Of Integer, Bradaza.Common.CHouseChart))
        Dim pt As HTMLElement
        If c > 0 Then
            pt = New HTMLElement(HTMLElemntType.ClickHouse, TextCodec.DecodeBase64Unicode("MQA="), CJ.Item(c).HouseData.House)
            RaiseHtmlClick(pt)
        End If
    End Sub
    ''' <summary>
    ''' Returns the 1-based index of the first visible aspect whose line passes under (x1, y1), or
    ''' 0. It also raises that aspect's click before returning. Both points are in chart
    ''' coordinates, and mpen is the tolerance added around the line.
    ''' </summary>
    Private Function GetClickAspect(ByRef CP1 As Dictionary(Of EnumDef.Planet, CPlanetChart), ByRef CP2 As Dictionary(Of EnumDef.Planet, CPlanetChart), ByVal x1 As Single, ByVal y1 As Single) As Integer
        Dim mpen As Single = 0.08
        Dim P1, p2 As Integer
        Dim tm1, tm2, Xt1, Xt2, Yt1, Yt2 As Single
        GetClickAspect = 0
        For P1 = 1 To _horoscope.Aspects.Count
            If _horoscope.Aspects.Item(P1).Pianeta1.Visible And _horoscope.Aspects.Item(P1).Pianeta2.Visible And _horoscope.Aspects.Item(P1).Aspetto.Visible Then
                p2 = _horoscope.Aspects.Item(P1).Pianeta1.ID
                Dim p3 As Integer = _horoscope.Aspects.Item(P1).Pianeta2.ID
                Xt1 = CP1.Item(p2).Trans.X
                Yt1 = CP1.Item(p2).Trans.Y
                Xt2 = CP2.Item(p3).Trans.X
                Yt2 = CP2.Item(p3).Trans.Y

                ' A vertical line has no x-slope to compare, so only y is range-checked. Either
                ' way the test for this aspect ends here.
                If Xt1 = Xt2 Then
                    If ValueInSegment(y1, Yt1 - mpen, Yt2 + mpen) Then
                        GetClickAspect = P1
                        Exit For
                    Else
                        Continue For
                    End If
                End If
                If Yt1 = Yt2 Then
                    If ValueInSegment(x1, Xt1 - mpen, Xt2 + mpen) Then
                        GetClickAspect = P1
                        Exit For
                    Else
                        Continue For
                    End If
                End If
                ' tm1 and tm2 are the click's fractional positions along the segment, measured
                ' from point 2 on x and on y. The click lies on the line when the two agree within
                ' mpen and the point lies inside the segment's box.
                tm1 = (x1 - Xt2) / (Xt2 - Xt1)
                tm2 = (y1 - Yt2) / (Yt2 - Yt1)
                If ValueInSegment(tm1, tm2 - mpen, tm2 + mpen) AndAlso ValueInSegment(x1, Xt1, Xt2) And ValueInSegment(y1, Yt1, Yt2) Then
                    GetClickAspect = P1
                    Exit For
                End If

            End If

        Next P1
        GetClickAspectPt(GetClickAspect)

    End Function
    ''' <summary>
    ''' Wraps the first planet, the aspect and the second planet into a single multi-part element,
    ''' so one event carries the whole aspect.
    ''' </summary>
    Private Sub GetClickAspectPt(ByVal c As Integer)
        If c > 0 Then
            Dim p1 As New HTMLElement(HTMLElemntType.ClickPianeta, TextCodec.DecodeBase64Unicode("MQA="), _horoscope.Aspects.Item(c).Pianeta1)
            Dim a1 As New HTMLElement(HTMLElemntType.ClickAspect, TextCodec.DecodeBase64Unicode("MgA="), _horoscope.Aspects.Item(c).Aspetto)
            Dim p2 As New HTMLElement(HTMLElemntType.ClickPianeta, TextCodec.DecodeBase64Unicode("MwA="), _horoscope.Aspects.Item(c).Pianeta2)
            Dim ht As HTMLElement
            Dim li As New List(Of HTMLElement)
            li.Add(p1)
            li.Add(a1)
            li.Add(p2)
            ht = New HTMLElement(HTMLElemntType.VariosType, TextCodec.DecodeBase64Unicode("MQA="), li)
            RaiseHtmlClick(ht)
        End If
    End Sub
    ''' <summary>
    ''' The screen point is taken back through _inverseTransform into the coordinates the chart was
    ''' drawn in. Each test runs only while p2 is still 0, so the first kind of element found wins.
    ''' In any mode outside the four handled, the aspect test is skipped and p2 starts at 0. If no
    ''' inverse transform exists yet, the click is ignored.
    ''' </summary>
    Protected Overrides Sub GetMouseClick(ByVal ptm As System.Drawing.Point)
        Dim pt() As PointF, p As System.Drawing.PointF
        Dim p2 As Integer
        If _inverseTransform IsNot Nothing Then

            pt = New PointF() {New PointF(ptm.X, ptm.Y)}
            _inverseTransform.TransformPoints(pt)
            p = pt(0)
            Select Case _horoscope.Mode
                Case TipoOroscopo.TransitoNatale, TipoOroscopo.Natale
                    p2 = GetClickAspect(_planetCharts, _planetCharts, p.X, p.Y)
                Case TipoOroscopo.Sinastia, TipoOroscopo.Composito
                    p2 = GetClickAspect(_planetCharts, _secondaryPlanetCharts, p.X, p.Y)
            End Select
            If p2 = 0 Then
                p2 = GetPianeta(_planetCharts, p.X, p.Y)
                If p2 = 0 And IsDoubleChart() Then
                    p2 = GetPianeta(_secondaryPlanetCharts, p.X, p.Y)
                End If
            End If

            If p2 = 0 Then
                p2 = GetCasa(_houseCharts, p.X, p.Y)
                ' Only composite charts draw a second house set, so only they test it.
                If p2 = 0 And _horoscope.Mode = TipoOroscopo.Composito Then
                    p2 = GetCasa(_secondaryHouseCharts, p.X, p.Y)
                End If
            End If
            If p2 = 0 Then
                p2 = GetSpazioSegni(p.X, p.Y)
            End If

        End If
    End Sub


End Class
End Namespace
