' Stand-in for the Infragistics toolbar tools, written from this program's own calls.
' What the designer sets is held; sizes, appearances and display styles are not drawn.
Namespace Infragistics.Win.UltraWinToolbars

    Public Enum RibbonToolSize
        Large
    End Enum

    Public Enum ToolDisplayStyle
        ImageOnlyOnToolbars
        TextOnlyAlways
        ImageAndText
    End Enum

    Public Class ToolAppearances
        Public Property Appearance As Appearance
        Public Property AppearanceOnRibbonGroup As Appearance
    End Class

    ''' <summary>
    ''' Settings of a manager's tool, shown wherever a tool of the same key stands.
    ''' </summary>
    Public Class SharedProps
        Public ReadOnly Property AppearancesLarge As New ToolAppearances
        Public ReadOnly Property AppearancesSmall As New ToolAppearances
        Public Property Caption As String
        Public Property Category As String
        Public Property CustomizerCaption As String
        Public Property DisplayStyle As ToolDisplayStyle
        Public Property Enabled As Boolean = True
        Public Property Shortcut As Shortcut
        Public Property Visible As Boolean = True
        Public Property Width As Integer
    End Class

    Public Class InstanceProps
        Public ReadOnly Property AppearancesLarge As New ToolAppearances
        Public ReadOnly Property AppearancesSmall As New ToolAppearances
        Public Property MinimumSizeOnRibbon As RibbonToolSize
        Public Property PreferredSizeOnRibbon As RibbonToolSize
        Public Property Width As Integer
    End Class

    Public MustInherit Class ToolBase
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property InstanceProps As New InstanceProps
        ''' <summary>
        ''' Here each tool gets its own SharedProps, while in Infragistics all instances of one key
        ''' share the root tool's SharedProps; the dock area reads them from the manager's tool of
        ''' that key instead.
        ''' </summary>
        Public ReadOnly Property SharedPropsInternal As New SharedProps
    End Class

    Public Class ButtonTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class ComboBoxTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Public Property ValueList As ValueList
    End Class

    Public Class MaskedEditTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Public Property MaskInput As String
    End Class

    Public Class MdiWindowListTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupControlContainerTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class PopupMenuSettings
        Public Property ToolAppearance As Appearance
        Public Property ToolDisplayStyle As ToolDisplayStyle
    End Class

    Public Class PopupMenuTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Public ReadOnly Property Settings As New PopupMenuSettings
        Public ReadOnly Property Tools As New List(Of ToolBase)
    End Class

    Public Class TextBoxTool
        Inherits ToolBase

        Public Sub New(ByVal key As String)
            MyBase.New(key)
        End Sub

        Public Property Text As String
    End Class

    Public Class OptionSet
        ''' <summary>
        ''' The key is ignored in this stub, unlike Infragistics, whose OptionSet keeps it as its
        ''' Key.
        ''' </summary>
        Public Sub New(ByVal key As String)
        End Sub
    End Class

End Namespace
