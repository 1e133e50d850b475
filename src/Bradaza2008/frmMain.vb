Imports Bradaza.Common
Imports Bradaza.Controls
Imports Bradaza.Html

''' <summary>
''' The main window: the ribbon that shows and hides the items, and the chart of the command line
''' drawn three ways (wheel, transits, astro-rhythms), with the text of what the charts report.
''' </summary>
Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Every ArgumentException raised by the constructor and the two parsers carries this text as
    ''' its message. Its three forms match the counts the constructor checks: 7 items with the kind,
    ''' 8 for daily, 13 for two people.
    ''' </summary>
    Public Const Usage As String =
        "Expected: natal|karmic NAME DATE TIME ZONE LAT LON" & vbLf &
        "      or: daily NAME DATE TIME ZONE LAT LON DAY" & vbLf &
        "      or: two-person|composite NAME DATE TIME ZONE LAT LON NAME2 DATE2 TIME2 ZONE2 LAT2 LON2" & vbLf &
        "DATE and DAY as yyyy-MM-dd, TIME as HH:mm (local), ZONE as hours ahead of Greenwich, LAT and LON in degrees (north and east positive)."

    Friend WithEvents Ruota As New ucCartaDelCielo
    Friend WithEvents Transiti As New ucTransiti
    Friend WithEvents Astroritmi As New ucAstroritmi
    Friend ReadOnly Content As New ucContentBase
    Friend ReadOnly Status As New ToolStripStatusLabel

    ''' <summary>
    ''' The whole command line is checked before anything is built. The constructor then fills three
    ''' chart tabs, the status strip and the ribbon content.
    ''' </summary>
    Public Sub New(ByVal args As IList(Of String))
        Dim kind As String = If(args.Count > 0, args(0), "")
        ' The count is the kind, plus six fields per person, plus DAY for daily. An unknown kind
        ' gets 7 here but still fails the list test below. With no arguments the kind is an empty
        ' string, which also fails that test.
        Dim expected As Integer = If(kind = "daily", 8, If(kind = "two-person" Or kind = "composite", 13, 7))
        If Array.IndexOf(New String() {"natal", "karmic", "daily", "two-person", "composite"}, kind) < 0 OrElse args.Count <> expected Then
            Throw New ArgumentException(Usage)
        End If
        ' Person fields sit at indexes 1 to 6 and the second person's at 7 to 12, so for daily,
        ' index 7 is DAY instead.
        Dim person As CPerson = ReadPerson(args, 1)
        Dim person2 As CPerson = If(expected = 13, ReadPerson(args, 7), Nothing)
        ' A daily chart is cast for noon of DAY, with the zone and place copied from the first
        ' person's birth data.
        Dim day As CDatiOroscopo = If(kind = "daily", ReadData(args(7), "12:00", person.Nascita), Nothing)

        ' One loaded environment is shared by the three charts and the ribbon content.
        Dim env As New CEnvironment
        env.LoadInfo()

        Text = person.NomeCompleto & If(person2 Is Nothing, "", " - " & person2.NomeCompleto)
        Size = New Size(1000, 800)
        Dim pages As New TabControl With {.Dock = DockStyle.Fill}
        For Each chart As ucBaseOroscopo In New ucBaseOroscopo() {Ruota, Transiti, Astroritmi}
            ' The caption is the control's type name without its first two characters, e.g.
            ' ucTransiti gives "Transiti".
            Dim page As New TabPage(chart.GetType().Name.Substring(2))
            chart.Dock = DockStyle.Fill
            chart.ColorBackground = Color.White
            page.Controls.Add(chart)
            pages.TabPages.Add(page)
            Select Case kind
                Case "natal"
                    chart.OroscopoNatale(env, person)
                Case "karmic"
                    chart.OroscopoKarmico(env, person)
                Case "daily"
                    chart.OroscopoGiornaliero(env, person, day)
                ' Earlier checks leave only two-person and composite here. Composite first builds
                ' the couple chart and then switches its mode.
                Case Else
                    chart.OroscopoCoppia(env, person, person2)
                    If kind = "composite" Then chart.Oroscopo.Mode = TipoOroscopo.Composito
            End Select
            ' Whichever chart last reported a hover or click sets the status text.
            AddHandler chart.HTMLClick, AddressOf ShowElement
        Next
        ' Daily charts start at the requested day at noon, and all others at the first person's
        ' birth data. Both time-based charts get the same start.
        Transiti.Inizio = If(day, person.Nascita)
        Astroritmi.Inizio = Transiti.Inizio
        Controls.Add(pages)

        Dim strip As New StatusStrip
        strip.Items.Add(Status)
        Controls.Add(strip)

        Content.Environment = env
        Content.Ribbon = New Janus.Windows.Ribbon.Ribbon
        ' This is set before the ribbons are built. Only a karmic chart then gets the planet
        ' defaults, after the planets ribbon exists.
        Content.Karmico = (kind = "karmic")
        Controls.Add(Content.Ribbon)
        Controls.Add(Content)
        Content.ClearCustomRibbons()
        Content.BuildArgumentsRibbon()
        Content.BuildAspectsRibbon()
        Content.BuildPlanetsRibbon()
        Content.BuildSignsRibbon()
        Content.BuildHousesRibbon()
        If Content.Karmico Then Content.ApplyPlanetDefaults()
    End Sub

    ''' <summary>
    ''' Reads name, date, time, zone, latitude and longitude from six consecutive arguments. The
    ''' zone and place that ReadData copies from the fresh data are overwritten by the parsed values
    ''' just after. Numbers use the invariant culture, so "41.9" needs a dot on any machine.
    ''' </summary>
    Private Shared Function ReadPerson(ByVal args As IList(Of String), ByVal first As Integer) As CPerson
        Dim data As New CDatiOroscopo
        Try
            data = ReadData(args(first + 1), args(first + 2), data)
            data.TimeZone = Double.Parse(args(first + 3), Globalization.CultureInfo.InvariantCulture)
            data.Latitude = Double.Parse(args(first + 4), Globalization.CultureInfo.InvariantCulture)
            data.Longitude = Double.Parse(args(first + 5), Globalization.CultureInfo.InvariantCulture)
        Catch ex As FormatException
            Throw New ArgumentException(Usage, ex)
        End Try
        Return New CPerson(args(first), data)
    End Function

    ''' <summary>
    ''' The given date and time at the place of where.
    ''' </summary>
    Private Shared Function ReadData(ByVal day As String, ByVal time As String, ByVal where As CDatiOroscopo) As CDatiOroscopo
        Dim data As New CDatiOroscopo
        Try
            ' ParseExact gives DAY at midnight. The time-only parse below fills in the current
            ' date, so CalcTime carries the wanted hour and minute, e.g. "08:30" is 8:30 today.
            data.CalcDate = Date.ParseExact(day, "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
            data.CalcTime = Date.ParseExact(time, "HH:mm", Globalization.CultureInfo.InvariantCulture)
        Catch ex As FormatException
            Throw New ArgumentException(Usage, ex)
        End Try
        ' The result takes its zone and place from where, so a daily chart's day is cast at the
        ' birthplace.
        data.TimeZone = where.TimeZone
        data.Latitude = where.Latitude
        data.Longitude = where.Longitude
        Return data
    End Function

    Private Sub ShowElement(ByVal e As HTMLElement)
        Status.Text = Describe(e)
    End Sub

    ''' <summary>
    ''' The text of an element that a chart reports: hover text without its markup, or the name
    ''' of what was clicked.
    ''' </summary>
    Friend Shared Function Describe(ByVal e As HTMLElement) As String
        ' In hover text, "<br>" becomes a space before the remaining tags are stripped, so
        ' "Sole<br><b>Toro</b>" gives "Sole Toro". The match is case-sensitive, so "<BR>" is only
        ' removed. Lists are described item by item, recursively, and joined with spaces.
        If TypeOf e.Element Is String Then
            Return System.Text.RegularExpressions.Regex.Replace(Replace(CStr(e.Element), "<br>", " "), "<[^>]*>", "").Trim()
        ElseIf TypeOf e.Element Is List(Of HTMLElement) Then
            Return String.Join(" ", CType(e.Element, List(Of HTMLElement)).ConvertAll(AddressOf Describe))
        ElseIf TypeOf e.Element Is CHouseInfo Then
            Return CType(e.Element, CHouseInfo).Symbol & " " & CType(e.Element, CHouseInfo).Argument.Name
        End If
        ' Any other element is read by its Name, late-bound.
        Return e.Element.Name
    End Function

End Class
