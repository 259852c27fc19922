<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChildTBMForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Ribbon_TabTBM_ChildTBMForm_JobOpen_Tab1 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("ThisJob")
        Dim Ribbon_GroupTBM_ChildTBMForm_JobOpen_Client_Group1 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("Client")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_ClientView_Tool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client button!")
        Dim Ribbon_GroupTBM_ChildTBMForm_JobOpen_Job_Group2 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("Job")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobView_Tool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Job button!")
        Dim Ribbon_GroupTBM_ChildTBMForm_JobOpen_Service_Group3 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("Servees")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_Service_Tool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Servees button!")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_ClientView_Tool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Client button!")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobView_Tool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Job button!")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_Service_Tool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Servees button!")
        Dim ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobDelete_Tool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Delete")
        Me.UltraToolbarsManager1 = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._UserControlTestForm_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._UserControlTestForm_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._UserControlTestForm_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.ChildTBMForm_Fill_Panel = New Infragistics.Win.Misc.UltraPanel()
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChildTBMForm_Fill_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraToolbarsManager1
        '
        Me.UltraToolbarsManager1.DesignerFlags = 1
        Me.UltraToolbarsManager1.DockWithinContainer = Me
        Me.UltraToolbarsManager1.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.UltraToolbarsManager1.Office2007UICompatibility = False
        Ribbon_TabTBM_ChildTBMForm_JobOpen_Tab1.Caption = "Job Currently Open"
        Ribbon_GroupTBM_ChildTBMForm_JobOpen_Client_Group1.Caption = "Client"
        Ribbon_GroupTBM_ChildTBMForm_JobOpen_Client_Group1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_ClientView_Tool7})
        Ribbon_GroupTBM_ChildTBMForm_JobOpen_Job_Group2.Caption = "Job"
        Ribbon_GroupTBM_ChildTBMForm_JobOpen_Job_Group2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobView_Tool8})
        Ribbon_GroupTBM_ChildTBMForm_JobOpen_Service_Group3.Caption = "Servees"
        Ribbon_GroupTBM_ChildTBMForm_JobOpen_Service_Group3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_Service_Tool5})
        Ribbon_TabTBM_ChildTBMForm_JobOpen_Tab1.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {Ribbon_GroupTBM_ChildTBMForm_JobOpen_Client_Group1, Ribbon_GroupTBM_ChildTBMForm_JobOpen_Job_Group2, Ribbon_GroupTBM_ChildTBMForm_JobOpen_Service_Group3})
        Me.UltraToolbarsManager1.Ribbon.NonInheritedRibbonTabs.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonTab() {Ribbon_TabTBM_ChildTBMForm_JobOpen_Tab1})
        Me.UltraToolbarsManager1.Ribbon.Visible = True
        Me.UltraToolbarsManager1.ShowFullMenusDelay = 500
        ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_ClientView_Tool6.SharedPropsInternal.Caption = "Client button!"
        ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobView_Tool5.SharedPropsInternal.Caption = "Job button!"
        ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_Service_Tool3.SharedPropsInternal.Caption = "Servees button!"
        ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobDelete_Tool2.SharedPropsInternal.Caption = "Delete"
        Me.UltraToolbarsManager1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_ClientView_Tool6, ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobView_Tool5, ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_Service_Tool3, ButtonTool_ButtonToolTBM_ChildTBMForm_JobOpen_JobDelete_Tool2})
        '
        '_UserControlTestForm_Toolbars_Dock_Area_Top
        '
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.Name = "_UserControlTestForm_Toolbars_Dock_Area_Top"
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(546, 212)
        Me._UserControlTestForm_Toolbars_Dock_Area_Top.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_UserControlTestForm_Toolbars_Dock_Area_Bottom
        '
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.InitialResizeAreaExtent = 9
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 357)
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.Name = "_UserControlTestForm_Toolbars_Dock_Area_Bottom"
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(546, 9)
        Me._UserControlTestForm_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_UserControlTestForm_Toolbars_Dock_Area_Left
        '
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 9
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 212)
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.Name = "_UserControlTestForm_Toolbars_Dock_Area_Left"
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(9, 145)
        Me._UserControlTestForm_Toolbars_Dock_Area_Left.ToolbarsManager = Me.UltraToolbarsManager1
        '
        '_UserControlTestForm_Toolbars_Dock_Area_Right
        '
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 9
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(537, 212)
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.Name = "_UserControlTestForm_Toolbars_Dock_Area_Right"
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(9, 145)
        Me._UserControlTestForm_Toolbars_Dock_Area_Right.ToolbarsManager = Me.UltraToolbarsManager1
        '
        'ChildTBMForm_Fill_Panel
        '
        Me.ChildTBMForm_Fill_Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChildTBMForm_Fill_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChildTBMForm_Fill_Panel.Location = New System.Drawing.Point(9, 212)
        Me.ChildTBMForm_Fill_Panel.Name = "ChildTBMForm_Fill_Panel"
        Me.ChildTBMForm_Fill_Panel.Size = New System.Drawing.Size(528, 145)
        Me.ChildTBMForm_Fill_Panel.TabIndex = 8
        '
        'ChildTBMForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 366)
        Me.Controls.Add(Me.ChildTBMForm_Fill_Panel)
        Me.Controls.Add(Me._UserControlTestForm_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._UserControlTestForm_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._UserControlTestForm_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._UserControlTestForm_Toolbars_Dock_Area_Top)
        Me.Name = "ChildTBMForm"
        Me.Text = "ChildTBMForm"
        CType(Me.UltraToolbarsManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChildTBMForm_Fill_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraToolbarsManager1 As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents ChildTBMForm_Fill_Panel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents _UserControlTestForm_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _UserControlTestForm_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _UserControlTestForm_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _UserControlTestForm_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
End Class
