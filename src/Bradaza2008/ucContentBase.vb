''' <summary>
''' Builds the ribbon tabs that let the user show or hide the arguments, aspects, planets, signs and
''' houses held by Environment, and keeps each toggle button in step with the Visible flag of its
''' info object. Each Build method adds one tab with one group, two bulk buttons, a separator and
''' one button per info entry. It stores the entry-to-button pairs in a per-category dictionary and
''' then calls its Reset method to set the starting state. A checked button means its item is
''' hidden: single clicks set Visible to the inverse of Checked, and the bulk buttons check or
''' uncheck a whole category between Environment.SuspendLayout and ResumeLayout. The Karmico flag
''' decides whether karmic planets start shown, so it must be set before BuildPlanetsRibbon or
''' ResetPlanets runs. Each Build method must run before its Reset method and before any click on
''' its buttons.
''' </summary>
Public Class ucContentBase
    Inherits ucContentRibbonBase

#Region " Declarations "

    ''' <summary>
    ''' These dictionaries map each info object to the button created for it; the Reset methods look
    ''' buttons up by info, and the click handlers walk the values to update a whole category.
    ''' Entries are only ever added, so if Environment returns the same info objects, a second call
    ''' to a Build method would add the same keys and Dictionary.Add would throw.
    ''' </summary>
    Private argumentButtons As Dictionary(Of Bradaza.Common.CArgumentInfo, Janus.Windows.Ribbon.ButtonCommand) = New Dictionary(Of Bradaza.Common.CArgumentInfo, Janus.Windows.Ribbon.ButtonCommand)
    Private aspectButtons As Dictionary(Of Bradaza.Common.CAspectInfo, Janus.Windows.Ribbon.ButtonCommand) = New Dictionary(Of Bradaza.Common.CAspectInfo, Janus.Windows.Ribbon.ButtonCommand)
    Private planetButtons As Dictionary(Of Bradaza.Common.CPlanetInfo, Janus.Windows.Ribbon.ButtonCommand) = New Dictionary(Of Bradaza.Common.CPlanetInfo, Janus.Windows.Ribbon.ButtonCommand)
    Private signButtons As Dictionary(Of Bradaza.Common.CSignInfo, Janus.Windows.Ribbon.ButtonCommand) = New Dictionary(Of Bradaza.Common.CSignInfo, Janus.Windows.Ribbon.ButtonCommand)
    Private houseButtons As Dictionary(Of Bradaza.Common.CHouseInfo, Janus.Windows.Ribbon.ButtonCommand) = New Dictionary(Of Bradaza.Common.CHouseInfo, Janus.Windows.Ribbon.ButtonCommand)

    ''' <summary>
    ''' Exposes the inherited Ribbon member under a public name; whatever it is set to is the ribbon
    ''' every Build method adds its tab to, so it must be set before any of them runs.
    ''' </summary>
    Public Property ParentRibbon() As Janus.Windows.Ribbon.Ribbon
        Get
            Return Ribbon
        End Get
        Set(ByVal value As Janus.Windows.Ribbon.Ribbon)
            Ribbon = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for Karmico; with the default False, karmic planets are hidden by
    ''' BuildPlanetsRibbon and ResetPlanets.
    ''' </summary>
    Dim mKarmico As Boolean = False

#End Region

#Region " Properties "

    ''' <summary>
    ''' The planet methods read this at the moment they run, so changing it has no effect on the
    ''' ribbon until ResetPlanets runs again; ApplyPlanetDefaults ignores it.
    ''' </summary>
    Public Property Karmico() As Boolean
        Get
            Return mKarmico
        End Get
        Set(ByVal value As Boolean)
            mKarmico = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The control starts hidden; nothing in this class makes it visible.
    ''' </summary>
    Sub New()
        Visible = False
    End Sub

    ''' <summary>
    ''' Does nothing in this class; being Overridable, a derived class can supply its own behaviour.
    ''' </summary>
    Public Overridable Sub ClearCustomRibbons()
    End Sub

    ''' <summary>
    ''' Adds the arguments tab to Ribbon, fills its group with the two bulk buttons and one button
    ''' per entry of Environment.ArgumentsInfo, and ends by making every argument visible. Ribbon
    ''' must already be set, since the tab is added to it directly.
    ''' </summary>
    Friend Sub BuildArgumentsRibbon()
        Dim tab As Janus.Windows.Ribbon.RibbonTab = New Janus.Windows.Ribbon.RibbonTab
        Dim group As Janus.Windows.Ribbon.RibbonGroup = New Janus.Windows.Ribbon.RibbonGroup
        Dim argumentImages As Bradaza.Images.Argomenti = Bradaza.Images.Proxy.Imgs.Argomenti
        Dim miscImages As Bradaza.Images.Varie = Bradaza.Images.Proxy.Imgs.Varie

        With tab
            .Key = ""
            .Text = TextCodec.DecodeBase64String("QQByAGcAbwBtAGUAbgB0AGkA")
            .Visible = True
        End With

        With group
            .Key = ""
            .Text = TextCodec.DecodeBase64String("UwBlAGwAZQB6AGkAbwBuAGEAIABnAGwAaQAgAGEAcgBnAG8AbQBlAG4AdABpACAAYwBoAGUAIABkAGUAcwBpAGQAZQByAGkAIABuAGEAcwBjAG8AbgBkAGUAcgBlAA==")
        End With

        tab.Groups.Add(group)
        Ribbon.Tabs.Add(tab)

        ' ArgumentsCommand_Click compares a string Tag with the same encoded value passed first
        ' here to choose show-all; any other string Tag, such as the second button's, means
        ' hide-all.
        BuildButtonCommand(TextCodec.DecodeBase64String("VAA="), _
                    TextCodec.DecodeBase64String("TQBvAHMAdAByAGEAIABUAHUAdAB0AGkA"), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf ArgumentsCommand_Click, False, False)

        ' Wired to the same handler as the first bulk button; its different first value sends the
        ' handler down the hide-all branch.
        BuildButtonCommand(TextCodec.DecodeBase64String("TgA="), _
                    TextCodec.DecodeBase64String("TgBhAHMAYwBvAG4AZABpACAAVAB1AHQAdABpAA=="), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf ArgumentsCommand_Click, False, False)

        AddSeparator(group)

        ' ArgumentsCommand_Click casts the Tag of every stored button to CArgumentInfo, so the
        ' info passed first here must end up as that button's Tag.
        For Each info As Bradaza.Common.CArgumentInfo In Environment.ArgumentsInfo.Values
            argumentButtons.Add(info, _
                         CreateButtonCommand(info, _
                                    info.ID.ToString, _
                                    group, _
                                    argumentImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size32x32), _
                                    argumentImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size16x16), _
                                    AddressOf ArgumentsCommand_Click))
        Next

        ' Must follow the loop, because ResetArguments indexes argumentButtons by every argument
        ' and would throw KeyNotFoundException for an argument that has no button yet.
        ResetArguments()
    End Sub

    ''' <summary>
    ''' Unchecks every argument button and makes every argument visible, so checked and hidden stay
    ''' matched. It requires BuildArgumentsRibbon to have stored a button for every key in
    ''' Environment.ArgumentsInfo.
    ''' </summary>
    Friend Sub ResetArguments()

        For Each info As Bradaza.Common.CArgumentInfo In Environment.ArgumentsInfo.Values
            argumentButtons(info).Checked = False
            info.Visible = True
        Next

    End Sub

    ''' <summary>
    ''' Same layout as BuildArgumentsRibbon but over Environment.AspectsInfo, with clicks routed to
    ''' AspectsCommand_Click and the starting state set by ResetAspects.
    ''' </summary>
    Friend Sub BuildAspectsRibbon()
        Dim tab As Janus.Windows.Ribbon.RibbonTab = New Janus.Windows.Ribbon.RibbonTab
        Dim group As Janus.Windows.Ribbon.RibbonGroup = New Janus.Windows.Ribbon.RibbonGroup
        Dim aspectImages As Bradaza.Images.Aspetti = Bradaza.Images.Proxy.Imgs.Aspetti
        Dim miscImages As Bradaza.Images.Varie = Bradaza.Images.Proxy.Imgs.Varie

        With tab
            .Key = ""
            .Text = TextCodec.DecodeBase64String("QQBzAHAAZQB0AHQAaQA=")
            .Visible = True
        End With

        With group
            .Key = ""
            .Text = TextCodec.DecodeBase64String("UwBlAGwAZQB6AGkAbwBuAGEAIABnAGwAaQAgAGEAcwBwAGUAdAB0AGkAIABjAGgAZQAgAGQAZQBzAGkAZABlAHIAaQAgAG4AYQBzAGMAbwBuAGQAZQByAGUA")
        End With

        tab.Groups.Add(group)
        Ribbon.Tabs.Add(tab)

        BuildButtonCommand(TextCodec.DecodeBase64String("VAA="), _
                    TextCodec.DecodeBase64String("TQBvAHMAdAByAGEAIABUAHUAdAB0AGkA"), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf AspectsCommand_Click, False, False)

        BuildButtonCommand(TextCodec.DecodeBase64String("TgA="), _
                    TextCodec.DecodeBase64String("TgBhAHMAYwBvAG4AZABpACAAVAB1AHQAdABpAA=="), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf AspectsCommand_Click, False, False)

        AddSeparator(group)

        For Each info As Bradaza.Common.CAspectInfo In Environment.AspectsInfo.Values
            aspectButtons.Add(info, _
                         CreateButtonCommand(info, _
                                    info.ID.ToString, _
                                    group, _
                                    aspectImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size32x32), _
                                    aspectImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size16x16), _
                                    AddressOf AspectsCommand_Click))
        Next

        ' Must follow the loop, since ResetAspects looks up aspectButtons for every aspect.
        ResetAspects()
    End Sub

    ''' <summary>
    ''' Every aspect goes back to visible with its button unchecked, whatever its previous state;
    ''' needs the buttons stored by BuildAspectsRibbon.
    ''' </summary>
    Friend Sub ResetAspects()

        For Each info As Bradaza.Common.CAspectInfo In Environment.AspectsInfo.Values
            aspectButtons(info).Checked = False
            info.Visible = True
        Next

    End Sub

    ''' <summary>
    ''' Serves both kinds of argument button: a string Tag marks a bulk button, and any other Tag is
    ''' the CArgumentInfo of a single button. A Tag of Nothing would throw on GetType, so every
    ''' command wired here needs a Tag.
    ''' </summary>
    Private Sub ArgumentsCommand_Click(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs)
        If e.Command.Tag.[GetType]() Is GetType(String) Then
            ' Example: a Tag equal to the decoded value gives showAll = True, so every button is
            ' unchecked and every argument made visible; the other bulk button gives False,
            ' checking every button and hiding every argument.
            Dim showAll As Boolean = (e.Command.Tag = TextCodec.DecodeBase64String("VAA="))
            ' The whole loop sits between Environment.SuspendLayout and ResumeLayout; keep the two
            ' calls paired if the loop changes.
            Environment.SuspendLayout()
            For Each button As Janus.Windows.Ribbon.ButtonCommand In argumentButtons.Values
                ' Checked is set together with Visible so that after a bulk change each button
                ' still reads checked exactly when its argument is hidden.
                button.Checked = Not showAll
                DirectCast(button.Tag, Bradaza.Common.CArgumentInfo).Visible = showAll
            Next
            Environment.ResumeLayout()
            ' Render Parts (Highlights.... so on)
            Environment.ArgumentsInfo(Bradaza.Common.EnumDef.ArgumentType.Nodes).Visible = Environment.ArgumentsInfo(Bradaza.Common.EnumDef.ArgumentType.Nodes).Visible
        Else
            ' Visible becomes the inverse of the clicked button's Checked state; for example,
            ' Checked = True hides that argument.
            DirectCast(e.Command.Tag, Bradaza.Common.CArgumentInfo).Visible = Not CType(e.Command, Janus.Windows.Ribbon.ButtonCommand).Checked
        End If
    End Sub
    ''' <summary>
    ''' Same branching as ArgumentsCommand_Click, applied to aspectButtons and CAspectInfo, with
    ''' single clicks again setting Visible to the inverse of Checked.
    ''' </summary>
    Private Sub AspectsCommand_Click(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs)
        If e.Command.Tag.[GetType]() Is GetType(String) Then
            Dim showAll As Boolean = (e.Command.Tag = TextCodec.DecodeBase64String("VAA="))
            Environment.SuspendLayout()
            For Each button As Janus.Windows.Ribbon.ButtonCommand In aspectButtons.Values
                button.Checked = Not showAll
                DirectCast(button.Tag, Bradaza.Common.CAspectInfo).Visible = showAll
            Next
            Environment.ResumeLayout()
            ' Render Parts (Highlights.... so on)
            Environment.AspectsInfo(Bradaza.Common.EnumDef.Aspects.Opposizione).Visible = Environment.AspectsInfo(Bradaza.Common.EnumDef.Aspects.Opposizione).Visible
        Else
            CType(e.Command.Tag, Bradaza.Common.CAspectInfo).Visible = Not CType(e.Command, Janus.Windows.Ribbon.ButtonCommand).Checked
        End If
    End Sub

    ''' <summary>
    ''' Builds the planets tab like the other Build methods, but planets do not all start visible:
    ''' karmic planets follow the Karmico property and the rest follow their own DefaultVisible
    ''' flag.
    ''' </summary>
    Friend Sub BuildPlanetsRibbon()
        Dim tab As Janus.Windows.Ribbon.RibbonTab = New Janus.Windows.Ribbon.RibbonTab
        Dim group As Janus.Windows.Ribbon.RibbonGroup = New Janus.Windows.Ribbon.RibbonGroup
        Dim planetImages As Bradaza.Images.Pianeti = Bradaza.Images.Proxy.Imgs.Pianeti
        Dim miscImages As Bradaza.Images.Varie = Bradaza.Images.Proxy.Imgs.Varie

        With tab
            .Key = ""
            .Text = TextCodec.DecodeBase64String("UABpAGEAbgBlAHQAaQA=")
            .Visible = True
        End With

        With group
            .Key = ""
            .Text = TextCodec.DecodeBase64String("UwBlAGwAZQB6AGkAbwBuAGEAIABpACAAcABpAGEAbgBlAHQAaQAgAGMAaABlACAAZABlAHMAaQBkAGUAcgBpACAAbgBhAHMAYwBvAG4AZABlAHIAZQA=")
        End With

        tab.Groups.Add(group)
        Ribbon.Tabs.Add(tab)

        BuildButtonCommand(TextCodec.DecodeBase64String("VAA="), _
                    TextCodec.DecodeBase64String("TQBvAHMAdAByAGEAIABUAHUAdAB0AGkA"), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf PlanetsCommand_Click, False, False)

        BuildButtonCommand(TextCodec.DecodeBase64String("TgA="), _
                    TextCodec.DecodeBase64String("TgBhAHMAYwBvAG4AZABpACAAVAB1AHQAdABpAA=="), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf PlanetsCommand_Click, False, False)

        AddSeparator(group)

        For Each Planet As Bradaza.Common.CPlanetInfo In Environment.PlanetsInfo.Values
            ' Example: with Karmico = False, a planet whose own Karmico is True falls to the
            ' second branch and is hidden; a non-karmic planet with DefaultVisible = False is also
            ' hidden, and its button is then checked.
            If Karmico And Planet.Karmico Then
                Planet.Visible = True
            ElseIf Planet.Karmico = True Then
                Planet.Visible = False
            Else
                Planet.Visible = Planet.DefaultVisible
            End If

            Me.planetButtons.Add(Planet, _
                            CreateButtonCommand(Planet, _
                                        Planet.ID.ToString, _
                                        group, _
                                        planetImages.GetImage(Planet.ID, Bradaza.Images.ImageSize.Size32x32), _
                                        planetImages.GetImage(Planet.ID, Bradaza.Images.ImageSize.Size16x16), _
                                        AddressOf PlanetsCommand_Click))
            ' A checked button means a hidden planet, the same rule the click handler and
            ' ResetPlanets keep.
            Me.planetButtons(Planet).Checked = Not Planet.Visible
        Next

        ' ResetPlanets applies the same Karmico and DefaultVisible rule again, this time also
        ' setting each button through planetButtons.
        ResetPlanets()
    End Sub

    ''' <summary>
    ''' Karmic planets are made visible whatever the Karmico property says, and non-karmic ones
    ''' return to DefaultVisible. Only the Visible flags change; the planet buttons keep their
    ''' Checked states.
    ''' </summary>
    Friend Sub ApplyPlanetDefaults()
        For Each Planet As Bradaza.Common.CPlanetInfo In Environment.PlanetsInfo.Values
            If Planet.Karmico Then
                Planet.Visible = True
            Else
                Planet.Visible = Planet.DefaultVisible
            End If
        Next
    End Sub

    ''' <summary>
    ''' Restores the starting planet state: karmic planets are shown only while Karmico is True, the
    ''' others take DefaultVisible, and each button is checked exactly when its planet is hidden.
    ''' Requires BuildPlanetsRibbon to have run.
    ''' </summary>
    Friend Sub ResetPlanets()
        For Each Planet As Bradaza.Common.CPlanetInfo In Environment.PlanetsInfo.Values
            If Planet.Karmico Then
                Planet.Visible = Karmico
            Else
                Planet.Visible = Planet.DefaultVisible
            End If
            Me.planetButtons(Planet).Checked = Not Planet.Visible
        Next
    End Sub

    ''' <summary>
    ''' Bulk path like the other handlers, but Visible is assigned only to planets whose value
    ''' differs from showAll, so planets already in the wanted state get no assignment; every
    ''' button's Checked is still set.
    ''' </summary>
    Private Sub PlanetsCommand_Click(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs)
        If e.Command.Tag.[GetType]() Is GetType(String) Then
            Dim showAll As Boolean = (e.Command.Tag = TextCodec.DecodeBase64String("VAA="))
            Environment.SuspendLayout()
            For Each button As Janus.Windows.Ribbon.ButtonCommand In planetButtons.Values
                button.Checked = Not showAll
                If DirectCast(button.Tag, Bradaza.Common.CPlanetInfo).Visible <> showAll Then
                    DirectCast(button.Tag, Bradaza.Common.CPlanetInfo).Visible = showAll
                End If
            Next
            Environment.ResumeLayout()
            ' Render Parts (Highlights.... so on)
            Environment.PlanetsInfo(Bradaza.Common.EnumDef.Planet.PuntoDellaFortuna).Visible = Environment.PlanetsInfo(Bradaza.Common.EnumDef.Planet.PuntoDellaFortuna).Visible
        Else
            ' A single planet button: Visible becomes the inverse of Checked.
            CType(e.Command.Tag, Bradaza.Common.CPlanetInfo).Visible = Not CType(e.Command, Janus.Windows.Ribbon.ButtonCommand).Checked
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as PlanetsCommand_Click over signButtons and CSignInfo: bulk buttons carry a
    ''' string Tag, single buttons carry their sign, and Visible is assigned only where it differs.
    ''' </summary>
    Private Sub SignsCommand_Click(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs)
        If e.Command.Tag.[GetType]() Is GetType(String) Then
            Dim showAll As Boolean = (e.Command.Tag = TextCodec.DecodeBase64String("VAA="))
            Environment.SuspendLayout()
            For Each button As Janus.Windows.Ribbon.ButtonCommand In signButtons.Values
                button.Checked = Not showAll
                If DirectCast(button.Tag, Bradaza.Common.CSignInfo).Visible <> showAll Then
                    DirectCast(button.Tag, Bradaza.Common.CSignInfo).Visible = showAll
                End If
            Next
            Environment.ResumeLayout()
            ' Render Parts (Highlights.... so on)
            Environment.SignsInfo(Bradaza.Common.EnumDef.Signs.Libra).Visible = Environment.SignsInfo(Bradaza.Common.EnumDef.Signs.Libra).Visible
        Else
            CType(e.Command.Tag, Bradaza.Common.CSignInfo).Visible = Not CType(e.Command, Janus.Windows.Ribbon.ButtonCommand).Checked
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as PlanetsCommand_Click over houseButtons and CHouseInfo; a single house button
    ''' sets Visible to the inverse of its Checked state.
    ''' </summary>
    Private Sub HousesCommand_Click(ByVal sender As Object, ByVal e As Janus.Windows.Ribbon.CommandEventArgs)
        If e.Command.Tag.[GetType]() Is GetType(String) Then
            Dim showAll As Boolean = (e.Command.Tag = TextCodec.DecodeBase64String("VAA="))
            Environment.SuspendLayout()
            For Each button As Janus.Windows.Ribbon.ButtonCommand In houseButtons.Values
                button.Checked = Not showAll
                If DirectCast(button.Tag, Bradaza.Common.CHouseInfo).Visible <> showAll Then
                    DirectCast(button.Tag, Bradaza.Common.CHouseInfo).Visible = showAll
                End If
            Next
            Environment.ResumeLayout()
            ' Render Parts (Highlights.... so on)
            Environment.HousesInfo(1).Visible = Environment.HousesInfo(1).Visible
        Else
            CType(e.Command.Tag, Bradaza.Common.CHouseInfo).Visible = Not CType(e.Command, Janus.Windows.Ribbon.ButtonCommand).Checked
        End If
    End Sub

    ''' <summary>
    ''' Builds the signs tab in the same way as the other categories; unlike them, the tab is given
    ''' a non-empty Key, and the finishing ResetSigns makes every sign visible.
    ''' </summary>
    Friend Sub BuildSignsRibbon()
        Dim tab As Janus.Windows.Ribbon.RibbonTab = New Janus.Windows.Ribbon.RibbonTab
        Dim group As Janus.Windows.Ribbon.RibbonGroup = New Janus.Windows.Ribbon.RibbonGroup
        Dim signImages As Bradaza.Images.Segni = Bradaza.Images.Proxy.Imgs.Segni
        Dim miscImages As Bradaza.Images.Varie = Bradaza.Images.Proxy.Imgs.Varie

        With tab
            .Key = TextCodec.DecodeBase64String("cgB0AFMAZQBnAG4AaQA=")
            .Text = TextCodec.DecodeBase64String("UwBlAGcAbgBpAA==")
            .Visible = True
        End With

        With group
            .Key = ""
            .Text = TextCodec.DecodeBase64String("UwBlAGwAZQB6AGkAbwBuAGEAIABpACAAcwBlAGcAbgBpACAAYwBoAGUAIABkAGUAcwBpAGQAZQByAGkAIABuAGEAcwBjAG8AbgBkAGUAcgBlAA==")
        End With

        tab.Groups.Add(group)
        Ribbon.Tabs.Add(tab)

        BuildButtonCommand(TextCodec.DecodeBase64String("VAA="), _
                    TextCodec.DecodeBase64String("TQBvAHMAdAByAGEAIABUAHUAdAB0AGkA"), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf SignsCommand_Click, False, False)

        BuildButtonCommand(TextCodec.DecodeBase64String("TgA="), _
                    TextCodec.DecodeBase64String("TgBhAHMAYwBvAG4AZABpACAAVAB1AHQAdABpAA=="), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf SignsCommand_Click, False, False)

        AddSeparator(group)

        For Each info As Bradaza.Common.CSignInfo In Environment.SignsInfo.Values
            signButtons.Add(info, _
                             CreateButtonCommand(info, _
                                         info.ID.ToString, _
                                         group, _
                                         signImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size32x32), _
                                         signImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size16x16), _
                                         AddressOf SignsCommand_Click))
        Next

        ResetSigns()
    End Sub

    ''' <summary>
    ''' Every sign goes back to visible with its button unchecked; needs signButtons filled by
    ''' BuildSignsRibbon.
    ''' </summary>
    Friend Sub ResetSigns()
        For Each info As Bradaza.Common.CSignInfo In Environment.SignsInfo.Values
            signButtons(info).Checked = False
            info.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Builds the houses tab; each house button's second argument is the house ID as text followed
    ''' by an encoded suffix, rather than the plain ID text used for the other categories.
    ''' </summary>
    Friend Sub BuildHousesRibbon()
        Dim tab As Janus.Windows.Ribbon.RibbonTab = New Janus.Windows.Ribbon.RibbonTab
        Dim group As Janus.Windows.Ribbon.RibbonGroup = New Janus.Windows.Ribbon.RibbonGroup
        Dim houseImages As Bradaza.Images.CaseO = Bradaza.Images.Proxy.Imgs.Case
        Dim miscImages As Bradaza.Images.Varie = Bradaza.Images.Proxy.Imgs.Varie

        With tab
            .Key = ""
            .Text = TextCodec.DecodeBase64String("QwBhAHMAZQA=")
            .Visible = True
        End With

        With group
            .Key = ""
            .Text = TextCodec.DecodeBase64String("UwBlAGwAZQB6AGkAbwBuAGEAIABsAGUAIABjAGEAcwBlACAAYwBoAGUAIABkAGUAcwBpAGQAZQByAGkAIABuAGEAcwBjAG8AbgBkAGUAcgBlAA==")
        End With

        tab.Groups.Add(group)
        Ribbon.Tabs.Add(tab)

        BuildButtonCommand(TextCodec.DecodeBase64String("VAA="), _
                    TextCodec.DecodeBase64String("TQBvAHMAdAByAGEAIABUAHUAdAB0AGkA"), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf HousesCommand_Click, False, False)

        BuildButtonCommand(TextCodec.DecodeBase64String("TgA="), _
                    TextCodec.DecodeBase64String("TgBhAHMAYwBvAG4AZABpACAAVAB1AHQAdABpAA=="), _
                    group, _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size32x32), _
                    miscImages.GetImage(Bradaza.Images.VarieImages.Toggle, Bradaza.Images.ImageSize.Size16x16), _
                    AddressOf HousesCommand_Click, False, False)

        AddSeparator(group)

        For Each info As Bradaza.Common.CHouseInfo In Environment.HousesInfo.Values
            houseButtons.Add(info, _
                             CreateButtonCommand(info, _
                                         CStr(info.ID) & TextCodec.DecodeBase64String("sAAgAEMAYQBzAGEA"), _
                                         group, _
                                         houseImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size32x32), _
                                         houseImages.GetImage(info.ID, Bradaza.Images.ImageSize.Size16x16), _
                                         AddressOf HousesCommand_Click))

        Next

        ' Must follow the loop, since ResetHouses indexes houseButtons by every house.
        ResetHouses()
    End Sub

    ''' <summary>
    ''' Every house goes back to visible with its button unchecked, keeping checked equal to hidden;
    ''' needs houseButtons filled by BuildHousesRibbon.
    ''' </summary>
    Friend Sub ResetHouses()
        For Each info As Bradaza.Common.CHouseInfo In Environment.HousesInfo.Values
            houseButtons(info).Checked = False
            info.Visible = True
        Next
    End Sub

End Class
