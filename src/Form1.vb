''' <summary>
''' Hosts four child windows as an MDI parent and keeps the toolbar manager's ribbon tab aligned
''' with whichever child is active. Any toolbar tool click advances the selected ribbon tab, and
''' every tab selection pops up a message naming the selected tab's key.
''' </summary>
Public Class Form1

    Private f1 As New EmptyForm
    Private f2 As New EmptyForm
    Private f3 As New ChildTBMForm
    Private f4 As New ChildTBMForm

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        f1.MdiParent = Me
        f1.Show()
        f2.MdiParent = Me
        f2.Show()
        f3.MdiParent = Me
        f3.Show()
        f4.MdiParent = Me
        f4.Show()
        ' Tiling runs after all four children are shown, so the layout spans every child.
        MyBase.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Protected Overrides Sub OnMdiChildActivate(e As System.EventArgs)
        MyBase.OnMdiChildActivate(e)
        If (Not Me.tbrMain.ActiveMdiChildManager Is Nothing) Then
            ' Switches the main ribbon to the parent tab attached to the active child's first tab;
            ' skipped when no child toolbar manager is active.
            Me.tbrMain.Ribbon.SelectedTab = Me.tbrMain.ActiveMdiChildManager.Ribbon.Tabs(0).AttachedParentTab
        End If
    End Sub

    Private RibbonTabChanging As Boolean

    Private Sub tbrMain_AfterRibbonTabSelected(sender As Object, _
                                               e As Infragistics.Win.UltraWinToolbars.RibbonTabEventArgs) _
                                                Handles tbrMain.AfterRibbonTabSelected
        If (Not Me.tbrMain.Ribbon.SelectedTab Is Nothing) Then
            MsgBox(String.Format("Me.tbrMain.Ribbon.SelectedTab: {0} {1}" _
                & "e.Tab: {2}", Me.tbrMain.Ribbon.SelectedTab.Key.ToString, Environment.NewLine, e.Tab.Key.ToString))
        End If

    End Sub

    Private Sub tbrMain_ToolClick(sender As Object, _
                                  e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) _
        Handles tbrMain.ToolClick
        ' With three tabs, indices 0 and 1 advance by one, while index 2 wraps back to tab 0.
        If (Me.tbrMain.Ribbon.SelectedTab.Index < Me.tbrMain.Ribbon.Tabs.Count - 1) Then
            Me.tbrMain.Ribbon.SelectedTab = Me.tbrMain.Ribbon.Tabs(Me.tbrMain.Ribbon.SelectedTab.Index + 1)
        Else
            Me.tbrMain.Ribbon.SelectedTab = Me.tbrMain.Ribbon.Tabs(0)
        End If
    End Sub

End Class
