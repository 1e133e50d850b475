' Draws a time-scan bar chart for the loaded horoscope, starting at the Inizio moment, and reports
' a tooltip text when the pointer moves. DrawAll clears the background and calls DrawChart.
' DrawChart steps through time one 5-pixel column at a time and recalculates the horoscope for
' each instant. It then sums the Power of visible houses and draws a gradient bar above or below a
' midline. SetOroscopo moves the visibility-change subscriptions from the old horoscope to the new
' one and triggers a redraw. GetMousePoint maps the pointer through the inverse transform and
' raises an HTML element built from a percentage and a date.
Imports System.Drawing
Imports System.Drawing.Drawing2D


Imports Bradaza.Common
Imports Bradaza.Common.EnumDef
Imports Bradaza.Html

Namespace Bradaza.Controls
    Public Class ucAstroritmi
        Inherits ucTransiti

#Region "Properties"

        ''' <summary>
        ''' Outlines the bars and draws the midline and the heading text; ColorGrid is used only for
        ''' the outer rectangle.
        ''' </summary>
        Public ColorFontGrid As Color = Color.DarkBlue

#End Region

#Region " Protected "

        '---------------------------------------------------------
        'Gestione disegno 
        '---------------------------------------------------------
        Protected Overrides Sub DrawAll(ByRef g As Graphics)
            'reset sfondo
            g.Clear(ColorBackground)

            ' Until both a horoscope and a start point are set, only the cleared background is
            ' shown.
            If Me._horoscope Is Nothing OrElse Me.Inizio Is Nothing Then Return
            DrawChart(g)
        End Sub

        Private Sub DrawChart(ByVal graphicDraw As Graphics)
            Dim aspects As Dictionary(Of Integer, CAspectData)
            Dim nColonna, nHouse As Integer
            Dim dataDay As DateTime

            Dim dOroscopo As New CDatiOroscopo
            Dim pennello As SolidBrush
            Dim dataDay0 As DateTime
            Dim pl1 As New Dictionary(Of Planet, CPlanetData)
            Dim house1 As CHouseData
            Dim font1 As Font
            Dim intestazione As String

            aspects = New Dictionary(Of Integer, CAspectData)
            Dim penGrid As Pen

            ' Start of the span is the Inizio date at midnight plus the hour and minute of its
            ' time, so any seconds are dropped.
            dataDay0 = DateSerial(Inizio.CalcDate.Year, Inizio.CalcDate.Month, Inizio.CalcDate.Day)
            dataDay0 = dataDay0.AddHours(Inizio.CalcTime.Hour)
            dataDay0 = dataDay0.AddMinutes(Inizio.CalcTime.Minute)
            dataDay = dataDay0
            CalcDimention(graphicDraw, 780, 420)
            ' The plot area is fixed at 720 by 360 pixels; half the height equals the ±180 clamp
            ' below, so a clamped bar reaches the plot edge exactly.
            _plotWidth = 3 * 240
            _plotHeight = 3 * 120

            dOroscopo.CalcDate = Me.Inizio.CalcDate
            dOroscopo.CalcTime = Me.Inizio.CalcTime
            dOroscopo.Latitude = Me.Inizio.Latitude
            dOroscopo.Longitude = Me.Inizio.Longitude
            dOroscopo.TimeZone = Me.Inizio.TimeZone

            ' Column width in pixels; 720 / 5 gives 144 computed columns.
            Dim stepDiColonna As Integer = 5

            Me.InitProgress()

            ' Centres the plot in the control; for example, a width of 780 with a 720-pixel plot
            ' leaves an offset of 30 on each side.
            pOffsetX = (_dimensionX - _plotWidth) / 2
            pOffsetY = (_dimensionY - _plotHeight) / 2

            'rettangolo bussola
            penGrid = New Pen(Me.ColorGrid, 0.5)
            graphicDraw.DrawRectangle(penGrid, pOffsetX, pOffsetY, CInt(_dimensionX - pOffsetX * 2), CInt(_dimensionY - pOffsetY * 2))
            penGrid.Dispose()
            penGrid = New Pen(Me.ColorFontGrid, 0.5)

            ' Each pass reports progress first and stops early if pAnnulla is set, leaving a
            ' partly drawn chart whose heading still shows the time reached.
            For nColonna = 1 To CInt(_plotWidth / stepDiColonna)
                Me.StepProgress()

                If Me.pAnnulla Then Exit For
                ' Date and time both come from the same DateTime for this step.
                dOroscopo.CalcDate = dataDay
                dOroscopo.CalcTime = dataDay

                pl1.Clear()
                ' pl1 is emptied so that this call fills it with data for the current instant. The
                ' horoscope's own Houses collection is passed in and is summed right after.
                Me._horoscope.CalcOroscopo(dOroscopo, pl1, _horoscope.Houses, False)

                aspects.Clear()
                aspects = CAspectData.LoadAll(_horoscope.Planets, pl1, _horoscope.Env, Tolleranza.Minimo, _horoscope.Houses)
                Dim somma As Double = 0
                nHouse = 0
                ' Only houses whose argument is visible add to the sum, so toggling visibility
                ' changes bar heights.
                For Each house1 In _horoscope.Houses.Values
                    If house1.House.Argument.Visible Then
                        somma += house1.Power
                        nHouse += 1
                    End If
                Next
                ' Clamps the sum to the half-height of the plot, so bars never leave the
                ' rectangle.
                If somma > 180 Then somma = 180
                If somma < -180 Then somma = -180

                Dim pointA, pointB As Point

                ' A zero sum leaves the column empty.
                If somma = 0 Then
                Else
                    ' The bar starts at the column's left edge on the midline and extends somma
                    ' pixels up when positive or down when negative. For example, with column 3,
                    ' offset 30 and somma 50, it runs from x 40 to 45 and from the midline to 50
                    ' pixels above it.
                    pointA.X = CInt(pOffsetX + nColonna * stepDiColonna - stepDiColonna)
                    pointA.Y = CInt(pOffsetY + _plotHeight / 2)
                    pointB.Y = CInt(pointA.Y - somma)
                    pointB.X = CInt(pointA.X + stepDiColonna)

                    If somma > 0 Then
                        Me.DrawGradient(graphicDraw, pointA, pointB, Color.DarkGreen, Color.LightYellow, LinearGradientMode.Vertical, Me.ColorFontGrid)
                    Else
                        Me.DrawGradient(graphicDraw, pointA, pointB, Color.LightYellow, Color.Red, LinearGradientMode.Vertical, Me.ColorFontGrid)
                    End If

                End If

                ' Advances by pSecStep × 5 minutes per column. After the loop, dataDay is the
                ' instant following the last drawn column, and that value is used as the end time
                ' in the heading.
                dataDay = dataDay.AddMinutes(pSecStep * stepDiColonna)
            Next

            penGrid.Dispose()
            penGrid = New Pen(Me.ColorFontGrid, 0.5)
            ' The midline spans the whole control width at half _dimensionY, inset 5 pixels at
            ' each end.
            graphicDraw.DrawLine(penGrid, stepDiColonna, CInt(_dimensionY / 2), CInt(_dimensionX - stepDiColonna), CInt(_dimensionY / 2))
            penGrid.Dispose()

            'intestazione (inizio e fine)
            font1 = New System.Drawing.Font(DefaultFontName, 12)
            pennello = New SolidBrush(Me.ColorFontGrid)
            intestazione = TextCodec.DecodeBase64Unicode("SQBuAGkAegBpAG8AOgAgAA==") & dataDay0.ToString & TextCodec.DecodeBase64Unicode("IAAtACAARgBpAG4AZQA6AA==") & dataDay.ToString
            ' The heading fills the band above the plot, whose height equals the top offset.
            Me.DrawTextInBox(graphicDraw, intestazione, font1, pennello, New Point(0, 0), CInt(_dimensionX), CInt(pOffsetY))
            font1.Dispose()
            pennello.Dispose()

            Me.EndProgress()

        End Sub


#End Region 'Disegno

#Region "Protected"
        ''' <summary>
        ''' Handlers are removed from the old horoscope's arguments before being added to the new
        ''' one's, so visibility changes on a replaced horoscope no longer reach this control.
        ''' Setting Nothing detaches without redrawing.
        ''' </summary>
        Protected Overrides Sub SetOroscopo(ByRef h As CHoroscope)
            If Not Me._horoscope Is Nothing Then
                For Each arg As CArgumentInfo In Me._horoscope.Env.ArgumentsInfo.Values
                    RemoveHandler arg.OnVisibleChanged, AddressOf Me.OnVisibleChangedEventHandler
                Next
            End If
            _horoscope = h
            If Not Me._horoscope Is Nothing Then
                For Each arg As CArgumentInfo In Me._horoscope.Env.ArgumentsInfo.Values
                    AddHandler arg.OnVisibleChanged, AddressOf Me.OnVisibleChangedEventHandler
                Next

                Me.RedrawControl()
            End If

        End Sub
        '----------------------------------------------------------
        'controlla se il mouse si trova sopra un pallino e in tal 
        'caso gestise il tooltip
        '----------------------------------------------------------
        Protected Overrides Sub GetMousePoint(ByVal ptm As Point)
            Dim gradi As Double
            Dim ptmReale As PointF
            Dim ptms() As PointF = New PointF(0) {}

            Dim h As HTMLElement
            ptms(0) = New PointF(ptm.X, ptm.Y)

            ' Without an inverse transform, no element is raised.
            If Me._inverseTransform Is Nothing = False Then
                'traslo i punti sullo schermo sullo zodiaco
                Me._inverseTransform.TransformPoints(ptms)
                ptmReale = ptms(0)
                'ricajo il grado da 0 360 a partire dalla bilancia secondo lo zodiaco
                gradi = FindGradi(ptmReale)

                Dim testo As String
                Dim perc As Integer

                testo = ""
                If gradi >= 0 Then
                    ' Inverts the 0–360 degree range into a percentage; for example, 90 degrees
                    ' gives 270 × 100 / 360 = 75. Values above 49 select the first prefix.
                    perc = CInt((360 - gradi) * 100 / 360)
                    If perc > 49 Then
                        testo = TextCodec.DecodeBase64Unicode("PABiAD4APABGAG8AbgB0ACAAYwBvAGwAbwByAD0AJwBnAHIAZQBlAG4AJwA+AA==")
                    Else
                        testo = TextCodec.DecodeBase64Unicode("PABiAD4APABGAG8AbgB0ACAAYwBvAGwAbwByAD0AJwByAGUAZAAnAD4A")
                    End If
                    testo &= TextCodec.DecodeBase64Unicode("UABvAHQAZQBuAHoAYQAgAA==") & perc.ToString
                    testo &= TextCodec.DecodeBase64Unicode("PABiAHIAPgA=")
                    testo &= TextCodec.DecodeBase64Unicode("PABiAHIAPgA=")
                    testo &= Me.FindDate(ptmReale)
                    testo &= ""
                End If

                ' A negative degree value leaves testo empty, but the element is still raised.
                h = New HTMLElement(HTMLElemntType.Text, TextCodec.DecodeBase64Unicode("MQA="), testo)

                Me.RaiseHtmlClick(h)
            End If
        End Sub

#End Region


    End Class
End Namespace
