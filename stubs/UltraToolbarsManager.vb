' Stand-in for the Infragistics toolbars manager, written from this program's own calls.
' What the designer sets is held; styles and appearances are not drawn.
Namespace Infragistics.Win.UltraWinToolbars

    Public Enum RuntimeCustomizationOptions
        None
    End Enum

    Public Enum ToolbarStyle
        Office2013
    End Enum

    Public Class MenuSettings
        Public Property Appearance As Appearance
    End Class

    Public Class ToolbarSettings
        Public Property AllowCustomize As DefaultableBoolean
        Public Property AllowHiding As DefaultableBoolean
    End Class

    Public Class RibbonTabEventArgs
        Inherits EventArgs

        Friend Sub New(ByVal tab As RibbonTab)
            Me.Tab = tab
        End Sub

        Public ReadOnly Property Tab As RibbonTab
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' Holds a form's ribbon and tools, shows them in its dock areas and, in an MDI parent, merges in the
    ''' ribbon tabs of the active child's manager.
    ''' </summary>
    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize

        Friend ReadOnly DockAreas As New List(Of UltraToolbarsDockArea)
        Private dockWithin As Control
        Private activeChild As UltraToolbarsManager

        Public Event AfterRibbonTabSelected As EventHandler(Of RibbonTabEventArgs)
        Public Event ToolClick As EventHandler(Of ToolClickEventArgs)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            Me.Ribbon = New Ribbon(Me)
        End Sub

        Public Property Appearance As Appearance
        Public Property DesignerFlags As Integer
        Public Property DockAreaAppearance As Appearance
        Public Property DockAreaVerticalAppearance As Appearance
        Public Property DockWithinContainerBaseType As Type
        Public Property LockToolbars As Boolean
        Public ReadOnly Property MenuSettings As New MenuSettings
        Public Property Office2007UICompatibility As Boolean
        Public ReadOnly Property OptionSets As New List(Of OptionSet)
        Public ReadOnly Property Ribbon As Ribbon
        Public Property RuntimeCustomizationOptions As RuntimeCustomizationOptions
        Public Property ShowFullMenusDelay As Integer
        Public Property ShowQuickCustomizeButton As Boolean
        Public Property Style As ToolbarStyle
        Public ReadOnly Property ToolbarSettings As New ToolbarSettings
        Public ReadOnly Property Tools As New List(Of ToolBase)
        Public Property UseOsThemes As DefaultableBoolean

        ''' <summary>
        ''' The form the manager docks within; an MDI parent's manager follows its MdiChildActivate.
        ''' </summary>
        Public Property DockWithinContainer As Control
            Get
                Return Me.dockWithin
            End Get
            Set(ByVal value As Control)
                Me.dockWithin = value
                ' Mono lays out a form's docked controls only after Load unless this is done here, and the
                ' MDI children that Load tiles would then be tiled in an empty area.
                AddHandler value.HandleCreated, Sub() value.PerformLayout()
                If (TypeOf value Is Form) Then
                    AddHandler DirectCast(value, Form).MdiChildActivate, AddressOf Me.Container_MdiChildActivate
                    AddHandler value.ControlAdded, Sub(sender, e) If (TypeOf e.Control Is MdiClient) Then AddHandler e.Control.Layout, AddressOf Me.MdiClient_Layout
                End If
            End Set
        End Property

        ''' <summary>
        ''' The manager that docks within the active MDI child, or Nothing.
        ''' </summary>
        Public ReadOnly Property ActiveMdiChildManager As UltraToolbarsManager
            Get
                Return Me.activeChild
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Me.DockAreas.ForEach(Sub(area) area.ShowRibbon())
        End Sub

        Friend Sub OnAfterRibbonTabSelected(ByVal tab As RibbonTab)
            Me.DockAreas.ForEach(Sub(area) area.ShowSelectedTab())
            RaiseEvent AfterRibbonTabSelected(Me, New RibbonTabEventArgs(tab))
        End Sub

        Friend Sub OnToolClick()
            RaiseEvent ToolClick(Me, New ToolClickEventArgs())
        End Sub

        ' Takes out what was merged for the child that was active, then attaches each tab of the new
        ' child's manager to the parent tab of its key, adding a tab at the end where there is none.
        Private Sub Container_MdiChildActivate(ByVal sender As Object, ByVal e As EventArgs)
            If (Not Me.activeChild Is Nothing) Then
                For Each childTab In Me.activeChild.Ribbon.Tabs
                    childTab.AttachedParentTab = Nothing
                Next
            End If
            Me.Ribbon.MergedTabs.Clear()
            Me.activeChild = FindManager(DirectCast(sender, Form).ActiveMdiChild)
            If (Not Me.activeChild Is Nothing) Then
                For Each childTab In Me.activeChild.Ribbon.Tabs
                    Dim parentTab = Me.Ribbon.Tabs.FirstOrDefault(Function(tab) tab.Key = childTab.Key)
                    If (parentTab Is Nothing) Then
                        parentTab = New RibbonTab(childTab.Key) With {.Caption = childTab.Caption, .Ribbon = Me.Ribbon, .Owner = Me.activeChild}
                        parentTab.Groups.AddRange(childTab.Groups)
                        Me.Ribbon.MergedTabs.Add(parentTab)
                    End If
                    childTab.AttachedParentTab = parentTab
                Next
            End If
            Me.DockAreas.ForEach(Sub(area) area.ShowRibbon())
        End Sub

        ' Mono activates an MDI child clicked on one of its controls or on its caption, and the next child when
        ' one closes, without raising MdiChildActivate as Windows does, nor always the child's Activated. It
        ' lays out the MDI area each time, as it brings that child to the front or takes the closed one out.
        ' Once the activation is done, the manager raises MdiChildActivate where it has not followed.
        Private Sub MdiClient_Layout(ByVal sender As Object, ByVal e As LayoutEventArgs)
            Dim parent = DirectCast(Me.dockWithin, Form)
            parent.BeginInvoke(Sub()
                                   If (Not Me.activeChild Is FindManager(parent.ActiveMdiChild)) Then
                                       GetType(Form).GetMethod("OnMdiChildActivate", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(parent, New Object() {EventArgs.Empty})
                                   End If
                               End Sub)
        End Sub

        ' The manager whose dock areas stand on the form and that docks within it.
        Private Shared Function FindManager(ByVal form As Form) As UltraToolbarsManager
            If (form Is Nothing) Then
                Return Nothing
            End If
            Return form.Controls.OfType(Of UltraToolbarsDockArea)().Select(Function(area) area.ToolbarsManager).FirstOrDefault(Function(manager) manager.DockWithinContainer Is form)
        End Function
    End Class

End Namespace
