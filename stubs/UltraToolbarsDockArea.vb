' Stand-in for the Infragistics toolbar dock area, written from this program's own calls.
Namespace Infragistics.Win.UltraWinToolbars

    Public Enum DockedPosition
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
    End Enum

    ''' <summary>
    ''' Docks at its edge of the form. The top one shows its manager's ribbon with plain Windows Forms
    ''' controls: the application menu button, then a tab page for each ribbon tab with its groups and tools.
    ''' </summary>
    Public Class UltraToolbarsDockArea
        Inherits Control

        Private manager As UltraToolbarsManager
        Private position As DockedPosition
        Private tabControl As TabControl
        ' Set while pages come and go, so that only a choice on screen selects a ribbon tab.
        Private syncing As Boolean

        Public Property InitialResizeAreaExtent As Integer

        Public Property DockedPosition As DockedPosition
            Get
                Return Me.position
            End Get
            Set(ByVal value As DockedPosition)
                Me.position = value
                Me.Dock = CType(value, DockStyle)
            End Set
        End Property

        Public Property ToolbarsManager As UltraToolbarsManager
            Get
                Return Me.manager
            End Get
            Set(ByVal value As UltraToolbarsManager)
                Me.manager = value
                value.DockAreas.Add(Me)
            End Set
        End Property

        ' Brings the pages in line with the ribbon's tabs; the merged tabs come and go at the end.
        Friend Sub ShowRibbon()
            If (Me.position <> DockedPosition.Top OrElse Not Me.manager.Ribbon.Visible) Then
                Return
            End If
            If (Me.tabControl Is Nothing) Then
                Me.tabControl = New TabControl With {.Dock = DockStyle.Fill}
                AddHandler Me.tabControl.SelectedIndexChanged, AddressOf Me.TabControl_SelectedIndexChanged
                Me.Controls.Add(Me.tabControl)
                Me.Controls.Add(Me.MakeApplicationMenu())
            End If
            Me.syncing = True
            Dim tabs = Me.manager.Ribbon.Tabs
            For Each page In Me.tabControl.TabPages.Cast(Of TabPage)().ToList()
                If (Not tabs.Contains(DirectCast(page.Tag, RibbonTab))) Then
                    Me.tabControl.TabPages.Remove(page)
                    page.Dispose()
                End If
            Next
            For Each ribbonTab In tabs.Skip(Me.tabControl.TabCount)
                Me.tabControl.TabPages.Add(MakePage(ribbonTab))
            Next
            Me.syncing = False
            Me.ShowSelectedTab()
        End Sub

        Friend Sub ShowSelectedTab()
            If (Not Me.tabControl Is Nothing) Then
                Me.tabControl.SelectedIndex = Me.manager.Ribbon.SelectedTab.Index
            End If
        End Sub

        Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If (Not Me.syncing AndAlso Not Me.tabControl.SelectedTab Is Nothing) Then
                Me.manager.Ribbon.SelectedTab = DirectCast(Me.tabControl.SelectedTab.Tag, RibbonTab)
            End If
        End Sub

        Private Function MakeApplicationMenu() As ToolStrip
            Dim menu As New ToolStripDropDownButton("File")
            For Each tool In Me.manager.Ribbon.ApplicationMenu2010.NavigationMenu.NonInheritedTools
                menu.DropDownItems.Add(MakeItem(Me.manager, tool))
            Next
            Dim strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
            strip.Items.Add(menu)
            Return strip
        End Function

        Private Shared Function MakePage(ByVal tab As RibbonTab) As TabPage
            Dim page As New TabPage(tab.Caption) With {.Tag = tab}
            Dim groups As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
            For Each group In tab.Groups
                Dim strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .CanOverflow = False}
                For Each tool In group.Tools
                    strip.Items.Add(MakeItem(tab.Owner, tool))
                Next
                Dim box As New GroupBox With {.Text = group.Caption, .Size = strip.PreferredSize + New Size(12, 24)}
                box.Controls.Add(strip)
                groups.Controls.Add(box)
            Next
            page.Controls.Add(groups)
            Return page
        End Function

        ' Shows a tool as the manager's tool of the same key gives it: caption, state and contents.
        ' Clicking it raises ToolClick on that manager, but for a popup menu, which drops its tools down.
        Private Shared Function MakeItem(ByVal owner As UltraToolbarsManager, ByVal tool As ToolBase) As ToolStripItem
            Dim root = If(owner.Tools.Find(Function(t) t.Key = tool.Key), tool)
            Dim item As ToolStripItem
            If (TypeOf root Is PopupMenuTool) Then
                Dim menu As New ToolStripDropDownButton
                For Each child In DirectCast(root, PopupMenuTool).Tools
                    menu.DropDownItems.Add(MakeItem(owner, child))
                Next
                item = menu
            Else
                If (TypeOf root Is TextBoxTool) Then
                    item = New ToolStripTextBox With {.Text = DirectCast(root, TextBoxTool).Text}
                ElseIf (TypeOf root Is ComboBoxTool) Then
                    Dim combo As New ToolStripComboBox
                    combo.Items.AddRange(DirectCast(root, ComboBoxTool).ValueList.ValueListItems.Select(Function(i) i.DisplayText).ToArray())
                    item = combo
                Else
                    item = New ToolStripButton
                End If
                AddHandler item.Click, Sub() owner.OnToolClick()
            End If
            If (Not TypeOf item Is ToolStripControlHost) Then
                item.Text = root.SharedPropsInternal.Caption
            End If
            item.Available = root.SharedPropsInternal.Visible
            item.Enabled = root.SharedPropsInternal.Enabled
            Return item
        End Function
    End Class

End Namespace
