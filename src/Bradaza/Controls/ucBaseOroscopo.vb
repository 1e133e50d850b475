' A WinForms control base for drawing a horoscope chart into an image box and exporting it as a
' bitmap or JPEG file. Assigning a horoscope hooks its planet, aspect, sign and house visibility
' events, so any change there, or in zoom, rotation, origin or view type, invalidates the image
' box. Painting then calls the overridable DrawAll, which subclasses extend; the base only clears
' the background. CalcDimention must run on a Graphics before chart coordinates are used, because
' it sets the logical size, center, radius and the inverse matrix kept for mapping device points
' back. Mouse input is passed to overridable hooks and can be reported through the HTMLClick
' event.
Imports Bradaza.Common
Imports Bradaza.Html
Imports System.Drawing.Drawing2D


Namespace Bradaza.Controls
Partial Public Class ucBaseOroscopo
    Implements IHTMLClick

    ''' <summary>
    ''' Logical size given to the shorter side of the visible area by the first CalcDimention
    ''' overload; the longer side is this times the aspect ratio.
    ''' </summary>
    Friend Const DesignWidth As Integer = 1000
    Friend Const DefaultLineWidth As Integer = 1
    Friend Const AstroFontName As String = "Astro"
    Friend Const AbsAstroFontName As String = "AbsAstro"
    Friend Const SymbolFontSize As Integer = 28
    Friend Const LargeFontSize As Integer = 42
    Friend Const DefaultFontName As String = "Arial"
    Friend Const SymbolScale As Double = 0.83

    ''' <summary>
    ''' Conversion factor for degrees to radians in chart geometry.
    ''' </summary>
    Friend _radiansPerDegree As Double = Math.PI / 180
    ''' <summary>
    ''' Zoom in percent; the Zoom property keeps it between 5 and 300.
    ''' </summary>
    Friend _zoomValue As Integer = 100
    Friend _rotationAngle As Integer
    Friend _origin As Point
    Friend _viewType As TipoVisualizzazione
    Friend _centerX As Double
    Friend _centerY As Double
    Friend _chartRadius As Double
    Friend _aspectRatio As Double
    Friend _dimensionX As Double
    Friend _dimensionY As Double
    Friend _horoscope As CHoroscope
    Friend _signCharts As Dictionary(Of EnumDef.Signs, Bradaza.Common.CSignChart)
    Friend _planetCharts As Dictionary(Of EnumDef.Planet, Bradaza.Common.CPlanetChart)
    Friend _secondaryPlanetCharts As Dictionary(Of EnumDef.Planet, Bradaza.Common.CPlanetChart)
    Friend _houseCharts As Dictionary(Of Integer, Bradaza.Common.CHouseChart)
    Friend _secondaryHouseCharts As Dictionary(Of Integer, Bradaza.Common.CHouseChart)
    Friend _planetOrder As Integer()
    ''' <summary>
    ''' Inverse of the current world transform, kept so device points can be converted back into
    ''' chart coordinates.
    ''' </summary>
    Friend _inverseTransform As Drawing2D.Matrix
    Public ColorBackground As System.Drawing.Color


    Public Event HTMLClick(ByVal e As HTMLElement) Implements IHTMLClick.HTMLClick

    ''' <summary>
    ''' Each of these setup methods builds a new horoscope and assigns it through the Oroscopo
    ''' property, so event hooks and the redraw happen through SetOroscopo.
    ''' </summary>
    Public Sub OroscopoNatale(ByRef pEnv As Common.CEnvironment, ByRef pPerson As CPerson)
        Oroscopo = New CHoroscope(pEnv, pPerson)
    End Sub
    Public Sub OroscopoKarmico(ByRef pEnv As Common.CEnvironment, ByRef pPerson As CPerson)
        ' The property is assigned before the karmic data is computed on that same instance.
        Oroscopo = New CHoroscope(pEnv)
        Oroscopo.OroscopoKarmico(pPerson)
    End Sub
    Public Sub OroscopoGiornaliero(ByRef pEnv As Common.CEnvironment, ByRef pPerson As CPerson, ByRef pGiorno As CDatiOroscopo)
        Oroscopo = New CHoroscope(pEnv, pPerson, pGiorno)
    End Sub
    Public Sub OroscopoCoppia(ByRef pEnv As Common.CEnvironment, ByRef pPerson As CPerson, ByRef pPerson2 As CPerson)
        Oroscopo = New CHoroscope(pEnv, pPerson, pPerson2)
    End Sub
    ''' <summary>
    ''' Unhooks the visibility handlers from the previous horoscope's environment before replacing
    ''' it, so that environment no longer triggers redraws here. Assigning Nothing only unhooks and
    ''' does not redraw.
    ''' </summary>
    Protected Overridable Sub SetOroscopo(ByRef h As CHoroscope)
        If Not _horoscope Is Nothing Then
            For Each el As CPlanetInfo In _horoscope.Env.PlanetsInfo.Values
                RemoveHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            For Each el As CAspectInfo In _horoscope.Env.AspectsInfo.Values
                RemoveHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            For Each el As CSignInfo In _horoscope.Env.SignsInfo.Values
                RemoveHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            For Each el As CHouseInfo In _horoscope.Env.HousesInfo.Values
                RemoveHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
        End If

        _horoscope = h

        If Not _horoscope Is Nothing Then
            For Each el As CPlanetInfo In _horoscope.Env.PlanetsInfo.Values
                AddHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            For Each el As CAspectInfo In _horoscope.Env.AspectsInfo.Values
                AddHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            For Each el As CSignInfo In _horoscope.Env.SignsInfo.Values
                AddHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            For Each el As CHouseInfo In _horoscope.Env.HousesInfo.Values
                AddHandler el.OnVisibleChanged, AddressOf OnVisibleChangedEventHandler
            Next
            RedrawControl()
        End If
    End Sub
    Protected Sub OnVisibleChangedEventHandler()
        RedrawControl()
    End Sub

    Public Property Oroscopo() As Common.CHoroscope
        Get
            Return _horoscope
        End Get
        Set(ByVal value As Common.CHoroscope)
            SetOroscopo(value)
        End Set
    End Property
    Public Enum TipoVisualizzazione
        Normale = 0
        Riassunto = 1
    End Enum

    Public Property Visualizzazione() As TipoVisualizzazione
        Get
            Return _viewType
        End Get
        Set(ByVal value As TipoVisualizzazione)
            ' Redraws only when the value actually changes.
            If _viewType <> value Then
                _viewType = value
                RedrawControl()
            End If
        End Set
    End Property

    Public Property Zoom() As Integer
        Get
            Return _zoomValue
        End Get
        Set(ByVal value As Integer)
            ' The comparison uses the raw value, so setting 400 while already at 300 still
            ' redraws, though the stored value stays 300.
            If _zoomValue <> value Then
                _zoomValue = value
                If _zoomValue < 5 Then
                    _zoomValue = 5
                ElseIf _zoomValue > 300 Then
                    _zoomValue = 300
                End If
                RedrawControl()
            End If
        End Set
    End Property
    Public Property Rotazione() As Integer
        Get
            Return _rotationAngle
        End Get
        Set(ByVal value As Integer)
            ' VB Mod keeps the sign, so 370 is stored as 10 and -30 stays -30.
            If _rotationAngle <> value Mod 360 Then
                _rotationAngle = value Mod 360
                RedrawControl()
            End If
        End Set
    End Property

    Public Property Origine() As Point
        Get
            Return _origin
        End Get
        Set(ByVal value As Point)
            ' No change check here: every assignment redraws.
            _origin = value
            RedrawControl()
        End Set
    End Property

    Public Sub RedrawControl()
        ' Only invalidates; the actual drawing happens in the Paint handler, which calls DrawAll.
        ImageBox.Invalidate()
    End Sub

    Friend Function CreateFont(ByVal f As Single, Optional ByVal bold As Boolean = False) As Font
        If bold Then
            ' The bold and regular branches use different font families; both pass FontStyle.Bold.
            Return New Font(TextCodec.DecodeBase64Unicode("QQBiAHMAQQBzAHQAcgBvAA=="), f, FontStyle.Bold)
        End If
        Return New Font(TextCodec.DecodeBase64Unicode("QQBzAHQAcgBvAA=="), f, FontStyle.Bold)
    End Function
    Friend Function RoundToInt(ByVal v As Double) As Integer
        ' Math.Round uses banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4.
        Return CInt(Math.Round(v))
    End Function
    Friend Function ToPoint(ByRef pV As PointF) As Point
        Return New Point(RoundToInt(pV.X), RoundToInt(pV.Y))
    End Function

    ''' <summary>
    ''' Square bounding box of a circle of radius ray around the current chart center, e.g. center
    ''' (500,500) and ray 450 give (50,50,900,900).
    ''' </summary>
    Friend Function GetCircleBounds(ByVal ray As Double) As System.Drawing.Rectangle
        Return New Rectangle(RoundToInt(_centerX - ray), RoundToInt(_centerY - ray), RoundToInt(ray * 2), RoundToInt(ray * 2))
    End Function

    Friend Sub DrawCircle(ByRef gr As Graphics, ByVal ray As Double, ByRef myPen As Pen)
        Dim rect As Rectangle = GetCircleBounds(ray)
        gr.DrawEllipse(myPen, rect)
    End Sub

    Friend Sub DrawLine(ByRef gr As Graphics, ByVal X As Double, ByVal Y As Double, ByVal X1 As Double, ByVal Y1 As Double, ByRef myPen As Pen)
        gr.DrawLine(myPen, RoundToInt(X), RoundToInt(Y), RoundToInt(X1), RoundToInt(Y1))
    End Sub
    Friend Sub DrawLineF(ByRef gr As Graphics, ByRef ptA As PointF, ByRef ptB As PointF, ByRef myPen As Pen)
        gr.DrawLine(myPen, ToPoint(ptA), ToPoint(ptB))
    End Sub

    Friend Sub DrawTextAtPointF(ByRef gr As Graphics, ByVal S As String, ByRef fnt As Font, ByVal Br As SolidBrush, ByRef pt As PointF)
        gr.DrawString(S, fnt, Br, ToPoint(pt))
    End Sub
    Friend Sub DrawTextAtPoint(ByRef gr As Graphics, ByVal S As String, ByRef fnt As Font, ByVal Br As SolidBrush, ByRef pt As Point)
        gr.DrawString(S, fnt, Br, pt)
    End Sub
    ''' <summary>
    ''' The same alignment is applied horizontally and vertically, so Center centers the text on
    ''' both axes inside the rectangle.
    ''' </summary>
    Friend Sub DrawTextInRectangle(ByRef gr As Graphics, ByVal s As String, ByRef fnt As Font, ByVal br As SolidBrush, ByRef pt As Point, ByRef sz As Size, ByVal Allineamento As StringAlignment, ByVal Opt As StringFormatFlags)
        Dim fmt As New StringFormat
        fmt.Alignment = Allineamento
        fmt.LineAlignment = Allineamento
        fmt.FormatFlags = Opt
        Dim rf As New RectangleF(pt, sz)
        gr.DrawString(s, fnt, br, rf, fmt)
        fmt.Dispose()
    End Sub

    Friend Sub DrawTextInRectangleF(ByRef gr As Graphics, ByVal s As String, ByRef fnt As Font, ByVal br As SolidBrush, ByRef pt As PointF, ByRef sz As SizeF, ByVal Allineamento As StringAlignment, ByVal Opt As StringFormatFlags)
        Dim fmt As New StringFormat
        fmt.Alignment = Allineamento
        fmt.LineAlignment = Allineamento
        fmt.FormatFlags = Opt
        Dim rf As New RectangleF(pt, sz)
        gr.DrawString(s, fnt, br, rf, fmt)
        fmt.Dispose()
    End Sub
    Friend Sub DrawTextInBox(ByRef gr As Graphics, ByVal s As String, ByRef fnt As Font, ByVal br As SolidBrush, ByRef pt As Point, ByVal w As Integer, ByVal h As Integer)
        DrawTextInRectangle(gr, s, fnt, br, pt, New Size(w, h), StringAlignment.Center, StringFormatFlags.LineLimit)
    End Sub

    Friend Sub DrawTextCentered(ByRef gr As Graphics, ByVal s As String, ByRef fnt As Font, ByVal br As SolidBrush, ByRef pt As Point, ByRef sz As Size)
        DrawTextInRectangle(gr, s, fnt, br, pt, sz, StringAlignment.Center, StringFormatFlags.LineLimit)
    End Sub

    Friend Sub DrawTextCenteredF(ByRef gr As Graphics, ByVal s As String, ByRef fnt As Font, ByVal br As SolidBrush, ByRef pt As PointF, ByRef sz As SizeF)
        DrawTextInRectangleF(gr, s, fnt, br, pt, sz, StringAlignment.Center, StringFormatFlags.LineLimit)
    End Sub

    ''' <summary>
    ''' Maps logical coordinates 0..w by 0..h onto the area from the device origin to the far edge
    ''' of the visible clip bounds.
    ''' </summary>
    Friend Sub ApplyClipTransform(ByRef gr As Graphics, ByVal w As Integer, ByVal h As Integer)
        SetWorldTransform(gr, gr.VisibleClipBounds.Width + gr.VisibleClipBounds.Left, gr.VisibleClipBounds.Height + gr.VisibleClipBounds.Top, 0, w, 0, h)
    End Sub
    ''' <summary>
    ''' Scales the logical range x..dx by y..dy onto w by h device units and shifts by -x,-y.
    ''' Graphics.Transform returns a copy, so inverting it leaves the Graphics transform unchanged.
    ''' </summary>
    Friend Sub SetWorldTransform(ByRef gr As Graphics, ByVal w As Double, ByVal h As Double, ByVal x As Double, ByVal dx As Double, ByVal y As Double, ByVal dy As Double)
        gr.ResetTransform()
        gr.ScaleTransform(CSng(w / (dx - x)), CSng(h / (dy - y)))
        gr.TranslateTransform(CSng(-x), CSng(-y))
        _inverseTransform = gr.Transform
        _inverseTransform.Invert()
    End Sub
    ''' <summary>
    ''' Caps the aspect ratio at 10 so an extremely thin area does not yield a huge logical size.
    ''' </summary>
    Private Function Limit(ByVal q As Double) As Double
        If q > 10 Then
            Return 10
        End If
        Return q
    End Function
    ''' <summary>
    ''' Example: an 800x600 clip is wider than tall, so the ratio is 1.333, the logical height is
    ''' 1000, the width 1333.3 and the center (666.7,500).
    ''' </summary>
    Public Sub CalcDimention(ByRef gr As Graphics)
        'dimentions
        If gr.VisibleClipBounds.Width < gr.VisibleClipBounds.Height Then
            _aspectRatio = Limit(CDbl(gr.VisibleClipBounds.Height) / gr.VisibleClipBounds.Width)
            _dimensionX = DesignWidth
            _dimensionY = _dimensionX * _aspectRatio
        Else
            _aspectRatio = Limit(gr.VisibleClipBounds.Width / gr.VisibleClipBounds.Height)
            _dimensionY = DesignWidth
            _dimensionX = _dimensionY * _aspectRatio
        End If

        ' Fixed chart radius in logical units, leaving a margin of 50 inside the 1000-unit short
        ' side.
        _chartRadius = 450
        _centerX = _dimensionX / 2
        _centerY = _dimensionY / 2
        ApplyClipTransform(gr, CInt(_dimensionX), CInt(_dimensionY))
        ' GDI+ prepends each of these transforms, so points are taken in reverse order: moved so
        ' the center is at zero, rotated, scaled by zoom, then moved back to the center plus the
        ' origin offset, and finally mapped to the device.
        gr.TranslateTransform(CSng(_centerX + _origin.X), CSng(_centerY + _origin.Y))
        gr.ScaleTransform(CSng(_zoomValue / 100), CSng(_zoomValue / 100))
        ' Negated so a positive Rotazione turns the chart the opposite way to GDI+'s clockwise
        ' rotation.
        gr.RotateTransform(-_rotationAngle)
        gr.TranslateTransform(CSng(-_centerX), CSng(-_centerY))

        _inverseTransform = gr.Transform()
        _inverseTransform.Invert()

    End Sub
    ''' <summary>
    ''' Fits a fixed DimX by DimY design into the area, with _centerX or _centerY holding the margin
    ''' on the free axis rather than a center.
    ''' </summary>
    Public Sub CalcDimention(ByRef gr As Graphics, ByVal DimX As Integer, ByVal DimY As Integer)
        'dimentions

        _aspectRatio = gr.VisibleClipBounds.Width() / gr.VisibleClipBounds.Height()
        _dimensionY = DimY
        _dimensionX = DimX

        ' Radius is 90% of half the design height.
        _chartRadius = DimY * 0.9 / 2
        ' Example: a 1000x500 clip with a 500x500 design has ratio 2, greater than 1, so the left
        ' margin is ((1000-500)*1)/2 = 250, and the transform covers 1000 by 500 logical units.
        If _aspectRatio > DimX / DimY Then
            'left Free
            _centerX = ((gr.VisibleClipBounds.Width - gr.VisibleClipBounds.Height * (DimX / DimY)) * (DimX / DimY)) / 2
            _centerY = 0
        Else
            'up Free
            _centerX = 0
            _centerY = (gr.VisibleClipBounds.Height - gr.VisibleClipBounds.Width / (DimX / DimY)) / (DimX / DimY) / 2
        End If


        ApplyClipTransform(gr, CInt(_dimensionX + _centerX * 2), CInt(_dimensionY + _centerY * 2))
        _inverseTransform = gr.Transform()
        _inverseTransform.Invert()
    End Sub
    ''' <summary>
    ''' True when Value lies in the closed range between a and b in either order; for instance
    ''' (5,10,3) and (5,3,10) both give True.
    ''' </summary>
    Protected Function ValueInSegment(ByVal Value As Single, ByVal a As Single, ByVal b As Single) As Boolean
        Dim ret As Boolean = False
        If b > a Then
            If (Value >= a) And (Value <= b) Then
                ret = True
            End If
        Else
            If (Value >= b) And (Value <= a) Then
                ret = True
            End If
        End If
        Return ret
    End Function

#Region "Drawing Functions"
    Public Function IsDoubleChart() As Boolean
        ' Needs an assigned horoscope; only the Composito and Relazione modes count as double
        ' charts.
        Return _horoscope.Mode = TipoOroscopo.Composito Or _horoscope.Mode = TipoOroscopo.Relazione
    End Function
    Public Sub DrawAspect(ByRef g As Graphics, ByVal aspetto As Common.CAspectInfo, ByVal myfontastro As Font, ByVal pt As PointF, ByVal sz As SizeF)
        Dim Br As New SolidBrush(aspetto.Colore)
        DrawTextCenteredF(g, aspetto.Symbol, myfontastro, Br, pt, sz)
        Br.Dispose()
    End Sub

    Public Sub DrawGradient(ByRef g As Graphics, ByVal pt As PointF, ByVal pt2 As PointF, ByVal color1 As Color, ByVal color2 As Color, ByVal mode As LinearGradientMode, ByVal Border As Color)
        Dim rect As New Rectangle
        ' Orders the two corners so the rectangle has a positive width and height whichever corner
        ' comes first; the Single coordinates are converted to whole numbers on assignment.
        If pt.X < pt2.X Then
            rect.X = pt.X
            rect.Width = pt2.X - pt.X
        Else
            rect.X = pt2.X
            rect.Width = pt.X - pt2.X
        End If
        If pt.Y < pt2.Y Then
            rect.Y = pt.Y
            rect.Height = pt2.Y - pt.Y
        Else
            rect.Y = pt2.Y
            rect.Height = pt.Y - pt2.Y
        End If
        DrawGradient(g, rect, color1, color2, mode)
        Dim myPen As New Pen(Border, 0.1)
        g.DrawRectangle(myPen, rect)
        myPen.Dispose()
    End Sub
    Public Sub DrawGradient(ByRef g As Graphics, ByVal pt As PointF, ByVal sz As SizeF, ByVal color1 As Color, ByVal color2 As Color, ByVal mode As LinearGradientMode)
        DrawGradient(g, New RectangleF(pt, sz), color1, color2, mode)
    End Sub
    Public Sub DrawGradient(ByRef g As Graphics, ByVal rect As RectangleF, ByVal color1 As Color, ByVal color2 As Color, ByVal mode As LinearGradientMode)
        Dim myBrush As LinearGradientBrush
        Dim rect0 As RectangleF
        ' The gradient spans the whole control from its top-left corner, so a smaller rectangle
        ' shows only the slice of the gradient at its own position, not a full gradient of its
        ' own.
        rect0 = New RectangleF(0, 0, Me.Width, Me.Height)
        myBrush = New LinearGradientBrush(rect0, color1, color2, mode)
        g.FillRectangle(myBrush, rect)
        myBrush.Dispose()
    End Sub

#End Region

#Region "Events"

    Private Sub ImageBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageBox.Click
    End Sub

    Private Sub ImageBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImageBox.MouseDown
        ' Takes focus so the control can then receive mouse wheel events.
        Focus()
        GetMouseClick(New Point(e.X, e.Y))
    End Sub

    Private Sub ImageBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImageBox.MouseMove
        GetMousePoint(New Point(e.X, e.Y))
    End Sub

    Private Sub ImageBox_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImageBox.MouseWheel, Me.MouseWheel
        ' Each wheel step changes zoom by 10 percent; the Zoom property keeps the result in range.
        If e.Delta > 0 Then
            Zoom += 10
        Else
            Zoom -= 10
        End If
    End Sub

    Friend Sub OnPicturePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles ImageBox.Paint
        ' Skips painting with no horoscope, while the environment's layout is suspended, or when
        ' the image box is 10 pixels or fewer on either side.
        If Not _horoscope Is Nothing AndAlso Not _horoscope.Env.IsLayoutSuspended() AndAlso (ImageBox.Width > 10 And ImageBox.Height > 10) Then
            DrawAll(e.Graphics)
        End If
    End Sub

    Friend Sub OnPictureResize(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImageBox.Resize
        RedrawControl()
    End Sub
    ''' <summary>
    ''' Empty hooks that subclasses override to react to mouse movement and clicks, given in image
    ''' box pixel coordinates.
    ''' </summary>
    Protected Overridable Sub GetMousePoint(ByVal pt As Point)

    End Sub
    Protected Overridable Sub GetMouseClick(ByVal pt As Point)

    End Sub
    Protected Overridable Sub DrawAll(ByRef g As Graphics)
        g.Clear(ColorBackground)
    End Sub

#End Region

    Friend Sub RaiseHtmlClick(ByVal element As HTMLElement)
        RaiseEvent HTMLClick(element)
    End Sub


    ''' <summary>
    ''' Renders the chart off-screen with the same DrawAll used for painting; when a rotation is
    ''' requested the unrotated bitmap is disposed and the rotated one returned.
    ''' </summary>
    Public Function GetImage(ByVal Width As Integer, ByVal Height As Integer, Optional ByVal Rotate As Integer = 0) As Image
        Dim bmp As New Bitmap(Width, Height, Imaging.PixelFormat.Format32bppArgb)
        Dim g As Graphics = Graphics.FromImage(bmp)
        DrawAll(g)
        g.Dispose()

        If Rotate <> 0 Then
            Dim rotated As Bitmap = RotateImage(bmp, Rotate)
            bmp.Dispose()
            Return rotated
        End If
        Return bmp
    End Function
    ''' <summary>
    ''' Rotates the bitmap by angle degrees around its center into a new bitmap just large enough to
    ''' hold all four turned corners.
    ''' </summary>
    Private Function RotateImage(ByVal inputImg As Bitmap, ByVal angle As Single) As Bitmap
        Dim width As Single = inputImg.Width
        Dim height As Single = inputImg.Height

        ' Create a points array to hold the corners of the rotated image.
        Dim pts(3) As Point
        pts(0) = New Point(0, 0)
        pts(1) = New Point(width, 0)
        pts(2) = New Point(0, height)
        pts(3) = New Point(width, height)

        ' Center the points array at the origin.
        Dim centerX As Single = width / 2
        Dim centerY As Single = height / 2
        Dim i As Long
        Dim xx As Single
        Dim yy As Single

        ' Corners are moved so the image center is at the origin, which makes the rotated corners
        ' symmetric about it.
        For i = 0 To 3
            pts(i).X = pts(i).X - centerX
            pts(i).Y = pts(i).Y - centerY
        Next i

        ' Rotate the points of the array.
        Dim theta As Single = angle * Math.PI / 180.0
        Dim sin_theta As Single = Math.Sin(theta)
        Dim cos_theta As Single = Math.Cos(theta)
        For i = 0 To 3
            xx = pts(i).X
            yy = pts(i).Y
            ' The rounded corners are kept in whole pixels, since Point holds integers.
            pts(i).X = CInt(xx * cos_theta + yy * sin_theta)
            pts(i).Y = CInt(-xx * sin_theta + yy * cos_theta)
        Next i

        ' Translate so X >= 0 and Y >= 0
        ' for all transformed points of the points array.
        Dim xmin As Single = pts(0).X
        Dim ymin As Single = pts(0).Y
        ' Shifting by the smallest x and y puts every corner at non-negative coordinates.
        For i = 1 To 3
            If xmin > pts(i).X Then xmin = pts(i).X
            If ymin > pts(i).Y Then ymin = pts(i).Y
        Next i
        For i = 0 To 3
            pts(i).X = pts(i).X - xmin
            pts(i).Y = pts(i).Y - ymin
        Next i

        ' Make a Bitmap to hold the rotated result.
        Dim result As New Bitmap(CInt(-2 * xmin), CInt(-2 * ymin))

        ' Create the real output Bitmap/Graphics device.
        Dim g As Graphics = Graphics.FromImage(result)

        ' Draw the result onto the output Bitmap.
        ReDim Preserve pts(2)
        g.DrawImage(inputImg, pts)
        g.Dispose()

        Return result
    End Function
    ''' <summary>
    ''' A non-empty file name renders with a 270 degree turn, an empty one without; the file is
    ''' written as a JPEG in the temp folder and its full path is returned.
    ''' </summary>
    Public Function Save(ByVal FileName As String, Optional ByVal Width As Integer = 4000, Optional ByVal Height As Integer = 3000) As String
        Dim img As Image
        Dim ruota As Integer
        If Not FileName = "" Then
            ruota = 270
        Else
            ruota = 0
        End If

        img = GetImage(Width, Height, ruota)

        ' The given name is combined with a fixed suffix and placed in the system temp folder; any
        ' directory the caller passed in FileName is resolved by Path.Combine.
        FileName = System.IO.Path.Combine(System.IO.Path.GetTempPath, FileName & "asdd.jpg")
        img.Save(FileName, Imaging.ImageFormat.Jpeg)
        img.Dispose()

        Return FileName
    End Function

End Class
End Namespace
