Imports Bradaza.Common
Imports Bradaza.Controls
Imports Janus.Windows.Ribbon

''' <summary>
''' The program's main window, started with a command line as the program starts it.
''' </summary>
Public Module MainWindow

    ''' <summary>
    ''' Argument layout that frmMain accepts: a chart kind followed by one person's six fields.
    ''' TwoPerson repeats those six fields for a second person. ReadOnly fixes only the array
    ''' reference, so tests that change a field clone the array first.
    ''' </summary>
    Public ReadOnly Natal As String() = {"natal", "Mario Rossi", "1980-05-17", "14:30", "1", "41.9", "12.5"}
    Public ReadOnly TwoPerson As String() = {"two-person", "Mario Rossi", "1980-05-17", "14:30", "1", "41.9", "12.5", "Anna Bianchi", "1982-11-03", "08:15", "1", "45.46", "9.19"}

    ''' <summary>
    ''' Shows the window and pumps pending messages once, so load and first-paint handlers have run
    ''' before any assertion. Callers dispose the form with Using.
    ''' </summary>
    Public Function Open(ByVal ParamArray args As String()) As Form
        Dim window As New Bradaza2008.frmMain(args)
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    ''' <summary>
    ''' Depth-first search in Controls order. Each child is tested before its own children are
    ''' searched, so a match nested inside an earlier sibling wins over a later sibling. Returns
    ''' Nothing when no control of type T exists.
    ''' </summary>
    Public Function Find(Of T As Control)(ByVal parent As Control) As T
        For Each child As Control In parent.Controls
            If TypeOf child Is T Then Return DirectCast(child, T)
            Dim found As T = Find(Of T)(child)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

End Module

Public Class MainWindowTests

    <Fact>
    Public Sub NatalArgumentsGiveEveryViewTheNatalChart()
        Using window As Form = Open(Natal)
            Dim wheel As ucCartaDelCielo = Find(Of ucCartaDelCielo)(window)
            Assert.Equal(TipoOroscopo.Natale, wheel.Oroscopo.Mode)
            Assert.Equal("Mario Rossi", wheel.Oroscopo.Persona.NomeCompleto)
            Assert.NotEmpty(wheel.Oroscopo.Aspects)
            ' The rhythms view is expected to get the same natal mode, and its start date is taken
            ' from the birth date "1980-05-17".
            Assert.Equal(TipoOroscopo.Natale, Find(Of ucAstroritmi)(window).Oroscopo.Mode)
            Assert.Equal(New Date(1980, 5, 17), Find(Of ucAstroritmi)(window).Inizio.CalcDate)
        End Using
    End Sub

    <Fact>
    Public Sub TwoPersonArgumentsGiveTheTwoPersonChart()
        Using window As Form = Open(TwoPerson)
            Dim wheel As ucCartaDelCielo = Find(Of ucCartaDelCielo)(window)
            Assert.Equal(TipoOroscopo.Sinastia, wheel.Oroscopo.Mode)
            Assert.Equal("Anna Bianchi", wheel.Oroscopo.Persona2.NomeCompleto)
            Assert.Equal(12, wheel.Oroscopo.Houses2.Count)
            ' The transits view is expected to get Cinastriaco, while the wheel gets Sinastia from
            ' the same arguments.
            Assert.Equal(TipoOroscopo.Cinastriaco, Find(Of ucTransiti)(window).Oroscopo.Mode)
        End Using
    End Sub

    <Fact>
    Public Sub MalformedArgumentsSayWhatWasExpected()
        ' Cloned so that changing the date field leaves the shared Natal array intact for other
        ' tests.
        Dim wrongDate As String() = CType(Natal.Clone(), String())
        wrongDate(2) = "17/05/1980"
        ' A date in the wrong format must fail with exactly the Usage text as its message.
        Assert.Equal(Bradaza2008.frmMain.Usage, Assert.Throws(Of ArgumentException)(Function() New Bradaza2008.frmMain(wrongDate)).Message)
        ' Too few fields must also throw. Its message is not checked.
        Assert.Throws(Of ArgumentException)(Function() New Bradaza2008.frmMain({"natal", "Mario Rossi"}))
    End Sub

End Class

''' <summary>
''' The show/hide ribbon that ucContentBase builds in the main window.
''' </summary>
Public Class RibbonTests

    ''' <summary>
    ''' Returns only the ButtonCommand items of the tab's first group, in ribbon order.
    ''' </summary>
    Private Shared Function Buttons(ByVal window As Form, ByVal tab As Integer) As List(Of ButtonCommand)
        Dim ribbon As Ribbon = Find(Of Ribbon)(window)
        Return ribbon.Tabs(tab).Groups(0).Commands.OfType(Of ButtonCommand)().ToList()
    End Function

    <Fact>
    Public Sub EveryTabHasACaptionAButtonPerItemAndShowAllAndHideAll()
        Using window As Form = Open(Natal)
            Dim env As CEnvironment = Find(Of ucCartaDelCielo)(window).Oroscopo.Env
            ' Item counts listed in the same order as the tabs: arguments, aspects, planets,
            ' signs, houses.
            Dim counts As Integer() = {env.ArgumentsInfo.Count, env.AspectsInfo.Count, env.PlanetsInfo.Count, env.SignsInfo.Count, env.HousesInfo.Count}
            Assert.Equal(5, Find(Of Ribbon)(window).Tabs.Count)
            For tab As Integer = 0 To 4
                Assert.NotEmpty(Find(Of Ribbon)(window).Tabs(tab).Text)
                ' One button per item plus two bulk buttons. For example, a tab with 10 planets
                ' has 12 buttons.
                Assert.Equal(counts(tab) + 2, Buttons(window, tab).Count)
            Next
            ' Index 2 is the first item button after the two bulk buttons, and its Tag is the
            ' item's shared info object.
            Assert.Same(env.PlanetsInfo(EnumDef.Planet.Sole), Buttons(window, 2)(2).Tag)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingAPlanetHidesItAndTheWheelRedraws()
        Using window As Form = Open(Natal)
            Dim wheel As ucCartaDelCielo = Find(Of ucCartaDelCielo)(window)
            Dim sun As CPlanetInfo = wheel.Oroscopo.Env.PlanetsInfo(EnumDef.Planet.Sole)
            Dim paints As Integer = 0
            AddHandler Find(Of PictureBox)(wheel).Paint, Sub() paints += 1
            Application.DoEvents()
            ' Reset after the initial paints so only repaints caused by the click are counted.
            paints = 0

            Buttons(window, 2).First(Function(b) b.Tag Is sun).PerformClick()
            Application.DoEvents()

            Assert.False(sun.Visible)
            Assert.True(paints > 0)
        End Using
    End Sub

    <Fact>
    Public Sub HideAllThenShowAll()
        Using window As Form = Open(Natal)
            Dim aspects As List(Of ButtonCommand) = Buttons(window, 1)
            Dim env As CEnvironment = Find(Of ucCartaDelCielo)(window).Oroscopo.Env

            ' Button 1 is hide all and button 0 is show all.
            aspects(1).PerformClick()
            Assert.All(env.AspectsInfo.Values, Sub(a) Assert.False(a.Visible))
            ' A checked item button means its item is hidden. Skip(2) leaves out the two bulk
            ' buttons.
            Assert.All(aspects.Skip(2), Sub(b) Assert.True(b.Checked))

            aspects(0).PerformClick()
            Assert.All(env.AspectsInfo.Values, Sub(a) Assert.True(a.Visible))
            Assert.All(aspects.Skip(2), Sub(b) Assert.False(b.Checked))
        End Using
    End Sub

    <Fact>
    Public Sub KarmicoDecidesThePlanetsDefaults()
        Dim karmic As String() = CType(Natal.Clone(), String())
        ' Only the chart kind changes, so any difference in the defaults comes from the karmic
        ' mode alone.
        karmic(0) = "karmic"
        Using window As Form = Open(karmic)
            Dim planets As Dictionary(Of EnumDef.Planet, CPlanetInfo) = Find(Of ucCartaDelCielo)(window).Oroscopo.Env.PlanetsInfo
            Assert.True(planets(EnumDef.Planet.Lilith).Visible)
            Assert.True(planets(EnumDef.Planet.Sole).Visible)
            Assert.False(Buttons(window, 2).First(Function(b) b.Tag Is planets(EnumDef.Planet.Lilith)).Checked)
        End Using
        Using window As Form = Open(Natal)
            Dim planets As Dictionary(Of EnumDef.Planet, CPlanetInfo) = Find(Of ucCartaDelCielo)(window).Oroscopo.Env.PlanetsInfo
            ' In natal mode Lilith starts hidden, so its button starts checked.
            Assert.False(planets(EnumDef.Planet.Lilith).Visible)
            Assert.True(Buttons(window, 2).First(Function(b) b.Tag Is planets(EnumDef.Planet.Lilith)).Checked)
            ' Without a mode-specific override, the Part of Fortune follows its own
            ' DefaultVisible.
            Assert.Equal(planets(EnumDef.Planet.PuntoDellaFortuna).DefaultVisible, planets(EnumDef.Planet.PuntoDellaFortuna).Visible)
        End Using
    End Sub

End Class
