''' <summary>
''' The program's jobs, driven through Form1 and what its ribbon shows on screen.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Ui has shown Form1 and pumped its messages by now. Only the first nine tabs are checked,
    ''' since a merged tab for an active ChildTBMForm may follow them.
    ''' </summary>
    <Fact>
    Public Sub Start_OpensFourTiledChildrenAndTheNineTabsInDesignerOrder()
        Using ui As New Ui
            Assert.Equal(2, ui.Children(Of EmptyForm)().Length)
            Assert.Equal(2, ui.Children(Of ChildTBMForm)().Length)
            Dim children = ui.Form.MdiChildren
            For Each a In children
                Assert.True(a.Visible)
                ' Every pair of children is compared, so any overlap fails with both rectangles in
                ' its message; the children must be tiled.
                Assert.All(children.Where(Function(b) b IsNot a), Sub(b) Assert.False(a.Bounds.IntersectsWith(b.Bounds), a.Bounds.ToString() & " " & b.Bounds.ToString()))
            Next
            Assert.Equal({"HomeRibbonTab", "JobsRibbonTab", "ClientsRibbonTab", "AccountingRibbonTab", "SearchRibbonTab",
                          "ReportsRibbonTab", "ViewsRibbonTab", "CalendarRibbonTab", "SystemRibbonTab"},
                         ui.Form.tbrMain.Ribbon.Tabs.Take(9).Select(Function(tab) tab.Key))
        End Using
    End Sub

    <Fact>
    Public Sub Merge_AChildTBMFormSelectsItsTabAfterTheNine_AnEmptyFormKeepsTheSelectedTab()
        Using ui As New Ui
            Dim empty = ui.Children(Of EmptyForm)()
            Dim tbm = ui.Children(Of ChildTBMForm)()
            empty(0).Activate()
            ui.Tabs.SelectedIndex = 2
            ' An EmptyForm has no dock area, so activating it finds no manager, merges no tab and
            ' leaves Clients selected.
            empty(1).Activate()
            Assert.Equal("ClientsRibbonTab", ui.SelectedKey)

            ' The merged ThisJob tab follows the nine, at index 9, and its selection brings up a
            ' message that the Ui's timer records.
            tbm(0).Activate()
            Dim selected = ui.Form.tbrMain.Ribbon.SelectedTab
            Assert.Equal({"ThisJob", "Job Currently Open"}, {selected.Key, selected.Caption})
            Assert.Equal(9, selected.Index)
            Assert.Equal(Ui.TabMessage("ThisJob"), ui.Messages.Last())

            ' The merged tabs are cleared before this child's are added, so ThisJob stands once.
            tbm(1).Activate()
            Assert.Single(ui.Form.tbrMain.Ribbon.Tabs, Function(tab) tab.Key = "ThisJob")
            Assert.Same(ui.Form.tbrMain.Ribbon.SelectedTab, tbm(1).UltraToolbarsManager1.Ribbon.Tabs(0).AttachedParentTab)
            Assert.Same(tbm(1).UltraToolbarsManager1, ui.Form.tbrMain.ActiveMdiChildManager)
        End Using
    End Sub

    ''' <summary>
    ''' Mono raises no MdiChildActivate on these clicks, so the manager's layout handler catches up
    ''' later; Pump waits up to three seconds for each result.
    ''' </summary>
    <Fact>
    Public Sub Merge_ClickingIntoAChildTBMFormSelectsItsTab_ClosingItTakesTheTabOut()
        Using ui As New Ui
            Dim tbm = ui.Children(Of ChildTBMForm)()(0)
            Dim empty = ui.Children(Of EmptyForm)()(0)
            ' Single asserts that the child's top dock area holds exactly one direct ToolStrip,
            ' its application menu, which serves as a point inside the child to click.
            Dim ribbon = tbm._UserControlTestForm_Toolbars_Dock_Area_Top.Controls.OfType(Of ToolStrip)().Single()
            empty.Activate()
            ui.Click(ribbon)
            Assert.True(ui.Pump(Function() ui.SelectedKey = "ThisJob"))
            Assert.Same(tbm, ui.Form.ActiveMdiChild)

            ui.Click(empty)
            Assert.True(ui.Pump(Function() ui.Form.tbrMain.Ribbon.Tabs.Count = 9))
            ui.Click(ribbon)
            Assert.True(ui.Pump(Function() ui.SelectedKey = "ThisJob"))

            ' The child activated in place of the closed one has no manager, so the ribbon is back
            ' to nine tabs.
            tbm.Close()
            Assert.True(ui.Pump(Function() ui.Form.tbrMain.Ribbon.Tabs.Count = 9))
            Assert.Null(ui.Form.tbrMain.ActiveMdiChildManager)
        End Using
    End Sub

    <Fact>
    Public Sub TabMessage_SelectingATabOnScreenShowsItsKey()
        Using ui As New Ui
            ui.Messages.Clear()
            ' A choice on screen sets the ribbon's SelectedTab, and exactly one message must
            ' follow.
            ui.Tabs.SelectedIndex = 1
            Assert.Equal({Ui.TabMessage("JobsRibbonTab")}, ui.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ToolClick_AnyToolSelectsTheNextTab_AndTheFirstFromTheLast()
        Using ui As New Ui
            ' With an EmptyForm active no tab is merged, so index 8, SystemRibbonTab, is last and
            ' the next click wraps to Home.
            ui.Children(Of EmptyForm)()(0).Activate()
            ui.Tabs.SelectedIndex = 1
            ui.Tool("Open Jobs").PerformClick()
            Assert.Equal("ClientsRibbonTab", ui.SelectedKey)
            Assert.Equal(Ui.TabMessage("ClientsRibbonTab"), ui.Messages.Last())
            ui.Tool("Overdue Jobs").PerformClick()
            Assert.Equal("AccountingRibbonTab", ui.SelectedKey)
            ui.Tool("Exit").PerformClick()
            Assert.Equal("SearchRibbonTab", ui.SelectedKey)

            ui.Tabs.SelectedIndex = 8
            ui.Tool("System Settings").PerformClick()
            Assert.Equal("HomeRibbonTab", ui.SelectedKey)
        End Using
    End Sub

End Class
