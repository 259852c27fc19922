<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim OptionSet1 As Infragistics.Win.UltraWinToolbars.OptionSet = New Infragistics.Win.UltraWinToolbars.OptionSet("btnAllUp")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Printer Setup")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim RibbonTab1 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("HomeRibbonTab")
        Dim RibbonGroup1 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("HomeRibbonTab:MySettingsGroup")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Manage My Groups")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("My Preferences")
        Dim RibbonGroup2 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("My Shortcuts")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add New Job")
        Dim RibbonTab2 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("JobsRibbonTab")
        Dim RibbonGroup3 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("JobsRibbonTab:ViewsGroup")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open Jobs")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Jobs Needing Approval")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Unassigned Jobs")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Jobs")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("My Jobs")
        Dim PopupMenuTool1 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Other Views")
        Dim RibbonGroup4 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("JobsRibbonTab:TakeAction")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Approve Selected")
        Dim PopupMenuTool2 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Assign Selected")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Load Full Job")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add New Job")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Export Current View")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email Current View")
        Dim RibbonTab3 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("ClientsRibbonTab")
        Dim RibbonGroup5 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ClientsRibbonTab:ViewsGroup")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Clients")
        Dim RibbonGroup6 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ClientsRibbonTab:TakeAction")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add New Client")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Export Current View")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email Current View")
        Dim RibbonTab4 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("AccountingRibbonTab")
        Dim RibbonGroup7 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("AccountingRibbonTab:ViewsGroup")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open Invoices")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Jobs To Be Invoiced")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Unpaid Statements")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Invoices")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Statements")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Aging")
        Dim RibbonGroup8 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("AccountingRibbonTab:TakeAction")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoice Selected")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Generate Statements")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Share Selected")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Export Current View")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email Current View")
        Dim RibbonTab5 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("SearchRibbonTab")
        Dim RibbonGroup9 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("SearchRibbonTab:NewSearchGroup")
        Dim TextBoxTool1 As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("Search:SearchTerms")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Search:SearchButton")
        Dim RibbonGroup10 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("SearchRibbonTab:SearchInResultsGroup")
        Dim RibbonTab6 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("ReportsRibbonTab")
        Dim RibbonGroup11 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ReportsRibbonTab:ReportsGroup")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permissions")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New Report Wizard")
        Dim RibbonGroup12 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ReportsRibbonTab:ReportSelection")
        Dim PopupControlContainerTool1 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Reports:CategoryFilter")
        Dim PopupControlContainerTool2 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Reports:TypeFilter")
        Dim TextBoxTool2 As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("Reports:NameFilter")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reports:FilterReset")
        Dim RibbonGroup13 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ReportsRibbonTab:ThisReportGroup")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add To Favorites")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Remove From Favorites")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Edit This Report")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:ShowOnScreen")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reports:Print")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:SendByEmail")
        Dim RibbonTab7 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("ViewsRibbonTab")
        Dim RibbonGroup14 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ViewsRibbonTab:ViewsGroup")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permissions")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New View Wizard")
        Dim RibbonGroup15 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ViewsRibbonTab:ViewSelection")
        Dim PopupControlContainerTool3 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Views:CategoryFilter")
        Dim PopupControlContainerTool4 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Views:TypeFilter")
        Dim TextBoxTool3 As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("Views:NameFilter")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Views:FilterReset")
        Dim RibbonGroup16 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ViewsRibbonTab:ThisViewGroup")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add To Favorites")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Remove From Favorites")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Edit This View")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:ShowOnScreen")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:View Export")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:SendByEmail")
        Dim RibbonGroup17 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("ribbonGroup1")
        Dim RibbonTab8 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("CalendarRibbonTab")
        Dim RibbonGroup18 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("CalendarRibbonTab:EditPrintGroup")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Add Entry")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Delete Entry")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Print")
        Dim RibbonGroup19 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("CalendarRibbonTab:CalendarViewGroup")
        Dim ComboBoxTool1 As Infragistics.Win.UltraWinToolbars.ComboBoxTool = New Infragistics.Win.UltraWinToolbars.ComboBoxTool("Calendar:Views")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Today")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Refresh")
        Dim RibbonGroup20 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("CalendarRibbonTab:FiltersGroup")
        Dim PopupControlContainerTool5 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Date")
        Dim PopupControlContainerTool6 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Type")
        Dim PopupControlContainerTool7 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Status")
        Dim PopupControlContainerTool8 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Priority")
        Dim PopupControlContainerTool9 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:AssignedTo")
        Dim RibbonTab9 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("SystemRibbonTab")
        Dim RibbonGroup21 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("SystemRibbonTab:SystemGroup")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("System Settings")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lists")
        Dim RibbonGroup22 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("SystemRibbonTab:AccessControlGroup")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Users")
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Groups")
        Dim btnAppNew As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppNew")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAppSave As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppSave")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAppDelete As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppDelete")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAppPrint As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppPrint")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim miExit As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miExit")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim miPrinterSetup As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("miPrinterSetup")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim MdiWindowListTool1 As Infragistics.Win.UltraWinToolbars.MdiWindowListTool = New Infragistics.Win.UltraWinToolbars.MdiWindowListTool("miWindowList")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAppCustomizeGrid As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppCustomizeGrid")
        Dim btnAppCancelRow As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppCancelRow")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnLiveSupport As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnLiveSupport")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnTraining As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnTraining")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnHelp As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnHelp")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnAbout As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAbout")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim logOut As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("logOut")
        Dim btnBugCatcher As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnBugCatcher")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnBarcode As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnBarcode")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnBackgroundCheck As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnBackgroundCheck")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnShortcutGuide As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnShortcutGuide")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnCustomFields As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCustomFields")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool3 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("PrintPopMenu")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnAppPrint")
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnBarcode")
        Dim btnDefendantAudit As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnDefendantAudit")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnGPSInfo As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnGPSInfo")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ToggleSimple As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("ToggleSimple")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool4 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("btnLinks")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnManageLinks As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnManageLinks")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim WhatsNew As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("WhatsNew")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupMenuTool5 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("menuPrintScreen")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnPrintScreen")
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnSaveScreen")
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCopyScreen")
        Dim btnPrintScreen As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnPrintScreen")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnSaveScreen As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnSaveScreen")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnCopyScreen As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCopyScreen")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnContactUs As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnContactUs")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Online Bonding")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnCellPhoneLocator As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnCellPhoneLocator")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnUserPreferences As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnUserPreferences")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim GoToAssist As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("GoToAssist")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim btnHowToVideos As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("btnHowToVideos")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Printer Setup")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Exit")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Manage My Groups")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("My Preferences")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add To Favorites")
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Remove From Favorites")
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Edit This Report")
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Permissions")
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New Report Wizard")
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Edit This View")
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("New View Wizard")
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim MaskedEditTool1 As Infragistics.Win.UltraWinToolbars.MaskedEditTool = New Infragistics.Win.UltraWinToolbars.MaskedEditTool("Begin Date")
        Dim MaskedEditTool2 As Infragistics.Win.UltraWinToolbars.MaskedEditTool = New Infragistics.Win.UltraWinToolbars.MaskedEditTool("End Date")
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("System Settings")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Add Entry")
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Delete Entry")
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Print")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Refresh")
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ComboBoxTool2 As Infragistics.Win.UltraWinToolbars.ComboBoxTool = New Infragistics.Win.UltraWinToolbars.ComboBoxTool("Calendar:Views")
        Dim ValueList1 As Infragistics.Win.ValueList = New Infragistics.Win.ValueList(0)
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Calendar:Today")
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupControlContainerTool10 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Priority")
        Dim PopupControlContainerTool11 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Date")
        Dim PopupControlContainerTool12 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Status")
        Dim PopupControlContainerTool13 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:AssignedTo")
        Dim TextBoxTool4 As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("Search:SearchTerms")
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Search:SearchButton")
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupControlContainerTool14 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Calendar:Type")
        Dim PopupControlContainerTool15 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Reports:CategoryFilter")
        Dim PopupControlContainerTool16 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Reports:TypeFilter")
        Dim TextBoxTool5 As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("Reports:NameFilter")
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reports:FilterReset")
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:ShowOnScreen")
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:View Export")
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Data:SendByEmail")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim PopupControlContainerTool17 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Views:CategoryFilter")
        Dim PopupControlContainerTool18 As Infragistics.Win.UltraWinToolbars.PopupControlContainerTool = New Infragistics.Win.UltraWinToolbars.PopupControlContainerTool("Views:TypeFilter")
        Dim TextBoxTool6 As Infragistics.Win.UltraWinToolbars.TextBoxTool = New Infragistics.Win.UltraWinToolbars.TextBoxTool("Views:NameFilter")
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Views:FilterReset")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Lists")
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Users")
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Groups")
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Reports:Print")
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Jobs")
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("My Jobs")
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Jobs Coming Due")
        Dim PopupMenuTool6 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Other Views")
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Overdue Jobs")
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("High Priority Jobs")
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Jobs Coming Due")
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Overdue Jobs")
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("High Priority Jobs")
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Customize Views...")
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Approve Selected")
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open Job Center")
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Load Full Job")
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add New Job")
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open Jobs")
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Jobs Needing Approval")
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Clients")
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Add New Client")
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Open Invoices")
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Jobs To Be Invoiced")
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Unpaid Statements")
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Invoices")
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("All Statements")
        Dim ButtonTool114 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Aging")
        Dim ButtonTool115 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Export Current View")
        Dim ButtonTool116 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Invoice Selected")
        Dim ButtonTool117 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Generate Statements")
        Dim ButtonTool118 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Share Selected")
        Dim PopupMenuTool7 As Infragistics.Win.UltraWinToolbars.PopupMenuTool = New Infragistics.Win.UltraWinToolbars.PopupMenuTool("Assign Selected")
        Dim ButtonTool119 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Unassigned Jobs")
        Dim ButtonTool120 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("Email Current View")
        Dim UltraStatusPanel1 As Infragistics.Win.UltraWinStatusBar.UltraStatusPanel = New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel()
        Me.tbrMain = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._Form1_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Form1_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Form1_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._Form1_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraStatusBar1 = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        CType(Me.tbrMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraStatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbrMain
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.Silver
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.FontData.Name = "Arial"
        Me.tbrMain.Appearance = Appearance1
        Me.tbrMain.DesignerFlags = 1
        Appearance2.BackColor = System.Drawing.Color.Silver
        Appearance2.BackColor2 = System.Drawing.Color.White
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.tbrMain.DockAreaAppearance = Appearance2
        Appearance3.BackColor = System.Drawing.Color.Silver
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.tbrMain.DockAreaVerticalAppearance = Appearance3
        Me.tbrMain.DockWithinContainer = Me
        Me.tbrMain.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.tbrMain.LockToolbars = True
        Appearance4.FontData.Name = "Arial"
        Me.tbrMain.MenuSettings.Appearance = Appearance4
        Me.tbrMain.Office2007UICompatibility = False
        Me.tbrMain.OptionSets.Add(OptionSet1)
        Me.tbrMain.Ribbon.AllowAutoHide = Infragistics.Win.DefaultableBoolean.[False]
        Me.tbrMain.Ribbon.ApplicationMenu2010.NavigationMenu.NonInheritedTools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2})
        Me.tbrMain.Ribbon.Caption = ""
        Me.tbrMain.Ribbon.FileMenuStyle = Infragistics.Win.UltraWinToolbars.FileMenuStyle.ApplicationMenu2010
        Me.tbrMain.Ribbon.GroupSettings.CanCollapse = Infragistics.Win.DefaultableBoolean.[True]
        RibbonTab1.Caption = "Home"
        RibbonGroup1.Caption = "My Settings"
        ButtonTool3.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool4.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool3, ButtonTool4})
        RibbonGroup2.Caption = "My Shortcuts"
        ButtonTool5.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool5})
        RibbonTab1.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup1, RibbonGroup2})
        RibbonTab2.Caption = "Jobs"
        RibbonGroup3.Caption = "Views"
        ButtonTool6.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool7.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool8.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool9.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool10.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        PopupMenuTool1.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, PopupMenuTool1})
        RibbonGroup4.Caption = "Take Action"
        ButtonTool11.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        PopupMenuTool2.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool12.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool13.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool14.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool15.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool11, PopupMenuTool2, ButtonTool12, ButtonTool13, ButtonTool14, ButtonTool15})
        RibbonTab2.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup3, RibbonGroup4})
        RibbonTab3.Caption = "Clients"
        RibbonGroup5.Caption = "Views"
        ButtonTool16.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool16})
        RibbonGroup6.Caption = "Take Action"
        ButtonTool17.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool18.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool19.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup6.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool17, ButtonTool18, ButtonTool19})
        RibbonTab3.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup5, RibbonGroup6})
        RibbonTab4.Caption = "Accounting"
        RibbonGroup7.Caption = "Views"
        ButtonTool20.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool21.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool22.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool23.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool24.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool25.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25})
        RibbonGroup8.Caption = "Take Action"
        ButtonTool26.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool27.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool28.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool29.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool30.InstanceProps.MinimumSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30})
        RibbonTab4.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup7, RibbonGroup8})
        RibbonTab5.Caption = "Search"
        RibbonGroup9.Caption = "New Search"
        Appearance5.FontData.Name = "helvetica"
        Appearance5.FontData.SizeInPoints = 14.0!
        TextBoxTool1.InstanceProps.AppearancesLarge.AppearanceOnRibbonGroup = Appearance5
        Appearance6.FontData.Name = "helvetica"
        Appearance6.FontData.SizeInPoints = 14.0!
        TextBoxTool1.InstanceProps.AppearancesSmall.AppearanceOnRibbonGroup = Appearance6
        TextBoxTool1.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        TextBoxTool1.InstanceProps.Width = 399
        ButtonTool31.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {TextBoxTool1, ButtonTool31})
        RibbonGroup10.Caption = "Search In Results"
        RibbonTab5.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup9, RibbonGroup10})
        RibbonTab6.Caption = "Reports"
        RibbonGroup11.Caption = "Reports"
        RibbonGroup11.MergeOrder = 1
        ButtonTool32.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool33.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup11.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool32, ButtonTool33})
        RibbonGroup12.Caption = "Report List Filters"
        ButtonTool34.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup12.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupControlContainerTool1, PopupControlContainerTool2, TextBoxTool2, ButtonTool34})
        RibbonGroup13.Caption = "Selected Report"
        ButtonTool35.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool36.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool37.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool38.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool39.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool40.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup13.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40})
        RibbonTab6.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup11, RibbonGroup12, RibbonGroup13})
        RibbonTab7.Caption = "Export"
        RibbonGroup14.Caption = "Views"
        RibbonGroup14.MergeOrder = 1
        ButtonTool41.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool42.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup14.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool41, ButtonTool42})
        RibbonGroup15.Caption = "View List Filters"
        ButtonTool43.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup15.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupControlContainerTool3, PopupControlContainerTool4, TextBoxTool3, ButtonTool43})
        RibbonGroup16.Caption = "This View"
        ButtonTool44.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool45.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool46.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool47.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool48.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool49.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup16.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool44, ButtonTool45, ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49})
        RibbonGroup17.Caption = "ribbonGroup1"
        RibbonTab7.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup14, RibbonGroup15, RibbonGroup16, RibbonGroup17})
        RibbonTab8.Caption = "Calendar"
        RibbonGroup18.Caption = "Edit/Print"
        RibbonGroup18.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool50, ButtonTool51, ButtonTool52})
        RibbonGroup19.Caption = "Calendar View"
        RibbonGroup19.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ComboBoxTool1, ButtonTool53, ButtonTool54})
        RibbonGroup20.Caption = "Filters"
        RibbonGroup20.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {PopupControlContainerTool5, PopupControlContainerTool6, PopupControlContainerTool7, PopupControlContainerTool8, PopupControlContainerTool9})
        RibbonTab8.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup18, RibbonGroup19, RibbonGroup20})
        RibbonTab9.Caption = "System"
        RibbonGroup21.Caption = "System"
        ButtonTool55.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool56.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup21.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool55, ButtonTool56})
        RibbonGroup22.Caption = "Access Control"
        ButtonTool57.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool58.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup22.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool57, ButtonTool58})
        RibbonTab9.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup21, RibbonGroup22})
        Me.tbrMain.Ribbon.NonInheritedRibbonTabs.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonTab() {RibbonTab1, RibbonTab2, RibbonTab3, RibbonTab4, RibbonTab5, RibbonTab6, RibbonTab7, RibbonTab8, RibbonTab9})
        Me.tbrMain.Ribbon.QuickAccessToolbar.Visible = False
        Me.tbrMain.Ribbon.Visible = True
        Me.tbrMain.RuntimeCustomizationOptions = Infragistics.Win.UltraWinToolbars.RuntimeCustomizationOptions.None
        Me.tbrMain.ShowFullMenusDelay = 500
        Me.tbrMain.ShowQuickCustomizeButton = False
        Me.tbrMain.Style = Infragistics.Win.UltraWinToolbars.ToolbarStyle.Office2013
        Me.tbrMain.ToolbarSettings.AllowCustomize = Infragistics.Win.DefaultableBoolean.[False]
        Me.tbrMain.ToolbarSettings.AllowHiding = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        btnAppNew.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        btnAppNew.SharedPropsInternal.AppearancesSmall.Appearance = Appearance8
        btnAppNew.SharedPropsInternal.Caption = "New"
        btnAppNew.SharedPropsInternal.Category = "Application Menu Items"
        btnAppNew.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        btnAppSave.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        btnAppSave.SharedPropsInternal.AppearancesSmall.Appearance = Appearance10
        btnAppSave.SharedPropsInternal.Caption = "Save"
        btnAppSave.SharedPropsInternal.Category = "Application Menu Items"
        btnAppSave.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        btnAppSave.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        btnAppDelete.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        btnAppDelete.SharedPropsInternal.AppearancesSmall.Appearance = Appearance12
        btnAppDelete.SharedPropsInternal.Caption = "Delete"
        btnAppDelete.SharedPropsInternal.Category = "Application Menu Items"
        btnAppDelete.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        btnAppPrint.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        btnAppPrint.SharedPropsInternal.AppearancesSmall.Appearance = Appearance14
        btnAppPrint.SharedPropsInternal.Caption = "Print"
        btnAppPrint.SharedPropsInternal.Category = "Application Menu Items"
        btnAppPrint.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        btnAppPrint.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        miExit.SharedPropsInternal.AppearancesSmall.Appearance = Appearance15
        miExit.SharedPropsInternal.Caption = "E&xit"
        miExit.SharedPropsInternal.Category = "Main Menu Items"
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        miPrinterSetup.SharedPropsInternal.AppearancesSmall.Appearance = Appearance16
        miPrinterSetup.SharedPropsInternal.Caption = "&Printer Setup"
        miPrinterSetup.SharedPropsInternal.Category = "Main Menu Items"
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.None
        MdiWindowListTool1.SharedPropsInternal.AppearancesSmall.Appearance = Appearance17
        MdiWindowListTool1.SharedPropsInternal.Caption = "miWindowList"
        MdiWindowListTool1.SharedPropsInternal.Category = "Main Menu Items"
        btnAppCustomizeGrid.SharedPropsInternal.Caption = "Customize..."
        btnAppCustomizeGrid.SharedPropsInternal.Category = "Application Menu Items"
        btnAppCustomizeGrid.SharedPropsInternal.CustomizerCaption = "Customize grid"
        btnAppCustomizeGrid.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        btnAppCancelRow.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        btnAppCancelRow.SharedPropsInternal.AppearancesSmall.Appearance = Appearance19
        btnAppCancelRow.SharedPropsInternal.Caption = "Undo"
        btnAppCancelRow.SharedPropsInternal.Category = "Application Menu Items"
        btnAppCancelRow.SharedPropsInternal.CustomizerCaption = "Cancel"
        btnAppCancelRow.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        btnLiveSupport.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        btnLiveSupport.SharedPropsInternal.AppearancesSmall.Appearance = Appearance21
        btnLiveSupport.SharedPropsInternal.Caption = "Li&ve Support"
        btnLiveSupport.SharedPropsInternal.Category = "Application Menu Items"
        btnLiveSupport.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        btnLiveSupport.SharedPropsInternal.Visible = False
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        btnTraining.SharedPropsInternal.AppearancesLarge.Appearance = Appearance22
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        btnTraining.SharedPropsInternal.AppearancesSmall.Appearance = Appearance23
        btnTraining.SharedPropsInternal.Caption = "&Training"
        btnTraining.SharedPropsInternal.Category = "Application Menu Items"
        btnTraining.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        btnTraining.SharedPropsInternal.Visible = False
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        btnHelp.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        btnHelp.SharedPropsInternal.AppearancesSmall.Appearance = Appearance25
        btnHelp.SharedPropsInternal.Caption = "&Help Contents..."
        btnHelp.SharedPropsInternal.Category = "Main Menu Items"
        btnHelp.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        btnHelp.SharedPropsInternal.Enabled = False
        btnHelp.SharedPropsInternal.Visible = False
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        btnAbout.SharedPropsInternal.AppearancesSmall.Appearance = Appearance26
        btnAbout.SharedPropsInternal.Caption = "About..."
        btnAbout.SharedPropsInternal.Category = "Main Menu Items"
        logOut.SharedPropsInternal.Caption = "Log out"
        logOut.SharedPropsInternal.Category = "Main Menu Items"
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        btnBugCatcher.SharedPropsInternal.AppearancesSmall.Appearance = Appearance27
        btnBugCatcher.SharedPropsInternal.Caption = "da&Bug"
        btnBugCatcher.SharedPropsInternal.Category = "Main Menu Items"
        btnBugCatcher.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageOnlyOnToolbars
        btnBugCatcher.SharedPropsInternal.Shortcut = System.Windows.Forms.Shortcut.CtrlB
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        btnBarcode.SharedPropsInternal.AppearancesSmall.Appearance = Appearance28
        btnBarcode.SharedPropsInternal.Caption = "Barcode"
        btnBarcode.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        btnBackgroundCheck.SharedPropsInternal.AppearancesSmall.Appearance = Appearance29
        btnBackgroundCheck.SharedPropsInternal.Caption = "Background/DataMart"
        btnBackgroundCheck.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        btnShortcutGuide.SharedPropsInternal.AppearancesSmall.Appearance = Appearance30
        btnShortcutGuide.SharedPropsInternal.Caption = "Shortcut Guide"
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        btnCustomFields.SharedPropsInternal.AppearancesSmall.Appearance = Appearance31
        btnCustomFields.SharedPropsInternal.Caption = "Custom Fields"
        btnCustomFields.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        PopupMenuTool3.Settings.ToolDisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        PopupMenuTool3.SharedPropsInternal.AppearancesSmall.Appearance = Appearance32
        PopupMenuTool3.SharedPropsInternal.Caption = "Things To Print"
        PopupMenuTool3.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.ImageAndText
        PopupMenuTool3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool59, ButtonTool60})
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        btnDefendantAudit.SharedPropsInternal.AppearancesSmall.Appearance = Appearance33
        btnDefendantAudit.SharedPropsInternal.Caption = "Audit History"
        btnDefendantAudit.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        btnGPSInfo.SharedPropsInternal.AppearancesSmall.Appearance = Appearance34
        btnGPSInfo.SharedPropsInternal.Caption = "GPS Info"
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.None
        ToggleSimple.SharedPropsInternal.AppearancesSmall.Appearance = Appearance35
        ToggleSimple.SharedPropsInternal.Caption = "Show/Hide Simple Workflow"
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.None
        PopupMenuTool4.InstanceProps.AppearancesSmall.Appearance = Appearance36
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.None
        PopupMenuTool4.SharedPropsInternal.AppearancesSmall.Appearance = Appearance37
        PopupMenuTool4.SharedPropsInternal.Caption = "Links"
        PopupMenuTool4.SharedPropsInternal.Category = "Main Menu Items"
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.None
        btnManageLinks.SharedPropsInternal.AppearancesSmall.Appearance = Appearance38
        btnManageLinks.SharedPropsInternal.Caption = "Manage Links"
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.None
        WhatsNew.SharedPropsInternal.AppearancesSmall.Appearance = Appearance39
        WhatsNew.SharedPropsInternal.Caption = "What's New at Lornefen"
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.None
        PopupMenuTool5.Settings.ToolAppearance = Appearance40
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance41.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        PopupMenuTool5.SharedPropsInternal.AppearancesSmall.Appearance = Appearance41
        PopupMenuTool5.SharedPropsInternal.Caption = "Print Screen"
        PopupMenuTool5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool61, ButtonTool62, ButtonTool63})
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        btnPrintScreen.SharedPropsInternal.AppearancesSmall.Appearance = Appearance42
        btnPrintScreen.SharedPropsInternal.Caption = "Send to Printer"
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance43.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        btnSaveScreen.SharedPropsInternal.AppearancesSmall.Appearance = Appearance43
        btnSaveScreen.SharedPropsInternal.Caption = "Save to File"
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        btnCopyScreen.SharedPropsInternal.AppearancesSmall.Appearance = Appearance44
        btnCopyScreen.SharedPropsInternal.Caption = "Copy to Clipboard"
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        btnContactUs.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        btnContactUs.SharedPropsInternal.AppearancesSmall.Appearance = Appearance46
        btnContactUs.SharedPropsInternal.Caption = "Contact Us..."
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.None
        ButtonTool64.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance48.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool64.SharedPropsInternal.AppearancesSmall.Appearance = Appearance48
        ButtonTool64.SharedPropsInternal.Caption = "Online Bonding"
        Appearance49.BackColor = System.Drawing.Color.White
        Appearance49.BackColor2 = System.Drawing.Color.White
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.None
        btnCellPhoneLocator.SharedPropsInternal.AppearancesSmall.Appearance = Appearance49
        btnCellPhoneLocator.SharedPropsInternal.Caption = "Cell Phone Locator"
        Appearance50.BackColor = System.Drawing.Color.White
        Appearance50.BackColor2 = System.Drawing.Color.White
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        btnUserPreferences.SharedPropsInternal.AppearancesSmall.Appearance = Appearance50
        btnUserPreferences.SharedPropsInternal.Caption = "Preferences"
        btnUserPreferences.SharedPropsInternal.DisplayStyle = Infragistics.Win.UltraWinToolbars.ToolDisplayStyle.TextOnlyAlways
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        GoToAssist.SharedPropsInternal.AppearancesSmall.Appearance = Appearance51
        GoToAssist.SharedPropsInternal.Caption = "GoToAssist Code"
        GoToAssist.Text = "Enter Code Here"
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance52.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        btnHowToVideos.SharedPropsInternal.AppearancesSmall.Appearance = Appearance52
        btnHowToVideos.SharedPropsInternal.Caption = "How-To Videos"
        Appearance53.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        ButtonTool65.SharedPropsInternal.AppearancesLarge.Appearance = Appearance53
        Appearance54.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        ButtonTool65.SharedPropsInternal.AppearancesSmall.Appearance = Appearance54
        ButtonTool65.SharedPropsInternal.Caption = "Printer Setup"
        Appearance55.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        ButtonTool66.SharedPropsInternal.AppearancesLarge.Appearance = Appearance55
        Appearance56.Image = CType(resources.GetObject("Appearance56.Image"), Object)
        ButtonTool66.SharedPropsInternal.AppearancesSmall.Appearance = Appearance56
        ButtonTool66.SharedPropsInternal.Caption = "Exit"
        Appearance57.Image = CType(resources.GetObject("Appearance57.Image"), Object)
        ButtonTool67.SharedPropsInternal.AppearancesSmall.AppearanceOnRibbonGroup = Appearance57
        ButtonTool67.SharedPropsInternal.Caption = "Manage My Groups"
        Appearance58.Image = CType(resources.GetObject("Appearance58.Image"), Object)
        ButtonTool68.SharedPropsInternal.AppearancesLarge.AppearanceOnRibbonGroup = Appearance58
        ButtonTool68.SharedPropsInternal.Caption = "My Preferences"
        Appearance59.Image = CType(resources.GetObject("Appearance59.Image"), Object)
        ButtonTool69.SharedPropsInternal.AppearancesLarge.Appearance = Appearance59
        ButtonTool69.SharedPropsInternal.Caption = "Add To My Favorites"
        Appearance60.Image = CType(resources.GetObject("Appearance60.Image"), Object)
        ButtonTool70.SharedPropsInternal.AppearancesLarge.Appearance = Appearance60
        ButtonTool70.SharedPropsInternal.Caption = "Remove From My Favorites"
        Appearance61.Image = CType(resources.GetObject("Appearance61.Image"), Object)
        ButtonTool71.SharedPropsInternal.AppearancesLarge.Appearance = Appearance61
        ButtonTool71.SharedPropsInternal.Caption = "Edit This Report"
        Appearance62.Image = CType(resources.GetObject("Appearance62.Image"), Object)
        ButtonTool72.SharedPropsInternal.AppearancesLarge.Appearance = Appearance62
        ButtonTool72.SharedPropsInternal.Caption = "Permissions"
        Appearance63.Image = CType(resources.GetObject("Appearance63.Image"), Object)
        ButtonTool73.SharedPropsInternal.AppearancesLarge.Appearance = Appearance63
        ButtonTool73.SharedPropsInternal.Caption = "New Report Wizard"
        Appearance64.Image = CType(resources.GetObject("Appearance64.Image"), Object)
        ButtonTool74.SharedPropsInternal.AppearancesLarge.Appearance = Appearance64
        ButtonTool74.SharedPropsInternal.Caption = "Edit This View"
        Appearance65.Image = CType(resources.GetObject("Appearance65.Image"), Object)
        ButtonTool75.SharedPropsInternal.AppearancesLarge.Appearance = Appearance65
        ButtonTool75.SharedPropsInternal.Caption = "New View Wizard"
        MaskedEditTool1.MaskInput = "{LOC}mm/dd/yyyy"
        MaskedEditTool1.SharedPropsInternal.Caption = "Begin Date"
        MaskedEditTool2.MaskInput = "{LOC}mm/dd/yyyy"
        MaskedEditTool2.SharedPropsInternal.Caption = "End Date"
        Appearance66.Image = CType(resources.GetObject("Appearance66.Image"), Object)
        ButtonTool76.SharedPropsInternal.AppearancesLarge.Appearance = Appearance66
        ButtonTool76.SharedPropsInternal.Caption = "System Settings"
        Appearance67.Image = CType(resources.GetObject("Appearance67.Image"), Object)
        ButtonTool77.SharedPropsInternal.AppearancesSmall.Appearance = Appearance67
        ButtonTool77.SharedPropsInternal.Caption = "Add Entry"
        Appearance68.Image = CType(resources.GetObject("Appearance68.Image"), Object)
        ButtonTool78.SharedPropsInternal.AppearancesSmall.Appearance = Appearance68
        ButtonTool78.SharedPropsInternal.Caption = "Delete Selected"
        Appearance69.Image = CType(resources.GetObject("Appearance69.Image"), Object)
        ButtonTool79.SharedPropsInternal.AppearancesSmall.Appearance = Appearance69
        ButtonTool79.SharedPropsInternal.Caption = "Print"
        Appearance70.Image = CType(resources.GetObject("Appearance70.Image"), Object)
        ButtonTool80.SharedPropsInternal.AppearancesSmall.Appearance = Appearance70
        ButtonTool80.SharedPropsInternal.Caption = "Refresh"
        ComboBoxTool2.SharedPropsInternal.Caption = "View"
        ValueList1.DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayTextAndPicture
        Appearance71.Image = CType(resources.GetObject("Appearance71.Image"), Object)
        ValueListItem1.Appearance = Appearance71
        ValueListItem1.DataValue = "1Day"
        ValueListItem1.DisplayText = "1 Day"
        Appearance72.Image = CType(resources.GetObject("Appearance72.Image"), Object)
        ValueListItem2.Appearance = Appearance72
        ValueListItem2.DataValue = "WorkWeek"
        ValueListItem2.DisplayText = "Work Week"
        Appearance73.Image = CType(resources.GetObject("Appearance73.Image"), Object)
        ValueListItem3.Appearance = Appearance73
        ValueListItem3.DataValue = "Week"
        ValueListItem3.DisplayText = "Week"
        Appearance74.Image = CType(resources.GetObject("Appearance74.Image"), Object)
        ValueListItem4.Appearance = Appearance74
        ValueListItem4.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem4.DataValue = "Month"
        ValueListItem4.DisplayText = "Month"
        Appearance75.Image = CType(resources.GetObject("Appearance75.Image"), Object)
        ValueListItem5.Appearance = Appearance75
        ValueListItem5.DataValue = "List"
        ValueListItem5.DisplayText = "List"
        ValueList1.ValueListItems.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5})
        ComboBoxTool2.ValueList = ValueList1
        Appearance76.Image = CType(resources.GetObject("Appearance76.Image"), Object)
        ButtonTool81.SharedPropsInternal.AppearancesSmall.Appearance = Appearance76
        ButtonTool81.SharedPropsInternal.Caption = "Today"
        PopupControlContainerTool10.SharedPropsInternal.Caption = "Priority"
        PopupControlContainerTool11.SharedPropsInternal.Caption = "Date"
        PopupControlContainerTool12.SharedPropsInternal.Caption = "Status"
        PopupControlContainerTool13.SharedPropsInternal.Caption = "Assigned To"
        Appearance77.FontData.Name = "helvetica"
        Appearance77.FontData.SizeInPoints = 14.0!
        TextBoxTool4.SharedPropsInternal.AppearancesLarge.Appearance = Appearance77
        Appearance78.FontData.Name = "helvetica"
        Appearance78.FontData.SizeInPoints = 14.0!
        TextBoxTool4.SharedPropsInternal.AppearancesLarge.AppearanceOnRibbonGroup = Appearance78
        Appearance79.FontData.Name = "helvetica"
        Appearance79.FontData.SizeInPoints = 14.0!
        TextBoxTool4.SharedPropsInternal.AppearancesSmall.Appearance = Appearance79
        Appearance80.FontData.Name = "helvetica"
        Appearance80.FontData.SizeInPoints = 14.0!
        TextBoxTool4.SharedPropsInternal.AppearancesSmall.AppearanceOnRibbonGroup = Appearance80
        TextBoxTool4.SharedPropsInternal.Width = 250
        Appearance81.Image = CType(resources.GetObject("Appearance81.Image"), Object)
        ButtonTool82.SharedPropsInternal.AppearancesLarge.Appearance = Appearance81
        ButtonTool82.SharedPropsInternal.Caption = "Search!"
        PopupControlContainerTool14.SharedPropsInternal.Caption = "Type"
        PopupControlContainerTool15.SharedPropsInternal.Caption = "Category"
        PopupControlContainerTool16.SharedPropsInternal.Caption = "Type"
        TextBoxTool5.SharedPropsInternal.Caption = "Name"
        Appearance82.Image = CType(resources.GetObject("Appearance82.Image"), Object)
        ButtonTool83.SharedPropsInternal.AppearancesLarge.Appearance = Appearance82
        ButtonTool83.SharedPropsInternal.Caption = "Reset"
        Appearance83.Image = CType(resources.GetObject("Appearance83.Image"), Object)
        ButtonTool84.SharedPropsInternal.AppearancesLarge.Appearance = Appearance83
        ButtonTool84.SharedPropsInternal.Caption = "On Screen"
        ButtonTool85.SharedPropsInternal.Caption = "To Excel"
        Appearance84.Image = CType(resources.GetObject("Appearance84.Image"), Object)
        ButtonTool86.SharedPropsInternal.AppearancesLarge.Appearance = Appearance84
        ButtonTool86.SharedPropsInternal.Caption = "To Email"
        PopupControlContainerTool17.SharedPropsInternal.Caption = "Category"
        PopupControlContainerTool18.SharedPropsInternal.Caption = "Type"
        TextBoxTool6.SharedPropsInternal.Caption = "Name"
        Appearance85.Image = CType(resources.GetObject("Appearance85.Image"), Object)
        ButtonTool87.SharedPropsInternal.AppearancesLarge.Appearance = Appearance85
        ButtonTool87.SharedPropsInternal.Caption = "Reset"
        Appearance86.Image = CType(resources.GetObject("Appearance86.Image"), Object)
        ButtonTool88.SharedPropsInternal.AppearancesLarge.Appearance = Appearance86
        ButtonTool88.SharedPropsInternal.Caption = "Lists"
        Appearance87.Image = CType(resources.GetObject("Appearance87.Image"), Object)
        ButtonTool89.SharedPropsInternal.AppearancesLarge.Appearance = Appearance87
        ButtonTool89.SharedPropsInternal.Caption = "Users"
        Appearance88.Image = CType(resources.GetObject("Appearance88.Image"), Object)
        ButtonTool90.SharedPropsInternal.AppearancesLarge.Appearance = Appearance88
        ButtonTool90.SharedPropsInternal.Caption = "Groups"
        Appearance89.Image = CType(resources.GetObject("Appearance89.Image"), Object)
        ButtonTool91.SharedPropsInternal.AppearancesLarge.Appearance = Appearance89
        ButtonTool91.SharedPropsInternal.Caption = "To Printer"
        ButtonTool92.SharedPropsInternal.Caption = "All Jobs"
        ButtonTool93.SharedPropsInternal.Caption = "My Jobs"
        ButtonTool94.SharedPropsInternal.Caption = "Jobs Coming Due"
        PopupMenuTool6.SharedPropsInternal.Caption = "Other Views"
        PopupMenuTool6.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool95, ButtonTool96, ButtonTool97})
        ButtonTool98.SharedPropsInternal.Caption = "Overdue Jobs"
        ButtonTool99.SharedPropsInternal.Caption = "High Priority Jobs"
        ButtonTool100.SharedPropsInternal.Caption = "Customize Views..."
        ButtonTool101.SharedPropsInternal.Caption = "Approve Selected"
        ButtonTool102.SharedPropsInternal.Caption = "Open Job Center"
        ButtonTool103.SharedPropsInternal.Caption = "Edit Job"
        ButtonTool104.SharedPropsInternal.Caption = "Add New Job"
        ButtonTool105.SharedPropsInternal.Caption = "Open Jobs"
        ButtonTool106.SharedPropsInternal.Caption = "Jobs Needing Approval"
        ButtonTool107.SharedPropsInternal.Caption = "All Clients"
        ButtonTool108.SharedPropsInternal.Caption = "Add New Client"
        ButtonTool109.SharedPropsInternal.Caption = "Open Invoices"
        ButtonTool110.SharedPropsInternal.Caption = "Jobs To Be Invoiced"
        ButtonTool111.SharedPropsInternal.Caption = "Unpaid Statements"
        ButtonTool112.SharedPropsInternal.Caption = "All Invoices"
        ButtonTool113.SharedPropsInternal.Caption = "All Statements"
        ButtonTool114.SharedPropsInternal.Caption = "Aging"
        ButtonTool115.SharedPropsInternal.Caption = "Export Current View"
        ButtonTool116.SharedPropsInternal.Caption = "Invoice Selected"
        ButtonTool117.SharedPropsInternal.Caption = "Generate Statements"
        ButtonTool118.SharedPropsInternal.Caption = "Share Selected"
        PopupMenuTool7.SharedPropsInternal.Caption = "Assign Selected"
        ButtonTool119.SharedPropsInternal.Caption = "Unassigned Jobs"
        ButtonTool120.SharedPropsInternal.Caption = "Email Current View"
        Me.tbrMain.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {btnAppNew, btnAppSave, btnAppDelete, btnAppPrint, miExit, miPrinterSetup, MdiWindowListTool1, btnAppCustomizeGrid, btnAppCancelRow, btnLiveSupport, btnTraining, btnHelp, btnAbout, logOut, btnBugCatcher, btnBarcode, btnBackgroundCheck, btnShortcutGuide, btnCustomFields, PopupMenuTool3, btnDefendantAudit, btnGPSInfo, ToggleSimple, PopupMenuTool4, btnManageLinks, WhatsNew, PopupMenuTool5, btnPrintScreen, btnSaveScreen, btnCopyScreen, btnContactUs, ButtonTool64, btnCellPhoneLocator, btnUserPreferences, GoToAssist, btnHowToVideos, ButtonTool65, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, MaskedEditTool1, MaskedEditTool2, ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ComboBoxTool2, ButtonTool81, PopupControlContainerTool10, PopupControlContainerTool11, PopupControlContainerTool12, PopupControlContainerTool13, TextBoxTool4, ButtonTool82, PopupControlContainerTool14, PopupControlContainerTool15, PopupControlContainerTool16, TextBoxTool5, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, PopupControlContainerTool17, PopupControlContainerTool18, TextBoxTool6, ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, PopupMenuTool6, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113, ButtonTool114, ButtonTool115, ButtonTool116, ButtonTool117, ButtonTool118, PopupMenuTool7, ButtonTool119, ButtonTool120})
        Me.tbrMain.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        '_Form1_Toolbars_Dock_Area_Top
        '
        Me._Form1_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Form1_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.Silver
        Me._Form1_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._Form1_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Form1_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Form1_Toolbars_Dock_Area_Top.Name = "_Form1_Toolbars_Dock_Area_Top"
        Me._Form1_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(766, 194)
        Me._Form1_Toolbars_Dock_Area_Top.ToolbarsManager = Me.tbrMain
        '
        '_Form1_Toolbars_Dock_Area_Bottom
        '
        Me._Form1_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Form1_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.Silver
        Me._Form1_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._Form1_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Form1_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 441)
        Me._Form1_Toolbars_Dock_Area_Bottom.Name = "_Form1_Toolbars_Dock_Area_Bottom"
        Me._Form1_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(766, 0)
        Me._Form1_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.tbrMain
        '
        '_Form1_Toolbars_Dock_Area_Left
        '
        Me._Form1_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Form1_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.Silver
        Me._Form1_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._Form1_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Form1_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 1
        Me._Form1_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 194)
        Me._Form1_Toolbars_Dock_Area_Left.Name = "_Form1_Toolbars_Dock_Area_Left"
        Me._Form1_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(1, 247)
        Me._Form1_Toolbars_Dock_Area_Left.ToolbarsManager = Me.tbrMain
        '
        '_Form1_Toolbars_Dock_Area_Right
        '
        Me._Form1_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Form1_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.Silver
        Me._Form1_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._Form1_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Form1_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 1
        Me._Form1_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(765, 194)
        Me._Form1_Toolbars_Dock_Area_Right.Name = "_Form1_Toolbars_Dock_Area_Right"
        Me._Form1_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(1, 247)
        Me._Form1_Toolbars_Dock_Area_Right.ToolbarsManager = Me.tbrMain
        '
        'UltraStatusBar1
        '
        Me.UltraStatusBar1.Location = New System.Drawing.Point(0, 441)
        Me.UltraStatusBar1.Name = "UltraStatusBar1"
        UltraStatusPanel1.Style = Infragistics.Win.UltraWinStatusBar.PanelStyle.ControlContainer
        Me.UltraStatusBar1.Panels.AddRange(New Infragistics.Win.UltraWinStatusBar.UltraStatusPanel() {UltraStatusPanel1})
        Me.UltraStatusBar1.Size = New System.Drawing.Size(766, 23)
        Me.UltraStatusBar1.TabIndex = 13
        Me.UltraStatusBar1.Text = "UltraStatusBar1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 464)
        Me.Controls.Add(Me._Form1_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._Form1_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._Form1_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me.UltraStatusBar1)
        Me.Controls.Add(Me._Form1_Toolbars_Dock_Area_Top)
        Me.IsMdiContainer = True
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.tbrMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraStatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbrMain As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _Form1_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Form1_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Form1_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _Form1_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraStatusBar1 As Infragistics.Win.UltraWinStatusBar.UltraStatusBar

End Class
