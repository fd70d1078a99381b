Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompaniesListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GeneralJournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewJournalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChartOfAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalancesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToUseGarviTecOnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountReconcilationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountStatementToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfitLossSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JournalBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountStatementToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BalanceSheetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrialBalanceToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSuportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToSupportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitOurWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckLastVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_company = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CompaniesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet1 = New garviTec.baseDataSet1()
        Me.CompaniesTableAdapter = New garviTec.baseDataSet1TableAdapters.companiesTableAdapter()
        Me.CheckBox_rtol = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_account_statement = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button_chartOfAccounts = New System.Windows.Forms.Button()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button_checkUpdate = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.MenuStrip.SuspendLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompaniesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.GeneralJournalToolStripMenuItem, Me.ChartOfAccountsToolStripMenuItem, Me.AccountsReportToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ExitToolStripMenuItem1})
        Me.MenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.ShowItemToolTips = True
        Me.MenuStrip.Size = New System.Drawing.Size(1038, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CompaniesListToolStripMenuItem, Me.EditCompanyToolStripMenuItem, Me.OpenCompanyToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CompaniesListToolStripMenuItem
        '
        Me.CompaniesListToolStripMenuItem.Name = "CompaniesListToolStripMenuItem"
        Me.CompaniesListToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CompaniesListToolStripMenuItem.Text = "New Company"
        '
        'EditCompanyToolStripMenuItem
        '
        Me.EditCompanyToolStripMenuItem.Name = "EditCompanyToolStripMenuItem"
        Me.EditCompanyToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.EditCompanyToolStripMenuItem.Text = "Edit Company"
        '
        'OpenCompanyToolStripMenuItem
        '
        Me.OpenCompanyToolStripMenuItem.Name = "OpenCompanyToolStripMenuItem"
        Me.OpenCompanyToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.OpenCompanyToolStripMenuItem.Text = "Open Company"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(155, 6)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(155, 6)
        '
        'GeneralJournalToolStripMenuItem
        '
        Me.GeneralJournalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewJournalEntryToolStripMenuItem, Me.LToolStripMenuItem})
        Me.GeneralJournalToolStripMenuItem.Name = "GeneralJournalToolStripMenuItem"
        Me.GeneralJournalToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.GeneralJournalToolStripMenuItem.Text = "General Journal"
        '
        'NewJournalEntryToolStripMenuItem
        '
        Me.NewJournalEntryToolStripMenuItem.Name = "NewJournalEntryToolStripMenuItem"
        Me.NewJournalEntryToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.NewJournalEntryToolStripMenuItem.Text = "New Journal entry"
        '
        'LToolStripMenuItem
        '
        Me.LToolStripMenuItem.Name = "LToolStripMenuItem"
        Me.LToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.LToolStripMenuItem.Text = "Journals list"
        '
        'ChartOfAccountsToolStripMenuItem
        '
        Me.ChartOfAccountsToolStripMenuItem.Name = "ChartOfAccountsToolStripMenuItem"
        Me.ChartOfAccountsToolStripMenuItem.Size = New System.Drawing.Size(113, 20)
        Me.ChartOfAccountsToolStripMenuItem.Text = "Chart of accounts"
        '
        'AccountsReportToolStripMenuItem
        '
        Me.AccountsReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrialBalancesToolStripMenuItem, Me.AccountsStatementToolStripMenuItem})
        Me.AccountsReportToolStripMenuItem.Image = CType(resources.GetObject("AccountsReportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccountsReportToolStripMenuItem.Name = "AccountsReportToolStripMenuItem"
        Me.AccountsReportToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.AccountsReportToolStripMenuItem.Text = "Reports"
        '
        'TrialBalancesToolStripMenuItem
        '
        Me.TrialBalancesToolStripMenuItem.Name = "TrialBalancesToolStripMenuItem"
        Me.TrialBalancesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TrialBalancesToolStripMenuItem.Text = "Trial Balances"
        '
        'AccountsStatementToolStripMenuItem
        '
        Me.AccountsStatementToolStripMenuItem.Name = "AccountsStatementToolStripMenuItem"
        Me.AccountsStatementToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AccountsStatementToolStripMenuItem.Text = "Accounts statement"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToUseGarviTecOnlineHelpToolStripMenuItem, Me.ToolStripMenuItem3, Me.AboutToolStripMenuItem, Me.DownloadUpdateToolStripMenuItem, Me.RegisterToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowToUseGarviTecOnlineHelpToolStripMenuItem
        '
        Me.HowToUseGarviTecOnlineHelpToolStripMenuItem.Name = "HowToUseGarviTecOnlineHelpToolStripMenuItem"
        Me.HowToUseGarviTecOnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.HowToUseGarviTecOnlineHelpToolStripMenuItem.Text = "How to Use garviTec  (Online help)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(244, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'DownloadUpdateToolStripMenuItem
        '
        Me.DownloadUpdateToolStripMenuItem.Name = "DownloadUpdateToolStripMenuItem"
        Me.DownloadUpdateToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.DownloadUpdateToolStripMenuItem.Text = "Download Update"
        '
        'RegisterToolStripMenuItem1
        '
        Me.RegisterToolStripMenuItem1.Name = "RegisterToolStripMenuItem1"
        Me.RegisterToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.RegisterToolStripMenuItem1.Text = "Register"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Image = CType(resources.GetObject("ExitToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(53, 20)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.ToolStripSeparator4, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.NewToolStripMenuItem.Text = "&New company"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.OpenToolStripMenuItem.Text = "&Open company"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(196, 6)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(196, 6)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(196, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'JournalToolStripMenuItem
        '
        Me.JournalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntryToolStripMenuItem, Me.AccountReconcilationToolStripMenuItem, Me.ReportsToolStripMenuItem1})
        Me.JournalToolStripMenuItem.Name = "JournalToolStripMenuItem"
        Me.JournalToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.JournalToolStripMenuItem.Text = "General Journal"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'AccountReconcilationToolStripMenuItem
        '
        Me.AccountReconcilationToolStripMenuItem.Name = "AccountReconcilationToolStripMenuItem"
        Me.AccountReconcilationToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AccountReconcilationToolStripMenuItem.Text = "Account reconcilation"
        '
        'ReportsToolStripMenuItem1
        '
        Me.ReportsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountStatementToolStripMenuItem2, Me.BalanceSheetToolStripMenuItem2, Me.TrialBalanceToolStripMenuItem2, Me.ProfitLossSheetToolStripMenuItem, Me.JournalBookToolStripMenuItem})
        Me.ReportsToolStripMenuItem1.Name = "ReportsToolStripMenuItem1"
        Me.ReportsToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.ReportsToolStripMenuItem1.Text = "Reports"
        '
        'AccountStatementToolStripMenuItem2
        '
        Me.AccountStatementToolStripMenuItem2.Name = "AccountStatementToolStripMenuItem2"
        Me.AccountStatementToolStripMenuItem2.Size = New System.Drawing.Size(175, 22)
        Me.AccountStatementToolStripMenuItem2.Text = "Account statement"
        '
        'BalanceSheetToolStripMenuItem2
        '
        Me.BalanceSheetToolStripMenuItem2.Name = "BalanceSheetToolStripMenuItem2"
        Me.BalanceSheetToolStripMenuItem2.Size = New System.Drawing.Size(175, 22)
        Me.BalanceSheetToolStripMenuItem2.Text = "Balance sheet"
        '
        'TrialBalanceToolStripMenuItem2
        '
        Me.TrialBalanceToolStripMenuItem2.Name = "TrialBalanceToolStripMenuItem2"
        Me.TrialBalanceToolStripMenuItem2.Size = New System.Drawing.Size(175, 22)
        Me.TrialBalanceToolStripMenuItem2.Text = "Trial Balance"
        '
        'ProfitLossSheetToolStripMenuItem
        '
        Me.ProfitLossSheetToolStripMenuItem.Name = "ProfitLossSheetToolStripMenuItem"
        Me.ProfitLossSheetToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ProfitLossSheetToolStripMenuItem.Text = "Profit / Loss sheet"
        '
        'JournalBookToolStripMenuItem
        '
        Me.JournalBookToolStripMenuItem.Name = "JournalBookToolStripMenuItem"
        Me.JournalBookToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.JournalBookToolStripMenuItem.Text = "Journal book"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountStatementToolStripMenuItem1, Me.BalanceSheetToolStripMenuItem1, Me.TrialBalanceToolStripMenuItem1})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'AccountStatementToolStripMenuItem1
        '
        Me.AccountStatementToolStripMenuItem1.Name = "AccountStatementToolStripMenuItem1"
        Me.AccountStatementToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.AccountStatementToolStripMenuItem1.Text = "Account Statement"
        '
        'BalanceSheetToolStripMenuItem1
        '
        Me.BalanceSheetToolStripMenuItem1.Name = "BalanceSheetToolStripMenuItem1"
        Me.BalanceSheetToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.BalanceSheetToolStripMenuItem1.Text = "Balance Sheet"
        '
        'TrialBalanceToolStripMenuItem1
        '
        Me.TrialBalanceToolStripMenuItem1.Name = "TrialBalanceToolStripMenuItem1"
        Me.TrialBalanceToolStripMenuItem1.Size = New System.Drawing.Size(176, 22)
        Me.TrialBalanceToolStripMenuItem1.Text = "Trial Balance"
        '
        'AccountsToolStripMenuItem1
        '
        Me.AccountsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddModifyToolStripMenuItem})
        Me.AccountsToolStripMenuItem1.Name = "AccountsToolStripMenuItem1"
        Me.AccountsToolStripMenuItem1.Size = New System.Drawing.Size(104, 20)
        Me.AccountsToolStripMenuItem1.Text = "Accounts & Items"
        '
        'AddModifyToolStripMenuItem
        '
        Me.AddModifyToolStripMenuItem.Name = "AddModifyToolStripMenuItem"
        Me.AddModifyToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.AddModifyToolStripMenuItem.Text = "Add / Modify"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupCompanyToolStripMenuItem, Me.RestoreCompanyToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BackupCompanyToolStripMenuItem
        '
        Me.BackupCompanyToolStripMenuItem.Name = "BackupCompanyToolStripMenuItem"
        Me.BackupCompanyToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.BackupCompanyToolStripMenuItem.Text = "Backup company"
        '
        'RestoreCompanyToolStripMenuItem
        '
        Me.RestoreCompanyToolStripMenuItem.Name = "RestoreCompanyToolStripMenuItem"
        Me.RestoreCompanyToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.RestoreCompanyToolStripMenuItem.Text = "Restore company"
        '
        'HelpSuportToolStripMenuItem
        '
        Me.HelpSuportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineManualToolStripMenuItem, Me.RegisterToolStripMenuItem, Me.EmailToSupportToolStripMenuItem1, Me.VisitOurWebToolStripMenuItem, Me.CheckLastVersionToolStripMenuItem})
        Me.HelpSuportToolStripMenuItem.Name = "HelpSuportToolStripMenuItem"
        Me.HelpSuportToolStripMenuItem.Size = New System.Drawing.Size(85, 20)
        Me.HelpSuportToolStripMenuItem.Text = "Help & Suport"
        '
        'OnlineManualToolStripMenuItem
        '
        Me.OnlineManualToolStripMenuItem.Name = "OnlineManualToolStripMenuItem"
        Me.OnlineManualToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.OnlineManualToolStripMenuItem.Text = "Online manual"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.RegisterToolStripMenuItem.Text = "Register"
        '
        'EmailToSupportToolStripMenuItem1
        '
        Me.EmailToSupportToolStripMenuItem1.Name = "EmailToSupportToolStripMenuItem1"
        Me.EmailToSupportToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.EmailToSupportToolStripMenuItem1.Text = "Email to support"
        '
        'VisitOurWebToolStripMenuItem
        '
        Me.VisitOurWebToolStripMenuItem.Name = "VisitOurWebToolStripMenuItem"
        Me.VisitOurWebToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.VisitOurWebToolStripMenuItem.Text = "Visit our Web"
        '
        'CheckLastVersionToolStripMenuItem
        '
        Me.CheckLastVersionToolStripMenuItem.Name = "CheckLastVersionToolStripMenuItem"
        Me.CheckLastVersionToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.CheckLastVersionToolStripMenuItem.Text = "Check last version"
        '
        'ToolStrip
        '
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1038, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip
        '
        Me.StatusStrip.Location = New System.Drawing.Point(0, 439)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1038, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel1.Text = "..."
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(218, 73)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(291, 45)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "G.Journal Entry"
        Me.ToolTip.SetToolTip(Me.Button1, "Add Journal entry")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label_company
        '
        Me.Label_company.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_company.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label_company.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_company.ForeColor = System.Drawing.Color.Red
        Me.Label_company.Location = New System.Drawing.Point(0, 25)
        Me.Label_company.Name = "Label_company"
        Me.Label_company.Size = New System.Drawing.Size(1038, 20)
        Me.Label_company.TabIndex = 29
        Me.Label_company.Text = "............"
        Me.Label_company.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.Label_company, "Please click here to view or edit open company information")
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.Label2.Location = New System.Drawing.Point(554, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(480, 17)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Click here to check available last version of garviTec accounting"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.Label2, "Click here to check the last version of garviTec accounting on site")
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_logo.Image = CType(resources.GetObject("PictureBox_logo.Image"), System.Drawing.Image)
        Me.PictureBox_logo.Location = New System.Drawing.Point(0, 73)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(200, 205)
        Me.PictureBox_logo.TabIndex = 31
        Me.PictureBox_logo.TabStop = False
        Me.ToolTip.SetToolTip(Me.PictureBox_logo, "Click to change logo")
        '
        'Button5
        '
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(218, 175)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(291, 45)
        Me.Button5.TabIndex = 41
        Me.Button5.Text = "Cash Receipt"
        Me.ToolTip.SetToolTip(Me.Button5, "Add Journal entry")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(218, 226)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(291, 45)
        Me.Button7.TabIndex = 42
        Me.Button7.Text = "Cash Payment"
        Me.ToolTip.SetToolTip(Me.Button7, "Add Journal entry")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(218, 277)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(291, 45)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "General Expenses"
        Me.ToolTip.SetToolTip(Me.Button8, "Add Journal entry")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'CompaniesBindingSource
        '
        Me.CompaniesBindingSource.DataMember = "companies"
        Me.CompaniesBindingSource.DataSource = Me.BaseDataSet1BindingSource
        '
        'BaseDataSet1BindingSource
        '
        Me.BaseDataSet1BindingSource.DataSource = Me.BaseDataSet1
        Me.BaseDataSet1BindingSource.Position = 0
        '
        'BaseDataSet1
        '
        Me.BaseDataSet1.DataSetName = "baseDataSet1"
        Me.BaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompaniesTableAdapter
        '
        Me.CompaniesTableAdapter.ClearBeforeFill = True
        '
        'CheckBox_rtol
        '
        Me.CheckBox_rtol.AutoSize = True
        Me.CheckBox_rtol.Location = New System.Drawing.Point(12, 311)
        Me.CheckBox_rtol.Name = "CheckBox_rtol"
        Me.CheckBox_rtol.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox_rtol.TabIndex = 21
        Me.CheckBox_rtol.Text = "Right to Left"
        Me.CheckBox_rtol.UseVisualStyleBackColor = True
        Me.CheckBox_rtol.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(2, 441)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(571, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "garviTec accounting package by:  talvovio software  - (www.talvovio.example)  Tel: +00 5550100000"
        '
        'Button_account_statement
        '
        Me.Button_account_statement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_account_statement.Image = CType(resources.GetObject("Button_account_statement.Image"), System.Drawing.Image)
        Me.Button_account_statement.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_account_statement.Location = New System.Drawing.Point(735, 73)
        Me.Button_account_statement.Name = "Button_account_statement"
        Me.Button_account_statement.Size = New System.Drawing.Size(291, 45)
        Me.Button_account_statement.TabIndex = 1
        Me.Button_account_statement.Text = "Accounts statement ( F3 )"
        Me.Button_account_statement.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(218, 124)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(291, 45)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "G.Journals list"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button_chartOfAccounts
        '
        Me.Button_chartOfAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_chartOfAccounts.Image = CType(resources.GetObject("Button_chartOfAccounts.Image"), System.Drawing.Image)
        Me.Button_chartOfAccounts.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_chartOfAccounts.Location = New System.Drawing.Point(735, 226)
        Me.Button_chartOfAccounts.Name = "Button_chartOfAccounts"
        Me.Button_chartOfAccounts.Size = New System.Drawing.Size(291, 45)
        Me.Button_chartOfAccounts.TabIndex = 4
        Me.Button_chartOfAccounts.Text = "Chart of Accounts"
        Me.Button_chartOfAccounts.UseVisualStyleBackColor = True
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(735, 398)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(144, 30)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "Open company"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(885, 398)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(141, 30)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "New Company"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button_checkUpdate
        '
        Me.Button_checkUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_checkUpdate.Location = New System.Drawing.Point(5, 405)
        Me.Button_checkUpdate.Name = "Button_checkUpdate"
        Me.Button_checkUpdate.Size = New System.Drawing.Size(123, 23)
        Me.Button_checkUpdate.TabIndex = 39
        Me.Button_checkUpdate.Text = "Check for update"
        Me.Button_checkUpdate.UseVisualStyleBackColor = True
        Me.Button_checkUpdate.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(735, 124)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(291, 45)
        Me.Button4.TabIndex = 40
        Me.Button4.Text = "Trial Balances"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(735, 175)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(291, 45)
        Me.Button9.TabIndex = 44
        Me.Button9.Text = "Balances Sheet"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(735, 277)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(291, 45)
        Me.Button10.TabIndex = 45
        Me.Button10.Text = "Inventory Items"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1038, 461)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button_checkUpdate)
        Me.Controls.Add(Me.CheckBox_rtol)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_company)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_account_statement)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button_chartOfAccounts)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.PictureBox_logo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "MDIParent1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "talvovio_accounting"
        Me.Text = "garviTec accounting, Version: 1.0.1.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompaniesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACTIVEDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatafileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddModifyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaseDataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BaseDataSet1 As baseDataSet1
    Friend WithEvents CompaniesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompaniesTableAdapter As garviTec.baseDataSet1TableAdapters.companiesTableAdapter
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents JournalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountStatementToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceSheetToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrialBalanceToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSuportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailToSupportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitOurWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckLastVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountReconcilationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountStatementToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceSheetToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrialBalanceToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfitLossSheetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JournalBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_account_statement As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_rtol As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button_chartOfAccounts As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_company As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChartOfAccountsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompaniesListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralJournalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewJournalEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Private WithEvents PictureBox_logo As System.Windows.Forms.PictureBox
    Friend WithEvents HowToUseGarviTecOnlineHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button_checkUpdate As System.Windows.Forms.Button
    Friend WithEvents TrialBalancesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountsStatementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button

End Class
End Namespace
