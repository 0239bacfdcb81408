Namespace HomeDB
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Creating a new database")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opening a database")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Closing a database")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting a database")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cloning a database")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Databases", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding new tables")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opening a table")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding new columns")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting columns")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Resizing")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Changing the order")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Data Types")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Columns", New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding rows")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting rows")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Data", New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting tables")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Saving changes")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding Filter Items")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Saving a Filter")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opening a Filter")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clearing the current Filter")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Filtering the data", New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21, TreeNode22, TreeNode23})
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sorting the data")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tables", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8, TreeNode14, TreeNode17, TreeNode18, TreeNode19, TreeNode24, TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backing up to MS Excel")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backing up to disk (copying)")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Restoring from a backup")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backups", New System.Windows.Forms.TreeNode() {TreeNode27, TreeNode28, TreeNode29})
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding/modifying users")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting users")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Changing your password")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Users", New System.Windows.Forms.TreeNode() {TreeNode31, TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HomeDB", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode26, TreeNode30, TreeNode34})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.hpCloneDatabase = New System.Windows.Forms.Panel
        Me.Label134 = New System.Windows.Forms.Label
        Me.KryptonLabel137 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.KryptonLabel138 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel139 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDataTypes = New System.Windows.Forms.Panel
        Me.KryptonLabel135 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label131 = New System.Windows.Forms.Label
        Me.KryptonLabel134 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label130 = New System.Windows.Forms.Label
        Me.KryptonLabel133 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label129 = New System.Windows.Forms.Label
        Me.KryptonLabel132 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label128 = New System.Windows.Forms.Label
        Me.KryptonLabel128 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.KryptonLabel126 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpSavingChanges = New System.Windows.Forms.Panel
        Me.Label122 = New System.Windows.Forms.Label
        Me.KryptonLabel131 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDeletingRows = New System.Windows.Forms.Panel
        Me.Label132 = New System.Windows.Forms.Label
        Me.KryptonLabel136 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.KryptonLabel123 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel124 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel125 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpAddingRows = New System.Windows.Forms.Panel
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.KryptonLabel127 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel129 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel130 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpData = New System.Windows.Forms.Panel
        Me.Label118 = New System.Windows.Forms.Label
        Me.lnkToDeletingRows = New System.Windows.Forms.LinkLabel
        Me.lnkToAddingRows = New System.Windows.Forms.LinkLabel
        Me.KryptonLabel122 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpColumnOrder = New System.Windows.Forms.Panel
        Me.Label117 = New System.Windows.Forms.Label
        Me.KryptonLabel121 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkNewTable5 = New System.Windows.Forms.LinkLabel
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.KryptonLabel118 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel119 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel120 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpResizingColumns = New System.Windows.Forms.Panel
        Me.lnkNewTable4 = New System.Windows.Forms.LinkLabel
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.KryptonLabel112 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel113 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel114 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDeletingColumns = New System.Windows.Forms.Panel
        Me.lnkNewTable3 = New System.Windows.Forms.LinkLabel
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.KryptonLabel115 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel116 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel117 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpAddingColumns = New System.Windows.Forms.Panel
        Me.Label107 = New System.Windows.Forms.Label
        Me.KryptonLabel111 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkToDataTypes = New System.Windows.Forms.LinkLabel
        Me.Label106 = New System.Windows.Forms.Label
        Me.KryptonLabel110 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label105 = New System.Windows.Forms.Label
        Me.KryptonLabel109 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkNewTable2 = New System.Windows.Forms.LinkLabel
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.KryptonLabel103 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel107 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel108 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpColumns = New System.Windows.Forms.Panel
        Me.lnkToDataTypes2 = New System.Windows.Forms.LinkLabel
        Me.lnkChangingColumnOrder = New System.Windows.Forms.LinkLabel
        Me.Label101 = New System.Windows.Forms.Label
        Me.lnkResizingColumns = New System.Windows.Forms.LinkLabel
        Me.lnkDeletingColumns = New System.Windows.Forms.LinkLabel
        Me.lnkAddNewColumns = New System.Windows.Forms.LinkLabel
        Me.dddd = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpClearingFilter = New System.Windows.Forms.Panel
        Me.lnkDataFilters4 = New System.Windows.Forms.LinkLabel
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.KryptonLabel104 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel105 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel106 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpSavingFilter = New System.Windows.Forms.Panel
        Me.lnkDataFilters3 = New System.Windows.Forms.LinkLabel
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.KryptonLabel95 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel96 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel97 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel98 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpOpeningFilter = New System.Windows.Forms.Panel
        Me.lnkDataFilters2 = New System.Windows.Forms.LinkLabel
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.KryptonLabel99 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel100 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel101 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel102 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpAddFilterItems = New System.Windows.Forms.Panel
        Me.Label89 = New System.Windows.Forms.Label
        Me.KryptonLabel94 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label88 = New System.Windows.Forms.Label
        Me.KryptonLabel93 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label87 = New System.Windows.Forms.Label
        Me.KryptonLabel92 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label86 = New System.Windows.Forms.Label
        Me.KryptonLabel91 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkDataFilters1 = New System.Windows.Forms.LinkLabel
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.KryptonLabel88 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel89 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel90 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.klkl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpSorting = New System.Windows.Forms.Panel
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.KryptonLabel84 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.Label78 = New System.Windows.Forms.Label
        Me.KryptonLabel85 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.KryptonLabel86 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel87 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpTableFilters = New System.Windows.Forms.Panel
        Me.Label133 = New System.Windows.Forms.Label
        Me.lnkSavingFilter = New System.Windows.Forms.LinkLabel
        Me.lnkClearingFilter = New System.Windows.Forms.LinkLabel
        Me.lnkAddingFilterItems = New System.Windows.Forms.LinkLabel
        Me.lnkOpeningFilter = New System.Windows.Forms.LinkLabel
        Me.Label75 = New System.Windows.Forms.Label
        Me.KryptonLabel82 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkAddDataToTable = New System.Windows.Forms.LinkLabel
        Me.Label74 = New System.Windows.Forms.Label
        Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.KryptonLabel80 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel81 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpOpeningTables = New System.Windows.Forms.Panel
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.KryptonLabel77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDeleteTables = New System.Windows.Forms.Panel
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.KryptonLabel73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.labelthing = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpAddNewTable = New System.Windows.Forms.Panel
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpTables = New System.Windows.Forms.Panel
        Me.KryptonLabel83 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkToData = New System.Windows.Forms.LinkLabel
        Me.Label76 = New System.Windows.Forms.Label
        Me.lnkOpeningTables = New System.Windows.Forms.LinkLabel
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lnkToColumns = New System.Windows.Forms.LinkLabel
        Me.Label60 = New System.Windows.Forms.Label
        Me.lnkSortingData = New System.Windows.Forms.LinkLabel
        Me.lnkFilteringData = New System.Windows.Forms.LinkLabel
        Me.lnkDeleteTable = New System.Windows.Forms.LinkLabel
        Me.lnkAddNewTable = New System.Windows.Forms.LinkLabel
        Me.Label59 = New System.Windows.Forms.Label
        Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDeletingDatabase = New System.Windows.Forms.Panel
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDatabases = New System.Windows.Forms.Panel
        Me.lnkDeleteDatabase = New System.Windows.Forms.LinkLabel
        Me.lnkClosingDatabase = New System.Windows.Forms.LinkLabel
        Me.lnkOpeningDatabase = New System.Windows.Forms.LinkLabel
        Me.lnkCreatingNew = New System.Windows.Forms.LinkLabel
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpChangingSettings = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label55 = New System.Windows.Forms.Label
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpImage = New System.Windows.Forms.Panel
        Me.Label52 = New System.Windows.Forms.Label
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label48 = New System.Windows.Forms.Label
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label51 = New System.Windows.Forms.Label
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpChangingPassword = New System.Windows.Forms.Panel
        Me.lnkToClone = New System.Windows.Forms.LinkLabel
        Me.Label137 = New System.Windows.Forms.Label
        Me.KryptonLabel140 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label40 = New System.Windows.Forms.Label
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label47 = New System.Windows.Forms.Label
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpConfiguration = New System.Windows.Forms.Panel
        Me.lnkImage = New System.Windows.Forms.LinkLabel
        Me.lnkChangingSettings = New System.Windows.Forms.LinkLabel
        Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpDeletingUsers = New System.Windows.Forms.Panel
        Me.Label43 = New System.Windows.Forms.Label
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label46 = New System.Windows.Forms.Label
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpUsers = New System.Windows.Forms.Panel
        Me.lnkChangingPassword = New System.Windows.Forms.LinkLabel
        Me.lnkDeletingUsers = New System.Windows.Forms.LinkLabel
        Me.lnkAddingUsers = New System.Windows.Forms.LinkLabel
        Me.Label39 = New System.Windows.Forms.Label
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label38 = New System.Windows.Forms.Label
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label37 = New System.Windows.Forms.Label
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpAddingUsers = New System.Windows.Forms.Panel
        Me.Label33 = New System.Windows.Forms.Label
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label32 = New System.Windows.Forms.Label
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label29 = New System.Windows.Forms.Label
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label31 = New System.Windows.Forms.Label
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label28 = New System.Windows.Forms.Label
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpRestore = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpBackingUpDisk = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpBackups = New System.Windows.Forms.Panel
        Me.lnkBackupDisk = New System.Windows.Forms.LinkLabel
        Me.lnkBackupExcel = New System.Windows.Forms.LinkLabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label14 = New System.Windows.Forms.Label
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpBackingUpExcel = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpClosingDatabase = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpOpeningDatabase = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hpCreateNew = New System.Windows.Forms.Panel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.KryptonLabel141 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.Label138 = New System.Windows.Forms.Label
        Me.KryptonLabel142 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.KryptonLabel143 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel144 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.hpCloneDatabase.SuspendLayout()
        Me.hpDataTypes.SuspendLayout()
        Me.hpSavingChanges.SuspendLayout()
        Me.hpDeletingRows.SuspendLayout()
        Me.hpAddingRows.SuspendLayout()
        Me.hpData.SuspendLayout()
        Me.hpColumnOrder.SuspendLayout()
        Me.hpResizingColumns.SuspendLayout()
        Me.hpDeletingColumns.SuspendLayout()
        Me.hpAddingColumns.SuspendLayout()
        Me.hpColumns.SuspendLayout()
        Me.hpClearingFilter.SuspendLayout()
        Me.hpSavingFilter.SuspendLayout()
        Me.hpOpeningFilter.SuspendLayout()
        Me.hpAddFilterItems.SuspendLayout()
        Me.hpSorting.SuspendLayout()
        Me.hpTableFilters.SuspendLayout()
        Me.hpOpeningTables.SuspendLayout()
        Me.hpDeleteTables.SuspendLayout()
        Me.hpAddNewTable.SuspendLayout()
        Me.hpTables.SuspendLayout()
        Me.hpDeletingDatabase.SuspendLayout()
        Me.hpDatabases.SuspendLayout()
        Me.hpChangingSettings.SuspendLayout()
        Me.hpImage.SuspendLayout()
        Me.hpChangingPassword.SuspendLayout()
        Me.hpConfiguration.SuspendLayout()
        Me.hpDeletingUsers.SuspendLayout()
        Me.hpUsers.SuspendLayout()
        Me.hpAddingUsers.SuspendLayout()
        Me.hpRestore.SuspendLayout()
        Me.hpBackingUpDisk.SuspendLayout()
        Me.hpBackups.SuspendLayout()
        Me.hpBackingUpExcel.SuspendLayout()
        Me.hpClosingDatabase.SuspendLayout()
        Me.hpOpeningDatabase.SuspendLayout()
        Me.hpCreateNew.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(12, 12)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "nCreatingNew"
        TreeNode1.Text = "Creating a new database"
        TreeNode2.Name = "nOpeningDatabase"
        TreeNode2.Text = "Opening a database"
        TreeNode3.Name = "nClosingDatabase"
        TreeNode3.Text = "Closing a database"
        TreeNode4.Name = "nDeletingDatabase"
        TreeNode4.Text = "Deleting a database"
        TreeNode5.Name = "nCloneDatabase"
        TreeNode5.Text = "Cloning a database"
        TreeNode6.Name = "nDatabases"
        TreeNode6.Text = "Databases"
        TreeNode7.Name = "nAddNewTable"
        TreeNode7.Text = "Adding new tables"
        TreeNode8.Name = "nOpeningTables"
        TreeNode8.Text = "Opening a table"
        TreeNode9.Name = "nAddingColumns"
        TreeNode9.Text = "Adding new columns"
        TreeNode10.Name = "nDeletingColumns"
        TreeNode10.Text = "Deleting columns"
        TreeNode11.Name = "nResizingColumns"
        TreeNode11.Text = "Resizing"
        TreeNode12.Name = "nColumnOrder"
        TreeNode12.Text = "Changing the order"
        TreeNode13.Name = "nDataTypes"
        TreeNode13.Text = "Data Types"
        TreeNode14.Name = "nColumns"
        TreeNode14.Text = "Columns"
        TreeNode15.Name = "nAddingRows"
        TreeNode15.Text = "Adding rows"
        TreeNode16.Name = "nDeletingRows"
        TreeNode16.Text = "Deleting rows"
        TreeNode17.Name = "nData"
        TreeNode17.Text = "Data"
        TreeNode18.Name = "nDeleteTables"
        TreeNode18.Text = "Deleting tables"
        TreeNode19.Name = "nSavingChanges"
        TreeNode19.Text = "Saving changes"
        TreeNode20.Name = "nAddFilterItems"
        TreeNode20.Text = "Adding Filter Items"
        TreeNode21.Name = "nSavingFilter"
        TreeNode21.Text = "Saving a Filter"
        TreeNode22.Name = "nOpeningFilter"
        TreeNode22.Text = "Opening a Filter"
        TreeNode23.Name = "nClearingFilter"
        TreeNode23.Text = "Clearing the current Filter"
        TreeNode24.Name = "nTableFilters"
        TreeNode24.Text = "Filtering the data"
        TreeNode25.Name = "nSorting"
        TreeNode25.Text = "Sorting the data"
        TreeNode26.Name = "nTables"
        TreeNode26.Text = "Tables"
        TreeNode27.Name = "nBackingUpExcel"
        TreeNode27.Text = "Backing up to MS Excel"
        TreeNode28.Name = "nBackingUpDisk"
        TreeNode28.Text = "Backing up to disk (copying)"
        TreeNode29.Name = "nRestore"
        TreeNode29.Text = "Restoring from a backup"
        TreeNode30.Name = "nBackups"
        TreeNode30.Text = "Backups"
        TreeNode31.Name = "nAddingUsers"
        TreeNode31.Text = "Adding/modifying users"
        TreeNode32.Name = "nDeletingUsers"
        TreeNode32.Text = "Deleting users"
        TreeNode33.Name = "nChangingPassword"
        TreeNode33.Text = "Changing your password"
        TreeNode34.Name = "nUsers"
        TreeNode34.Text = "Users"
        TreeNode35.Name = "nHomeDB"
        TreeNode35.Text = "HomeDB"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode35})
        Me.TreeView1.Size = New System.Drawing.Size(173, 359)
        Me.TreeView1.TabIndex = 1
        '
        'hpCloneDatabase
        '
        Me.hpCloneDatabase.AutoScroll = True
        Me.hpCloneDatabase.Controls.Add(Me.Label134)
        Me.hpCloneDatabase.Controls.Add(Me.KryptonLabel137)
        Me.hpCloneDatabase.Controls.Add(Me.Label135)
        Me.hpCloneDatabase.Controls.Add(Me.Label136)
        Me.hpCloneDatabase.Controls.Add(Me.KryptonLabel138)
        Me.hpCloneDatabase.Controls.Add(Me.KryptonLabel139)
        Me.hpCloneDatabase.Location = New System.Drawing.Point(387, 341)
        Me.hpCloneDatabase.Name = "hpCloneDatabase"
        Me.hpCloneDatabase.Size = New System.Drawing.Size(42, 52)
        Me.hpCloneDatabase.TabIndex = 96
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(44, 232)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(379, 72)
        Me.Label134.TabIndex = 13
        Me.Label134.Text = "Select the database you wish to clone from the drop-down menu, then click Clone A" & _
            "s. You will then be prompted to enter the name for the copy. This must not be th" & _
            "e name of an existing database."
        '
        'KryptonLabel137
        '
        Me.KryptonLabel137.AutoSize = False
        Me.KryptonLabel137.Location = New System.Drawing.Point(25, 216)
        Me.KryptonLabel137.Name = "KryptonLabel137"
        Me.KryptonLabel137.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel137.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel137.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel137.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel137.TabIndex = 12
        Me.KryptonLabel137.Values.Text = "Step 2 :"
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(27, 31)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(379, 109)
        Me.Label135.TabIndex = 11
        Me.Label135.Text = resources.GetString("Label135.Text")
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(44, 176)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(379, 52)
        Me.Label136.TabIndex = 8
        Me.Label136.Text = "On the main menu at the top, click Options, followed by Clone Database."
        '
        'KryptonLabel138
        '
        Me.KryptonLabel138.AutoSize = False
        Me.KryptonLabel138.Location = New System.Drawing.Point(25, 160)
        Me.KryptonLabel138.Name = "KryptonLabel138"
        Me.KryptonLabel138.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel138.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel138.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel138.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel138.TabIndex = 6
        Me.KryptonLabel138.Values.Text = "Step 1 :"
        '
        'KryptonLabel139
        '
        Me.KryptonLabel139.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel139.Name = "KryptonLabel139"
        Me.KryptonLabel139.Size = New System.Drawing.Size(150, 21)
        Me.KryptonLabel139.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel139.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel139.TabIndex = 0
        Me.KryptonLabel139.Values.Text = "Cloning a database"
        '
        'hpDataTypes
        '
        Me.hpDataTypes.AutoScroll = True
        Me.hpDataTypes.Controls.Add(Me.KryptonLabel135)
        Me.hpDataTypes.Controls.Add(Me.Label131)
        Me.hpDataTypes.Controls.Add(Me.KryptonLabel134)
        Me.hpDataTypes.Controls.Add(Me.Label130)
        Me.hpDataTypes.Controls.Add(Me.KryptonLabel133)
        Me.hpDataTypes.Controls.Add(Me.Label129)
        Me.hpDataTypes.Controls.Add(Me.KryptonLabel132)
        Me.hpDataTypes.Controls.Add(Me.Label128)
        Me.hpDataTypes.Controls.Add(Me.KryptonLabel128)
        Me.hpDataTypes.Controls.Add(Me.Label127)
        Me.hpDataTypes.Controls.Add(Me.Label125)
        Me.hpDataTypes.Controls.Add(Me.KryptonLabel126)
        Me.hpDataTypes.Location = New System.Drawing.Point(244, 329)
        Me.hpDataTypes.Name = "hpDataTypes"
        Me.hpDataTypes.Size = New System.Drawing.Size(47, 61)
        Me.hpDataTypes.TabIndex = 95
        '
        'KryptonLabel135
        '
        Me.KryptonLabel135.AutoSize = False
        Me.KryptonLabel135.Location = New System.Drawing.Point(25, 399)
        Me.KryptonLabel135.Name = "KryptonLabel135"
        Me.KryptonLabel135.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel135.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel135.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel135.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel135.TabIndex = 30
        Me.KryptonLabel135.Values.Text = "Yes / No"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(44, 421)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(379, 58)
        Me.Label131.TabIndex = 29
        Me.Label131.Text = "This data type acts a simple true / false flag and will be represented as a tick " & _
            "box on the table."
        '
        'KryptonLabel134
        '
        Me.KryptonLabel134.AutoSize = False
        Me.KryptonLabel134.Location = New System.Drawing.Point(25, 350)
        Me.KryptonLabel134.Name = "KryptonLabel134"
        Me.KryptonLabel134.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel134.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel134.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel134.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel134.TabIndex = 28
        Me.KryptonLabel134.Values.Text = "Date"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(44, 372)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(379, 29)
        Me.Label130.TabIndex = 27
        Me.Label130.Text = "This data type will accept any value that can be recognised as a date."
        '
        'KryptonLabel133
        '
        Me.KryptonLabel133.AutoSize = False
        Me.KryptonLabel133.Location = New System.Drawing.Point(24, 271)
        Me.KryptonLabel133.Name = "KryptonLabel133"
        Me.KryptonLabel133.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel133.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel133.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel133.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel133.TabIndex = 26
        Me.KryptonLabel133.Values.Text = "Text"
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(43, 293)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(379, 50)
        Me.Label129.TabIndex = 25
        Me.Label129.Text = "This data type is the most flexible of all. Any characters can be entered into a " & _
            "column of this data type. Note, a Text column is always sorted alphabetically."
        '
        'KryptonLabel132
        '
        Me.KryptonLabel132.AutoSize = False
        Me.KryptonLabel132.Location = New System.Drawing.Point(25, 193)
        Me.KryptonLabel132.Name = "KryptonLabel132"
        Me.KryptonLabel132.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel132.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel132.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel132.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel132.TabIndex = 24
        Me.KryptonLabel132.Values.Text = "Numeric (Decimal)"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(44, 215)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(379, 53)
        Me.Label128.TabIndex = 23
        Me.Label128.Text = "This data type, as with the previous, allows only numeric values to be entered. H" & _
            "owever, it does not require the values to be whole numbers. Any number can be en" & _
            "tered."
        '
        'KryptonLabel128
        '
        Me.KryptonLabel128.AutoSize = False
        Me.KryptonLabel128.Location = New System.Drawing.Point(25, 86)
        Me.KryptonLabel128.Name = "KryptonLabel128"
        Me.KryptonLabel128.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel128.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel128.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel128.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel128.TabIndex = 22
        Me.KryptonLabel128.Values.Text = "Numeric (Integer)"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(44, 108)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(389, 81)
        Me.Label127.TabIndex = 21
        Me.Label127.Text = resources.GetString("Label127.Text")
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(26, 39)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(379, 38)
        Me.Label125.TabIndex = 20
        Me.Label125.Text = "This page lists out the various data types that can be applied to columns."
        '
        'KryptonLabel126
        '
        Me.KryptonLabel126.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel126.Name = "KryptonLabel126"
        Me.KryptonLabel126.Size = New System.Drawing.Size(153, 21)
        Me.KryptonLabel126.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel126.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel126.TabIndex = 0
        Me.KryptonLabel126.Values.Text = "Column Data Types"
        '
        'hpSavingChanges
        '
        Me.hpSavingChanges.AutoScroll = True
        Me.hpSavingChanges.Controls.Add(Me.Label122)
        Me.hpSavingChanges.Controls.Add(Me.KryptonLabel131)
        Me.hpSavingChanges.Location = New System.Drawing.Point(443, 423)
        Me.hpSavingChanges.Name = "hpSavingChanges"
        Me.hpSavingChanges.Size = New System.Drawing.Size(40, 56)
        Me.hpSavingChanges.TabIndex = 94
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(27, 31)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(379, 122)
        Me.Label122.TabIndex = 11
        Me.Label122.Text = "You can save any changes you make to a table by clicking the button on the toolbar" & _
            " Save Changes. This will save any data changes you perform on a table."
        '
        'KryptonLabel131
        '
        Me.KryptonLabel131.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel131.Name = "KryptonLabel131"
        Me.KryptonLabel131.Size = New System.Drawing.Size(196, 21)
        Me.KryptonLabel131.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel131.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel131.TabIndex = 0
        Me.KryptonLabel131.Values.Text = "Saving changes to a table"
        '
        'hpDeletingRows
        '
        Me.hpDeletingRows.AutoScroll = True
        Me.hpDeletingRows.Controls.Add(Me.Label132)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel136)
        Me.hpDeletingRows.Controls.Add(Me.Label119)
        Me.hpDeletingRows.Controls.Add(Me.Label120)
        Me.hpDeletingRows.Controls.Add(Me.Label121)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel123)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel124)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel125)
        Me.hpDeletingRows.Location = New System.Drawing.Point(584, 112)
        Me.hpDeletingRows.Name = "hpDeletingRows"
        Me.hpDeletingRows.Size = New System.Drawing.Size(47, 61)
        Me.hpDeletingRows.TabIndex = 93
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(44, 210)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(379, 71)
        Me.Label132.TabIndex = 13
        Me.Label132.Text = "Right click on the margin somewhere over where you have selected the rows to dele" & _
            "te, then click the Delete button when prompted."
        '
        'KryptonLabel136
        '
        Me.KryptonLabel136.AutoSize = False
        Me.KryptonLabel136.Location = New System.Drawing.Point(25, 194)
        Me.KryptonLabel136.Name = "KryptonLabel136"
        Me.KryptonLabel136.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel136.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel136.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel136.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel136.TabIndex = 12
        Me.KryptonLabel136.Values.Text = "Step 3 :"
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(27, 31)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(379, 23)
        Me.Label119.TabIndex = 11
        Me.Label119.Text = "Follow these steps to delete a row from your table."
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(44, 73)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(379, 22)
        Me.Label120.TabIndex = 10
        Me.Label120.Text = "Open the table you wish to work with."
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(44, 119)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(379, 71)
        Me.Label121.TabIndex = 8
        Me.Label121.Text = resources.GetString("Label121.Text")
        '
        'KryptonLabel123
        '
        Me.KryptonLabel123.AutoSize = False
        Me.KryptonLabel123.Location = New System.Drawing.Point(25, 103)
        Me.KryptonLabel123.Name = "KryptonLabel123"
        Me.KryptonLabel123.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel123.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel123.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel123.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel123.TabIndex = 6
        Me.KryptonLabel123.Values.Text = "Step 2 :"
        '
        'KryptonLabel124
        '
        Me.KryptonLabel124.AutoSize = False
        Me.KryptonLabel124.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel124.Name = "KryptonLabel124"
        Me.KryptonLabel124.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel124.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel124.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel124.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel124.TabIndex = 2
        Me.KryptonLabel124.Values.Text = "Step 1 :"
        '
        'KryptonLabel125
        '
        Me.KryptonLabel125.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel125.Name = "KryptonLabel125"
        Me.KryptonLabel125.Size = New System.Drawing.Size(109, 21)
        Me.KryptonLabel125.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel125.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel125.TabIndex = 0
        Me.KryptonLabel125.Values.Text = "Deleting rows"
        '
        'hpAddingRows
        '
        Me.hpAddingRows.AutoScroll = True
        Me.hpAddingRows.Controls.Add(Me.Label123)
        Me.hpAddingRows.Controls.Add(Me.Label124)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()

End Sub

End Class
End Namespace
