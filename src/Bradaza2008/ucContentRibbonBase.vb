''' <summary>
''' Base of the contents that show their commands on a ribbon: the ribbon, the astrology
''' environment, and the helpers that put buttons on a ribbon group.
''' </summary>
Public Class ucContentRibbonBase
    Inherits UserControl

    Private mRibbon As Janus.Windows.Ribbon.Ribbon
    Private mEnvironment As Bradaza.Common.CEnvironment

    Public Property Ribbon() As Janus.Windows.Ribbon.Ribbon
        Get
            Return mRibbon
        End Get
        Set(ByVal value As Janus.Windows.Ribbon.Ribbon)
            mRibbon = value
        End Set
    End Property

    Public Property Environment() As Bradaza.Common.CEnvironment
        Get
            Return mEnvironment
        End Get
        Set(ByVal value As Bradaza.Common.CEnvironment)
            mEnvironment = value
        End Set
    End Property

    ''' <summary>
    ''' Adds a button whose Tag is the given text (the click handlers compare it).
    ''' </summary>
    Protected Sub BuildButtonCommand(ByVal tag As String, ByVal text As String, ByVal group As Janus.Windows.Ribbon.RibbonGroup, ByVal image32 As Image, ByVal image16 As Image, ByVal handler As Janus.Windows.Ribbon.CommandEventHandler, ByVal toggle As Boolean, ByVal isChecked As Boolean)
        Dim command As Janus.Windows.Ribbon.ButtonCommand = CreateButtonCommand(tag, text, group, image32, image16, handler)
        command.ToggleButton = toggle
        command.Checked = isChecked
    End Sub

    ''' <summary>
    ''' Adds a toggle button whose Tag is the item it shows or hides.
    ''' </summary>
    Protected Function CreateButtonCommand(ByVal tag As Object, ByVal text As String, ByVal group As Janus.Windows.Ribbon.RibbonGroup, ByVal image32 As Image, ByVal image16 As Image, ByVal handler As Janus.Windows.Ribbon.CommandEventHandler) As Janus.Windows.Ribbon.ButtonCommand
        Dim command As New Janus.Windows.Ribbon.ButtonCommand
        command.Tag = tag
        command.Text = text
        command.LargeImage = image32
        command.Image = image16
        command.ToggleButton = True
        AddHandler command.Click, handler
        group.Commands.Add(command)
        Return command
    End Function

    Protected Sub AddSeparator(ByVal group As Janus.Windows.Ribbon.RibbonGroup)
        group.Commands.Add(New Janus.Windows.Ribbon.SeparatorCommand)
    End Sub

End Class
