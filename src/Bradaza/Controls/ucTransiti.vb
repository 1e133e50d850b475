Imports Bradaza.Common
Imports Bradaza.Common.EnumDef
Imports Bradaza.Html

Namespace Bradaza.Controls

    ''' <summary>
    ''' Draws a transit graph in which time runs left to right over 720 columns starting at Inizio,
    ''' each column advancing by the minutes Passo sets, and planet position runs top to bottom at
    ''' one pixel per degree over 360 rows. DisegnaTransiti recalculates the horoscope for every
    ''' column and joins each visible planet among the first ten to its previous column's position.
    ''' It then overlays house cusps, sign bands and a header giving the first and last times.
    ''' GetMousePoint reverses the same geometry, held in pOffsetX, pOffsetY and pSecStep, to report
    ''' the degree, date, sign and house under the pointer. Changing Inizio, Passo, a grid flag or
    ''' the horoscope triggers a redraw.
    ''' </summary>
    Public Class ucTransiti
        Inherits ucBaseOroscopo

#Region "Enum"
        ''' <summary>
        ''' Each member picks how many minutes a column advances, and the Passo setter maps it so
        ''' that 720 columns span the named period. For example, Annuale gives 730 minutes, and 720
        ''' × 730 = 525,600 minutes, which is 365 days.
        ''' </summary>
        Public Enum TipoPasso
            Giornaliero
            Settimanale
            Quindicinale
            Mensile
            Semestrale
            Annuale
            Biennale
            Triennale
            Quinquennale
            Decennale
        End Enum

#End Region

#Region "Variabili Pubbliche"
        ''' <summary>
        ''' Colour of the header text and house labels, and also of the house and sign grid lines,
        ''' which use CanaleAlpha as their alpha.
        ''' </summary>
        Public ColorFontGrid As Color = Color.DarkBlue
        ''' <summary>
        ''' Colour of the thin border drawn one pixel outside the plot area.
        ''' </summary>
        Public ColorGrid As Color = Color.Gray
        Public ColorLine As Color = Color.LightGray
        Public ColorSfondo As Color = Color.LightYellow
        ''' <summary>
        ''' Alpha from 0 to 255 applied to ColorFontGrid for the house and sign grid lines, so a low
        ''' value keeps them faint behind the planet lines.
        ''' </summary>
        Public CanaleAlpha As Byte = 32

#End Region
#Region "Variabili private"
        Private pGrigliaGiorni As Boolean = True
        ''' <summary>
        ''' When set, DrawHouses adds a horizontal line at each house cusp row.
        ''' </summary>
        Private pGrigliaCase As Boolean = True
        ''' <summary>
        ''' When set, DrawSeparator adds a horizontal line at each 30-degree sign boundary.
        ''' </summary>
        Private pGrigliaSegni As Boolean = True
        ''' <summary>
        ''' Chart data whose date, time, place and time zone seed every computed column; while it is
        ''' Nothing, DrawAll only clears the background.
        ''' </summary>
        Private pInizio As CDatiOroscopo

#End Region

#Region "Proprietà Pubblich"
        ''' <summary>
        ''' Unlike the grid setters, this setter redraws on every assignment, including an unchanged
        ''' value.
        ''' </summary>
        Public Property Inizio() As CDatiOroscopo
            Get
                Return pInizio
            End Get
            Set(ByVal Value As CDatiOroscopo)
                pInizio = Value
                RedrawControl()
            End Set
        End Property

        Protected pPasso As TipoPasso = TipoPasso.Annuale
        Public Property Passo() As TipoPasso
            Get
                Return pPasso
            End Get
            Set(ByVal Value As TipoPasso)
                ' Only a real change recomputes pSecStep and redraws, and the initial 730 already
                ' matches the default Annuale.
                If Value <> pPasso Then
                    pPasso = Value
                    Select Case pPasso
                        Case TipoPasso.Giornaliero
                            ' Each value is minutes per column, chosen so that 720 columns cover
                            ' the period. For example, 2 × 720 = 1,440 minutes is one day, Mensile
                            ' gives 60 × 720 = 43,200 minutes or 30 days, and Decennale gives
                            ' 7,300 × 720 minutes or 3,650 days.
                            pSecStep = 2
                        Case TipoPasso.Settimanale
                            pSecStep = 14
                        Case TipoPasso.Quindicinale
                            pSecStep = 30
                        Case TipoPasso.Mensile
                            pSecStep = 60
                        Case TipoPasso.Semestrale
                            pSecStep = 365
                        Case TipoPasso.Annuale
                            pSecStep = 730
                        Case TipoPasso.Biennale
                            pSecStep = 1460
                        Case TipoPasso.Triennale
                            pSecStep = 2190
                        Case TipoPasso.Quinquennale
                            pSecStep = 3650
                        Case TipoPasso.Decennale
                            pSecStep = 7300
                    End Select
                    RedrawControl()
                End If
            End Set
        End Property

        Public Property GrigliaGiorni() As Boolean
            Get
                Return pGrigliaGiorni
            End Get
            Set(ByVal Value As Boolean)
                ' All three grid setters redraw only when the flag actually changes.
                If pGrigliaGiorni <> Value Then
                    pGrigliaGiorni = Value
                    RedrawControl()
                End If
            End Set
        End Property

        Public Property GrigliaCase() As Boolean
            Get
                Return pGrigliaCase
            End Get
            Set(ByVal Value As Boolean)
                If pGrigliaCase <> Value Then
                    pGrigliaCase = Value
                    RedrawControl()
                End If
            End Set
        End Property

        Public Property GrigliaSegni() As Boolean
            Get
                Return pGrigliaSegni
            End Get
            Set(ByVal Value As Boolean)
                If pGrigliaSegni <> Value Then
                    pGrigliaSegni = Value
                    RedrawControl()
                End If
            End Set
        End Property

#End Region

#Region "Proprietà Protette"
        ''' <summary>
        ''' Minutes each plot column advances. Drawing adds it once per column, and FindDate
        ''' multiplies it by the column count to turn a pointer X back into a time.
        ''' </summary>
        Protected pSecStep As Integer = 730
        ''' <summary>
        ''' Checked once per column; when it is set, drawing stops early and the header's end time
        ''' is the last column reached.
        ''' </summary>
        Protected pAnnulla As Boolean
        ''' <summary>
        ''' Margins that centre the plot inside the control's dimensions, and every drawing and
        ''' hit-test coordinate is shifted by them.
        ''' </summary>
        Protected pOffsetX As Single
        Protected pOffsetY As Single
        ''' <summary>
        ''' Plot size in pixels: 720 columns of time by 360 rows, one row per degree.
        ''' </summary>
        Protected _plotWidth As Single
        Protected _plotHeight As Single
#End Region

        Protected Overloads Overrides Sub DrawAll(ByRef g As Graphics)
            ' Clearing first means a missing horoscope or start date still leaves a blank control.
            g.Clear(ColorBackground)
            If _horoscope Is Nothing Or pInizio Is Nothing Then Exit Sub

            DisegnaTransiti(g)
        End Sub

        Private Sub DisegnaTransiti(ByVal g As Graphics)
            Dim oro As New CDatiOroscopo
            Dim corrente As Date
            Dim ptcor As New Point
            Dim ptprecorr As New Point
            Dim dic As New Dictionary(Of Planet, CPlanetData)

            Dim dicpre As New Dictionary(Of Planet, CPlanetData)

            ' The start time takes the date part of CalcDate plus the hour and minute of CalcTime,
            ' dropping seconds. FindDate rebuilds it the same way, so pointer dates match the
            ' drawn columns.
            Dim datatmp As Date = DateSerial(pInizio.CalcDate.Year, pInizio.CalcDate.Month, pInizio.CalcDate.Day)
            datatmp = datatmp.AddHours(pInizio.CalcTime.Hour)
            datatmp = datatmp.AddMinutes(pInizio.CalcTime.Minute)

            ' corrente advances before each column is calculated, so column 1 is one step after
            ' the start and corrente ends as the time of the last column.
            corrente = datatmp

            CalcDimention(g, 780, 420)
            _plotWidth = 720
            _plotHeight = 360

            ' Place and time zone are copied once here; only date and time change per column.
            oro.CalcDate = pInizio.CalcDate
            oro.CalcTime = pInizio.CalcTime
            oro.Latitude = pInizio.Latitude
            oro.Longitude = pInizio.Longitude
            oro.TimeZone = pInizio.TimeZone

            InitProgress()
            ' Centres the plot. For example, with _dimensionX at 780 the left margin is (780 −
            ' 720) / 2 = 30.
            pOffsetX = (_dimensionX - _plotWidth) / 2
            pOffsetY = (_dimensionY - _plotHeight) / 2

            Dim penna As New Pen(ColorGrid, 0.5)
            ' The rectangle lies one pixel outside the plot on every side, so it does not cover
            ' column 1 or the 0-degree row.
            g.DrawRectangle(penna, pOffsetX - 1, pOffsetY - 1, _plotWidth + 2, _plotHeight + 2)
            penna.Dispose()

            Dim s As String
            Dim col, indice As Integer
            Dim newpianeta As CPlanetData

            ' One pixel column per time step, drawn at pOffsetX + col.
            For col = 1 To _plotWidth
                StepProgress()
                If pAnnulla Then Exit For

                corrente = corrente.AddMinutes(pSecStep)

                oro.CalcDate = corrente
                oro.CalcTime = corrente
                ' Emptied before each calculation so that only this column's positions are read
                ' afterwards.
                dic.Clear()
                _horoscope.CalcOroscopo(oro, dic, Nothing, False)

                ' Only planet keys 1 to 10 are plotted, and the integer index is converted to the
                ' Planet key.
                For indice = 1 To 10
                    If dic(indice).Planet.Visible Then
                        ptcor.X = pOffsetX + col
                        ' The position in degrees becomes the row directly, one pixel per degree,
                        ' converted to the integer Point coordinate.
                        ptcor.Y = pOffsetY + dic(indice).Position

                        ' The first column has no previous position, so the segment collapses to a
                        ' single point.
                        If dicpre.Count = 0 Then
                            ptprecorr = ptcor
                        Else
                            ptprecorr.X = pOffsetX + col - 1
                            ' dicpre is keyed by enumeration position, so this lookup matches
                            ' dic(indice) while dic enumerates its planets in key order 1, 2, 3
                            ' and so on.
                            ptprecorr.Y = pOffsetY + dicpre(indice).Position
                            ' A jump of more than 300 rows means the planet crossed 0/360 degrees;
                            ' for example, 359 to 1 is 358 rows. The segment is then flattened to
                            ' the new row instead of running across the whole plot.
                            If Math.Abs(ptprecorr.Y - ptcor.Y) > 300 Then
                                ptprecorr.Y = ptcor.Y
                            End If

                        End If

                        penna = New Pen(dic(indice).Planet.Colore, DefaultLineWidth)
                        g.DrawLine(penna, ptprecorr, ptcor)
                        penna.Dispose()

                    End If
                Next

                ' dicpre is refilled after drawing, so the next column compares against this one.
                dicpre.Clear()
                indice = 1
                For Each newpianeta In dic.Values
                    dicpre.Add(indice, newpianeta)
                    indice += 1
                Next
            Next

            ' A single chart gets house labels on the right and sign symbols on the left with full
            ' lines. In synastry, the first chart's houses go on the left and the second's on the
            ' right, with no sign symbols.
            If _horoscope.Mode <> TipoOroscopo.Cinastriaco Then
                DrawHouses(g, _horoscope.Houses, HouseLabelAlignment.[End])
                DrawSeparator(g, HouseLabelAlignment.Start, True)
            Else
                ' Written to the field directly, bypassing the GrigliaSegni setter and its redraw,
                ' so DrawSeparator then draws nothing. The flag stays False until the property is
                ' set to True again.
                pGrigliaSegni = False
                DrawHouses(g, _horoscope.Houses, HouseLabelAlignment.Start)
                DrawHouses(g, _horoscope.Houses2, HouseLabelAlignment.[End])
                DrawSeparator(g, HouseLabelAlignment.Start, False)
            End If
            'disegna testo intestazione

            Dim pennello As SolidBrush
            Dim carattere As Font
            carattere = New Font(TextCodec.DecodeBase64Unicode("pGF2ftVSV23NfgYuu2nR"), 12)
            pennello = New SolidBrush(ColorFontGrid)
            ' The header pairs the start time with corrente, the time of the last column drawn,
            ' and is placed in a box covering the top margin.
            s = TextCodec.DecodeBase64Unicode("SQBuAGkAegBpAG8AOgAgAA==") & datatmp.ToString & TextCodec.DecodeBase64Unicode("IAAtACAARgBpAG4AZQA6AA==") & corrente.ToString
            DrawTextInBox(g, s, carattere, pennello, New Point, _dimensionX, pOffsetY)
            carattere.Dispose()
            pennello.Dispose()

            EndProgress()
        End Sub

        ''' <summary>
        ''' Which margin the labels go in: Start is the left margin from X = 0, and End is the right
        ''' margin.
        ''' </summary>
        Private Enum HouseLabelAlignment
            Start
            [End]
        End Enum

#Region "Private Membro"

        Private Function FindSign(ByVal pt As PointF) As String
            Dim list_num As Integer = 0
            ' Each sign occupies 30 rows. For example, a point 95 rows below the plot top gives
            ' Int(95 / 30) + 1 = 4.
            list_num = Int((pt.Y - pOffsetY) / 30) + 1

            ' A row outside the sign table gives an empty name.
            If list_num < 1 Or list_num > _horoscope.Env.SignsInfo.Count Then Return ""
            Return _horoscope.Env.SignsInfo(list_num).Name
        End Function

        ''' <summary>
        ''' Returns the next house and wraps after the last, for example 12 to 1 when there are
        ''' twelve; the keys must run from 1 to Count.
        ''' </summary>
        Private Function GetNextHouse(ByVal id As Integer, ByRef H As Dictionary(Of Integer, CHouseData)) As CHouseData
            id += 1
            If id > H.Count Then id = 1
            Return H(id)
        End Function

        Private Sub DrawHouses(ByRef g As Graphics, ByRef H As Dictionary(Of Integer, CHouseData), ByVal allineamento As HouseLabelAlignment)
            Dim pennello As SolidBrush
            Dim casa As CHouseData
            Dim larghezza As Integer
            Dim carattere As New Font(TextCodec.DecodeBase64Unicode(""), 12)
            pennello = New SolidBrush(ColorFontGrid)
            Dim penna As New Pen(Color.FromArgb(CanaleAlpha, ColorFontGrid), 0.5)
            ' Grid lines span the plot plus one margin: from 0 across the left margin for Start,
            ' or from pOffsetX across the right margin for End.
            larghezza = _plotWidth + pOffsetX
            Dim ptcasa As New Point
            Dim ptlinea As New Point
            If allineamento = HouseLabelAlignment.Start Then
                ptcasa.X = 0
                ptlinea.X = 0
            Else
                ptcasa.X = _dimensionX - pOffsetX
                ptlinea.X = pOffsetX
            End If

            For Each casa In H.Values
                ' The cusp degree maps to a row exactly as the planet positions do.
                ptcasa.Y = pOffsetY + casa.Cuspide
                ' The label box is one margin wide and 20 pixels high, starting at the cusp row.
                DrawTextInBox(g, casa.House.Symbol, carattere, pennello, ptcasa, pOffsetX, 20)
                If pGrigliaCase Then
                    g.DrawLine(penna, ptlinea.X, ptcasa.Y, ptlinea.X + larghezza, ptcasa.Y)
                End If
            Next

            penna.Dispose()
            carattere.Dispose()
            CallByName(pennello, TextCodec.DecodeBase64Unicode("RABpAHMAcABvAHMAZQA="), CallType.Method)
        End Sub

        Private Sub DrawSeparator(ByRef g As Graphics, ByVal allineamento As HouseLabelAlignment, ByVal conSimboli As Boolean)
            Dim pennello As SolidBrush
            Dim larghezza As Integer
            Dim carattere As New Font(TextCodec.DecodeBase64Unicode("QQBzAHQAcgBvAA=="), 14)
            Dim penna As New Pen(Color.FromArgb(CanaleAlpha, ColorFontGrid), 0.5)
            Dim ptsegno As New Point
            Dim ptlinea As New Point
            Dim segno As CSignInfo

            ' Nothing is drawn unless symbols are wanted or the sign grid is on.
            If conSimboli Or pGrigliaSegni Then
                If conSimboli Then
                    ' With symbols, the line length adds one margin to the plot width; without
                    ' them, it is plotWidth long.
                    larghezza = _plotWidth + pOffsetX
                Else
                    larghezza = _plotWidth
                End If

                If allineamento = HouseLabelAlignment.Start Then
                    ptsegno.X = 0
                    ptlinea.X = 0
                Else
                    ptsegno.X = _dimensionX - pOffsetX
                    ptlinea.X = pOffsetX
                End If

                For Each segno In _horoscope.Env.SignsInfo.Values
                    ' Sign ID n starts at row (n − 1) × 30, and its symbol box is _plotHeight / 12
                    ' = 30 high, filling the band.
                    ptsegno.Y = pOffsetY + (segno.ID - 1) * 30
                    If conSimboli Then
                        pennello = New SolidBrush(segno.Colore)
                        DrawTextInBox(g, segno.Symbol, carattere, pennello, ptsegno, pOffsetX, _plotHeight / 12)
                        pennello.Dispose()
                    End If
                    If pGrigliaSegni Then
                        g.DrawLine(penna, ptlinea.X, ptsegno.Y, ptlinea.X + larghezza, ptsegno.Y)
                    End If
                Next
            End If

            penna.Dispose()
            carattere.Dispose()
        End Sub

#End Region
#Region "Funzioni Protette"
        ''' <summary>
        ''' Returns the row below the plot top as whole degrees, or −1 when the point is outside the
        ''' plot. gradi is an Integer, so the Single difference is rounded on assignment.
        ''' </summary>
        Protected Function FindGradi(ByVal pt As PointF) As Double
            Dim gradi As Integer = -1


            If pt.Y = pOffsetY Then pt.Y = pOffsetY
            If pt.Y = _dimensionY - pOffsetY Then pt.Y = _dimensionY - pOffsetY

            If ValueInSegment(pt.X, pOffsetX, _dimensionX - pOffsetX) AndAlso _
               ValueInSegment(pt.Y, pOffsetY, _dimensionY - pOffsetY) Then _
               gradi = pt.Y - pOffsetY
            Return gradi

        End Function


        ''' <summary>
        ''' Reverses the column step: the start time plus pSecStep × columns from the plot's left
        ''' edge. For example, Annuale at 360 columns gives 262,800 minutes, which is 182.5 days.
        ''' </summary>
        Protected Function FindDate(ByVal pt As PointF) As String
            Dim datatmp As Date = DateSerial(pInizio.CalcDate.Year, pInizio.CalcDate.Month, pInizio.CalcDate.Day)
            datatmp = datatmp.AddHours(pInizio.CalcTime.Hour)
            datatmp = datatmp.AddMinutes(pInizio.CalcTime.Minute)

            Return datatmp.AddMinutes(pSecStep * (pt.X - pOffsetX)).ToString
        End Function

        ''' <summary>
        ''' Returns the symbol of the first house whose span, from its cusp to the next cusp,
        ''' contains the row, or an empty string when none does.
        ''' </summary>
        Protected Function FindHouse(ByRef H As Dictionary(Of Integer, CHouseData), ByVal pt As PointF) As String
            Dim indice As Integer = 0
            Dim ptx As New Point
            Dim pty As New Point
            Dim casa As CHouseData

            ptx.X = pOffsetX
            pty.X = _dimensionX - pOffsetX
            For Each casa In H.Values
                ptx.Y = pOffsetY + casa.Cuspide
                pty.Y = pOffsetY + GetNextHouse(casa.House.ID, H).Cuspide

                ' A cusp lower on the plot than the next cusp means the house wraps past 360
                ' degrees, so its span is split. For example, cusps 350 and 20 cover rows 350 to
                ' the bottom and the top down to 20.
                If ptx.Y > pty.Y Then
                    If ValueInSegment(pt.Y, pOffsetY, pty.Y) Or ValueInSegment(pt.Y, ptx.Y, _dimensionY - pOffsetY) Then
                        indice = casa.House.ID
                        Exit For
                    End If
                Else
                    If ValueInSegment(pt.Y, ptx.Y, pty.Y) Then
                        indice = casa.House.ID
                        Exit For
                    End If
                End If
            Next

            If indice = 0 Then Return ""
            Return H(indice).House.Symbol
        End Function


        ''' <summary>
        ''' Maps the pointer through _inverseTransform into plot coordinates; when no transform is
        ''' set, no event is raised.
        ''' </summary>
        Protected Overloads Overrides Sub GetMousePoint(ByVal ptm As Point)
            Dim gradi As Double
            Dim pt As PointF
            Dim arr_pt(0) As PointF
            arr_pt(0) = New PointF(ptm.X, ptm.Y)
            If _inverseTransform IsNot Nothing Then
                _inverseTransform.TransformPoints(arr_pt)

                pt = arr_pt(0)
                gradi = FindGradi(pt)

                Dim s As String = ""
                ' Outside the plot, gradi is −1 and the raised element carries an empty text.
                If gradi >= 0 Then

                    s = TextCodec.DecodeBase64Unicode("RwByAGEAZABpACAAPABiAD4A") & (New CSessagesimale(gradi)).GradiString & TextCodec.DecodeBase64Unicode("PAAvAGIAPgA=")
                    s = s & TextCodec.DecodeBase64Unicode("PABiAHIAPgA8AGIAcgA+AA==") & FindDate(pt)
                    s = s & TextCodec.DecodeBase64Unicode("PABiAHIAPgA8AGIAcgA+AA==") & FindSign(pt)
                    s = s & TextCodec.DecodeBase64Unicode("PABiAHIAPgA=")
                    If s <> "" Then
                        s = s & TextCodec.DecodeBase64Unicode("PABiAHIAPgA=")
                        ' In synastry, each person's name precedes the house found from that
                        ' person's own cusps.
                        If _horoscope.Mode <> TipoOroscopo.Cinastriaco Then
                            s = s & TextCodec.DecodeBase64Unicode("QwBhAHMAYQAgAA==") & FindHouse(_horoscope.Houses, pt)
                        Else
                            s = s & _horoscope.Persona.NomeCompleto & TextCodec.DecodeBase64Unicode("IAA=") & FindHouse(_horoscope.Houses, pt)
                            s = s & TextCodec.DecodeBase64Unicode("PABiAHIAPgA=")
                            s = s & _horoscope.Persona2.NomeCompleto & TextCodec.DecodeBase64Unicode("IAA=") & FindHouse(_horoscope.Houses2, pt)
                        End If
                    End If
                End If

                RaiseHtmlClick(New HTMLElement(HTMLElemntType.Testo, TextCodec.DecodeBase64Unicode("MQA="), s))
            End If
        End Sub

#End Region
#Region "Metodi Override"
        ''' <summary>
        ''' Handlers are removed from the previous horoscope's planet, aspect and argument entries
        ''' before subscribing to the new ones. This stops old entries' visibility changes from
        ''' reaching the control and stops repeated assignments from stacking handlers.
        ''' </summary>
        Protected Overrides Sub SetOroscopo(ByRef h As CHoroscope)
            Dim pianeta As CPlanetInfo
            Dim aspect As CAspectInfo
            Dim Argument As CArgumentInfo
            If _horoscope IsNot Nothing Then
                For Each pianeta In _horoscope.Env.PlanetsInfo.Values
                    RemoveHandler pianeta.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
                Next

                For Each aspect In _horoscope.Env.AspectsInfo.Values
                    RemoveHandler aspect.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
                Next

                For Each Argument In _horoscope.Env.ArgumentsInfo.Values
                    RemoveHandler Argument.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
                Next

            End If
            _horoscope = h

            If _horoscope IsNot Nothing Then
                For Each pianeta In _horoscope.Env.PlanetsInfo.Values
                    AddHandler pianeta.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
                Next

                For Each aspect In _horoscope.Env.AspectsInfo.Values
                    AddHandler aspect.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
                Next

                For Each Argument In _horoscope.Env.ArgumentsInfo.Values
                    AddHandler Argument.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
                Next

                ' A redraw happens only when a horoscope was given; assigning Nothing does not
                ' redraw here.
                RedrawControl()

            End If

        End Sub

#End Region

#Region "Funzioni di interazione con Progress bar in OroscopoControl"
        ''' <summary>
        ''' The three progress hooks are empty here; DisegnaTransiti calls them at the start, once
        ''' per column and at the end.
        ''' </summary>
        Protected Sub InitProgress()
        End Sub

        Protected Sub StepProgress()
        End Sub

        Protected Sub EndProgress()
        End Sub

#End Region
    End Class

End Namespace
