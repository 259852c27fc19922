' Stand-in for the Infragistics ribbon, written from this program's own calls.
Namespace Infragistics.Win.UltraWinToolbars

    Public Enum FileMenuStyle
        ApplicationMenu2010
    End Enum

    Public Class NavigationMenu
        Public ReadOnly Property NonInheritedTools As New List(Of ToolBase)
    End Class

    Public Class ApplicationMenu2010
        Public ReadOnly Property NavigationMenu As New NavigationMenu
    End Class

    Public Class RibbonGroupSettings
        Public Property CanCollapse As DefaultableBoolean
    End Class

    Public Class QuickAccessToolbar
        Public Property Visible As Boolean
    End Class

    Public Class RibbonGroup
        Public Sub New(ByVal key As String)
        End Sub

        Public Property Caption As String
        Public Property MergeOrder As Integer
        Public ReadOnly Property Tools As New List(Of ToolBase)
    End Class

    Public Class RibbonTab
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        ' The ribbon whose Tabs hold this tab, and the manager that holds the tools of its groups.
        Friend Ribbon As Ribbon
        Friend Owner As UltraToolbarsManager

        Public ReadOnly Property Key As String
        Public Property Caption As String
        Public ReadOnly Property Groups As New List(Of RibbonGroup)

        ''' <summary>
        ''' The parent ribbon's tab this tab is merged into while its form is the active MDI child.
        ''' </summary>
        Public Property AttachedParentTab As RibbonTab

        Public ReadOnly Property Index As Integer
            Get
                Return Me.Ribbon.Tabs.IndexOf(Me)
            End Get
        End Property
    End Class

    Public Class RibbonTabsCollection
        Inherits ObjectModel.Collection(Of RibbonTab)

        Private ReadOnly ribbon As Ribbon

        Friend Sub New(ByVal ribbon As Ribbon)
            Me.ribbon = ribbon
        End Sub

        Public Sub AddRange(ByVal tabs As RibbonTab())
            For Each ribbonTab In tabs
                Me.Add(ribbonTab)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RibbonTab)
            item.Ribbon = Me.ribbon
            item.Owner = Me.ribbon.Manager
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Ribbon
        Friend ReadOnly Manager As UltraToolbarsManager
        ' Tabs added for the active MDI child's tabs, after the ribbon's own.
        Friend ReadOnly MergedTabs As New List(Of RibbonTab)
        Private selected As RibbonTab

        Friend Sub New(ByVal manager As UltraToolbarsManager)
            Me.Manager = manager
            Me.NonInheritedRibbonTabs = New RibbonTabsCollection(Me)
        End Sub

        Public Property AllowAutoHide As DefaultableBoolean
        Public ReadOnly Property ApplicationMenu2010 As New ApplicationMenu2010
        Public Property Caption As String
        Public Property FileMenuStyle As FileMenuStyle
        Public ReadOnly Property GroupSettings As New RibbonGroupSettings
        Public ReadOnly Property NonInheritedRibbonTabs As RibbonTabsCollection
        Public ReadOnly Property QuickAccessToolbar As New QuickAccessToolbar
        Public Property Visible As Boolean

        ''' <summary>
        ''' The ribbon's own tabs in order, then the tabs merged in for the active MDI child.
        ''' </summary>
        Public ReadOnly Property Tabs As ObjectModel.ReadOnlyCollection(Of RibbonTab)
            Get
                Return Me.NonInheritedRibbonTabs.Concat(Me.MergedTabs).ToList().AsReadOnly()
            End Get
        End Property

        ''' <summary>
        ''' The chosen tab while it is among Tabs, else the first tab. Choosing another tab shows it and
        ''' raises the manager's AfterRibbonTabSelected.
        ''' </summary>
        Public Property SelectedTab As RibbonTab
            Get
                Dim tabs = Me.Tabs
                If (tabs.Contains(Me.selected)) Then
                    Return Me.selected
                End If
                Return tabs.FirstOrDefault()
            End Get
            Set(ByVal value As RibbonTab)
                If (value Is Me.SelectedTab) Then
                    Return
                End If
                Me.selected = value
                Me.Manager.OnAfterRibbonTabSelected(value)
            End Set
        End Property
    End Class

End Namespace
