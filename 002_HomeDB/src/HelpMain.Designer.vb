Namespace HomeDB
Partial Class HelpMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim nBackups As System.Windows.Forms.TreeNode
        Dim nHomeDB As System.Windows.Forms.TreeNode
        Dim nCreatingNew As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Creating a new database")
        Dim nOpeningDatabase As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opening a database")
        Dim nClosingDatabase As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Closing a database")
        Dim nDeletingDatabase As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting a database")
        Dim nDatabases As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Databases", New System.Windows.Forms.TreeNode() {nCreatingNew, nOpeningDatabase, nClosingDatabase, nDeletingDatabase})
        Dim nAddNewTable As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding new tables")
        Dim nOpeningTables As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Opening a table")
        Dim nAddingColumns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding new columns")
        Dim nDeletingColumns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting columns")
        Dim nResizingColumns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Resizing")
        Dim nColumnOrder As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Changing the order")
        Dim nDataTypes As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Data Types")
        Dim nColumns As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Columns", New System.Windows.Forms.TreeNode() {nAddingColumns, nDeletingColumns, nResizingColumns, nColumnOrder, nDataTypes})
        Dim nAddingRows As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Adding rows")
        Dim nModifyRows As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Modifying rows")
        Dim nDeletingRows As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting rows")
        Dim nData As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Data", New System.Windows.Forms.TreeNode() {nAddingRows, nModifyRows, nDeletingRows})
        Dim nDeleteTables As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Deleting tables")
        Dim nTableFilters As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Filtering the data")
        Dim nSorting As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sorting the data")
        Dim nTables As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tables", New System.Windows.Forms.TreeNode() {nAddNewTable, nOpeningTables, nColumns, nData, nDeleteTables, nTableFilters, nSorting})
        Dim nBackingUpExcel As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backing up to MS Excel")
        Dim nBackingUpDisk As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Backing up to disk (copying)")
        Dim nRestore As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Restoring from a backup")
        nBackups = New System.Windows.Forms.TreeNode("Backups", New System.Windows.Forms.TreeNode() {nBackingUpExcel, nBackingUpDisk, nRestore})
        nHomeDB = New System.Windows.Forms.TreeNode("HomeDB", New System.Windows.Forms.TreeNode() {nDatabases, nTables, nBackups})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpMain))
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblBack = New System.Windows.Forms.Label()
        Me.lblForward = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.hpCreateNew = New System.Windows.Forms.Panel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpOpeningDatabase = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpColumnOrder = New System.Windows.Forms.Panel()
        Me.lnkNewTable5 = New System.Windows.Forms.LinkLabel()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.KryptonLabel118 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel119 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel120 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpClosingDatabase = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpBackingUpExcel = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpBackups = New System.Windows.Forms.Panel()
        Me.lnkBackupDisk = New System.Windows.Forms.LinkLabel()
        Me.lnkBackupExcel = New System.Windows.Forms.LinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpBackingUpDisk = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpRestore = New System.Windows.Forms.Panel()
        Me.hpUsers = New System.Windows.Forms.Panel()
        Me.lnkChangingPassword = New System.Windows.Forms.LinkLabel()
        Me.lnkDeletingUsers = New System.Windows.Forms.LinkLabel()
        Me.lnkAddingUsers = New System.Windows.Forms.LinkLabel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpAddingUsers = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDeletingUsers = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpChangingPassword = New System.Windows.Forms.Panel()
        Me.lnkToClone = New System.Windows.Forms.LinkLabel()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.KryptonLabel140 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpImage = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpChangingSettings = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpConfiguration = New System.Windows.Forms.Panel()
        Me.lnkImage = New System.Windows.Forms.LinkLabel()
        Me.lnkChangingSettings = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDatabases = New System.Windows.Forms.Panel()
        Me.lnkDeleteDatabase = New System.Windows.Forms.LinkLabel()
        Me.lnkClosingDatabase = New System.Windows.Forms.LinkLabel()
        Me.lnkOpeningDatabase = New System.Windows.Forms.LinkLabel()
        Me.lnkCreatingNew = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDeletingDatabase = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpTables = New System.Windows.Forms.Panel()
        Me.KryptonLabel83 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkToData = New System.Windows.Forms.LinkLabel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lnkOpeningTables = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkToColumns = New System.Windows.Forms.LinkLabel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lnkSortingData = New System.Windows.Forms.LinkLabel()
        Me.lnkFilteringData = New System.Windows.Forms.LinkLabel()
        Me.lnkDeleteTable = New System.Windows.Forms.LinkLabel()
        Me.lnkAddNewTable = New System.Windows.Forms.LinkLabel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.KryptonLabel70 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpAddNewTable = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.KryptonLabel68 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel69 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel71 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel72 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDeleteTables = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.KryptonLabel74 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel75 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.labelthing = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpOpeningTables = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.KryptonLabel77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpSorting = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.KryptonLabel84 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.KryptonLabel85 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.KryptonLabel86 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel87 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpAddFilterItems = New System.Windows.Forms.Panel()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.KryptonLabel94 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.KryptonLabel93 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.KryptonLabel92 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.KryptonLabel91 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkDataFilters1 = New System.Windows.Forms.LinkLabel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.KryptonLabel88 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel89 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel90 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.klkl = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpOpeningFilter = New System.Windows.Forms.Panel()
        Me.lnkDataFilters2 = New System.Windows.Forms.LinkLabel()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.KryptonLabel99 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel100 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel101 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel102 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpSavingFilter = New System.Windows.Forms.Panel()
        Me.lnkDataFilters3 = New System.Windows.Forms.LinkLabel()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.KryptonLabel95 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel96 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel97 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel98 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpClearingFilter = New System.Windows.Forms.Panel()
        Me.lnkDataFilters4 = New System.Windows.Forms.LinkLabel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.KryptonLabel104 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel105 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel106 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpColumns = New System.Windows.Forms.Panel()
        Me.lnkToDataTypes2 = New System.Windows.Forms.LinkLabel()
        Me.lnkChangingColumnOrder = New System.Windows.Forms.LinkLabel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.lnkResizingColumns = New System.Windows.Forms.LinkLabel()
        Me.lnkDeletingColumns = New System.Windows.Forms.LinkLabel()
        Me.lnkAddNewColumns = New System.Windows.Forms.LinkLabel()
        Me.dddd = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpAddingColumns = New System.Windows.Forms.Panel()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.KryptonLabel111 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkToDataTypes = New System.Windows.Forms.LinkLabel()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.KryptonLabel110 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.KryptonLabel109 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkNewTable2 = New System.Windows.Forms.LinkLabel()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.KryptonLabel103 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel107 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel108 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDeletingColumns = New System.Windows.Forms.Panel()
        Me.lnkNewTable3 = New System.Windows.Forms.LinkLabel()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.KryptonLabel115 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel116 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel117 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpResizingColumns = New System.Windows.Forms.Panel()
        Me.lnkNewTable4 = New System.Windows.Forms.LinkLabel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.KryptonLabel112 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel113 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel114 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpData = New System.Windows.Forms.Panel()
        Me.lnkToModifyingRows = New System.Windows.Forms.LinkLabel()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.lnkToDeletingRows = New System.Windows.Forms.LinkLabel()
        Me.lnkToAddingRows = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel122 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpAddingRows = New System.Windows.Forms.Panel()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.KryptonLabel121 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.KryptonLabel127 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel129 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel130 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDeletingRows = New System.Windows.Forms.Panel()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.KryptonLabel123 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel124 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel125 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpSavingChanges = New System.Windows.Forms.Panel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.KryptonLabel131 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpDataTypes = New System.Windows.Forms.Panel()
        Me.KryptonLabel135 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.KryptonLabel134 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.KryptonLabel133 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.KryptonLabel132 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.KryptonLabel128 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.KryptonLabel126 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpCloneDatabase = New System.Windows.Forms.Panel()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.KryptonLabel137 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.KryptonLabel138 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel139 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpModifyRows = New System.Windows.Forms.Panel()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.KryptonLabel136 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel141 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel142 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hpTableFilters = New System.Windows.Forms.Panel()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.KryptonLabel73 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.KryptonLabel143 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel144 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlContainer = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.hpCreateNew.SuspendLayout()
        Me.hpOpeningDatabase.SuspendLayout()
        Me.hpColumnOrder.SuspendLayout()
        Me.hpClosingDatabase.SuspendLayout()
        Me.hpBackingUpExcel.SuspendLayout()
        Me.hpBackups.SuspendLayout()
        Me.hpBackingUpDisk.SuspendLayout()
        Me.hpRestore.SuspendLayout()
        Me.hpUsers.SuspendLayout()
        Me.hpAddingUsers.SuspendLayout()
        Me.hpDeletingUsers.SuspendLayout()
        Me.hpChangingPassword.SuspendLayout()
        Me.hpImage.SuspendLayout()
        Me.hpChangingSettings.SuspendLayout()
        Me.hpConfiguration.SuspendLayout()
        Me.hpDatabases.SuspendLayout()
        Me.hpDeletingDatabase.SuspendLayout()
        Me.hpTables.SuspendLayout()
        Me.hpAddNewTable.SuspendLayout()
        Me.hpDeleteTables.SuspendLayout()
        Me.hpOpeningTables.SuspendLayout()
        Me.hpSorting.SuspendLayout()
        Me.hpAddFilterItems.SuspendLayout()
        Me.hpOpeningFilter.SuspendLayout()
        Me.hpSavingFilter.SuspendLayout()
        Me.hpClearingFilter.SuspendLayout()
        Me.hpColumns.SuspendLayout()
        Me.hpAddingColumns.SuspendLayout()
        Me.hpDeletingColumns.SuspendLayout()
        Me.hpResizingColumns.SuspendLayout()
        Me.hpData.SuspendLayout()
        Me.hpAddingRows.SuspendLayout()
        Me.hpDeletingRows.SuspendLayout()
        Me.hpSavingChanges.SuspendLayout()
        Me.hpDataTypes.SuspendLayout()
        Me.hpCloneDatabase.SuspendLayout()
        Me.hpModifyRows.SuspendLayout()
        Me.hpTableFilters.SuspendLayout()
        Me.pnlContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Location = New System.Drawing.Point(0, 39)
        Me.TreeView1.Name = "TreeView1"
        nCreatingNew.Name = "nCreatingNew"
        nCreatingNew.Text = "Creating a new database"
        nOpeningDatabase.Name = "nOpeningDatabase"
        nOpeningDatabase.Text = "Opening a database"
        nClosingDatabase.Name = "nClosingDatabase"
        nClosingDatabase.Text = "Closing a database"
        nDeletingDatabase.Name = "nDeletingDatabase"
        nDeletingDatabase.Text = "Deleting a database"
        nDatabases.Name = "nDatabases"
        nDatabases.Text = "Databases"
        nAddNewTable.Name = "nAddNewTable"
        nAddNewTable.Text = "Adding new tables"
        nOpeningTables.Name = "nOpeningTables"
        nOpeningTables.Text = "Opening a table"
        nAddingColumns.Name = "nAddingColumns"
        nAddingColumns.Text = "Adding new columns"
        nDeletingColumns.Name = "nDeletingColumns"
        nDeletingColumns.Text = "Deleting columns"
        nResizingColumns.Name = "nResizingColumns"
        nResizingColumns.Text = "Resizing"
        nColumnOrder.Name = "nColumnOrder"
        nColumnOrder.Text = "Changing the order"
        nDataTypes.Name = "nDataTypes"
        nDataTypes.Text = "Data Types"
        nColumns.Name = "nColumns"
        nColumns.Text = "Columns"
        nAddingRows.Name = "nAddingRows"
        nAddingRows.Text = "Adding rows"
        nModifyRows.Name = "nModifyRows"
        nModifyRows.Text = "Modifying rows"
        nDeletingRows.Name = "nDeletingRows"
        nDeletingRows.Text = "Deleting rows"
        nData.Name = "nData"
        nData.Text = "Data"
        nDeleteTables.Name = "nDeleteTables"
        nDeleteTables.Text = "Deleting tables"
        nTableFilters.Name = "nTableFilters"
        nTableFilters.Text = "Filtering the data"
        nSorting.Name = "nSorting"
        nSorting.Text = "Sorting the data"
        nTables.Name = "nTables"
        nTables.Text = "Tables"
        nBackingUpExcel.Name = "nBackingUpExcel"
        nBackingUpExcel.Text = "Backing up to MS Excel"
        nBackingUpDisk.Name = "nBackingUpDisk"
        nBackingUpDisk.Text = "Backing up to disk (copying)"
        nRestore.Name = "nRestore"
        nRestore.Text = "Restoring from a backup"
        nBackups.Name = "nBackups"
        nBackups.Text = "Backups"
        nHomeDB.Name = "nHomeDB"
        nHomeDB.Text = "HomeDB"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {nHomeDB})
        Me.TreeView1.Size = New System.Drawing.Size(173, 359)
        Me.TreeView1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblBack)
        Me.Panel1.Controls.Add(Me.lblForward)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 39)
        Me.Panel1.TabIndex = 22
        '
        'lblBack
        '
        Me.lblBack.BackColor = System.Drawing.Color.Transparent
        Me.lblBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBack.Image = CType(resources.GetObject("lblBack.Image"), System.Drawing.Image)
        Me.lblBack.Location = New System.Drawing.Point(540, 3)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.Size = New System.Drawing.Size(38, 32)
        Me.lblBack.TabIndex = 14
        '
        'lblForward
        '
        Me.lblForward.BackColor = System.Drawing.Color.Transparent
        Me.lblForward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblForward.Image = CType(resources.GetObject("lblForward.Image"), System.Drawing.Image)
        Me.lblForward.Location = New System.Drawing.Point(580, 3)
        Me.lblForward.Name = "lblForward"
        Me.lblForward.Size = New System.Drawing.Size(38, 32)
        Me.lblForward.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(379, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Select  a help topic below"
        '
        'hpCreateNew
        '
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel7)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel8)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel5)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel6)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel4)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel3)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel2)
        Me.hpCreateNew.Controls.Add(Me.KryptonLabel1)
        Me.hpCreateNew.Location = New System.Drawing.Point(-31, 81)
        Me.hpCreateNew.Name = "hpCreateNew"
        Me.hpCreateNew.Size = New System.Drawing.Size(42, 29)
        Me.hpCreateNew.TabIndex = 23
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.AutoSize = False
        Me.KryptonLabel7.Location = New System.Drawing.Point(47, 156)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(376, 21)
        Me.KryptonLabel7.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel7.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel7.TabIndex = 7
        Me.KryptonLabel7.Values.Text = "Finally, click the Save button to create your new database."
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.AutoSize = False
        Me.KryptonLabel8.Location = New System.Drawing.Point(25, 141)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel8.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel8.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel8.TabIndex = 6
        Me.KryptonLabel8.Values.Text = "Step 3 :"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.AutoSize = False
        Me.KryptonLabel5.Location = New System.Drawing.Point(47, 114)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(376, 21)
        Me.KryptonLabel5.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel5.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel5.TabIndex = 5
        Me.KryptonLabel5.Values.Text = "When prompted, enter a name for your database."
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.AutoSize = False
        Me.KryptonLabel6.Location = New System.Drawing.Point(25, 99)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel6.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel6.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel6.TabIndex = 4
        Me.KryptonLabel6.Values.Text = "Step 2 :"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.AutoSize = False
        Me.KryptonLabel4.Location = New System.Drawing.Point(47, 72)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(376, 21)
        Me.KryptonLabel4.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel4.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "On the File menu, click  New Database."
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.AutoSize = False
        Me.KryptonLabel3.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel3.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel3.TabIndex = 2
        Me.KryptonLabel3.Values.Text = "Step 1 :"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.AutoSize = False
        Me.KryptonLabel2.Location = New System.Drawing.Point(25, 30)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel2.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel2.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Follow these steps to create a new database."
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(190, 21)
        Me.KryptonLabel1.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Creating a new database"
        '
        'hpOpeningDatabase
        '
        Me.hpOpeningDatabase.Controls.Add(Me.Label4)
        Me.hpOpeningDatabase.Controls.Add(Me.Label3)
        Me.hpOpeningDatabase.Controls.Add(Me.Label2)
        Me.hpOpeningDatabase.Controls.Add(Me.Label1)
        Me.hpOpeningDatabase.Controls.Add(Me.KryptonLabel10)
        Me.hpOpeningDatabase.Controls.Add(Me.KryptonLabel12)
        Me.hpOpeningDatabase.Controls.Add(Me.KryptonLabel14)
        Me.hpOpeningDatabase.Controls.Add(Me.KryptonLabel16)
        Me.hpOpeningDatabase.Location = New System.Drawing.Point(283, 77)
        Me.hpOpeningDatabase.Name = "hpOpeningDatabase"
        Me.hpOpeningDatabase.Size = New System.Drawing.Size(38, 50)
        Me.hpOpeningDatabase.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(379, 23)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Follow these steps to open an existing database."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(379, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "On the File menu, click Open Database."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(379, 23)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "On the popup, select a database from the drop-down box"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(379, 54)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Click the Open button. The database should then appear with all tables listed in " & _
            "the lower section of the main screen, along with other database details at the t" & _
            "op. "
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.AutoSize = False
        Me.KryptonLabel10.Location = New System.Drawing.Point(25, 141)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel10.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel10.TabIndex = 6
        Me.KryptonLabel10.Values.Text = "Step 3 :"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.AutoSize = False
        Me.KryptonLabel12.Location = New System.Drawing.Point(25, 99)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel12.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel12.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel12.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel12.TabIndex = 4
        Me.KryptonLabel12.Values.Text = "Step 2 :"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.AutoSize = False
        Me.KryptonLabel14.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel14.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel14.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel14.TabIndex = 2
        Me.KryptonLabel14.Values.Text = "Step 1 :"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(156, 21)
        Me.KryptonLabel16.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel16.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 0
        Me.KryptonLabel16.Values.Text = "Opening a database"
        '
        'hpColumnOrder
        '
        Me.hpColumnOrder.AutoScroll = True
        Me.hpColumnOrder.Controls.Add(Me.lnkNewTable5)
        Me.hpColumnOrder.Controls.Add(Me.Label114)
        Me.hpColumnOrder.Controls.Add(Me.Label115)
        Me.hpColumnOrder.Controls.Add(Me.Label116)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel118)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel119)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel120)
        Me.hpColumnOrder.Location = New System.Drawing.Point(225, 172)
        Me.hpColumnOrder.Name = "hpColumnOrder"
        Me.hpColumnOrder.Size = New System.Drawing.Size(48, 61)
        Me.hpColumnOrder.TabIndex = 53
        '
        'lnkNewTable5
        '
        Me.lnkNewTable5.AutoSize = True
        Me.lnkNewTable5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewTable5.Location = New System.Drawing.Point(44, 90)
        Me.lnkNewTable5.Name = "lnkNewTable5"
        Me.lnkNewTable5.Size = New System.Drawing.Size(250, 15)
        Me.lnkNewTable5.TabIndex = 18
        Me.lnkNewTable5.TabStop = True
        Me.lnkNewTable5.Text = "Click here to learn how to create a new table."
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(27, 31)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(379, 23)
        Me.Label114.TabIndex = 11
        Me.Label114.Text = "Follow these steps to change the column display order."
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(44, 73)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(379, 19)
        Me.Label115.TabIndex = 10
        Me.Label115.Text = "Open a table that currently has columns."
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(44, 134)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(379, 73)
        Me.Label116.TabIndex = 9
        Me.Label116.Text = "Left click and hold the column header you wish to move. Drag it to the boundary be" & _
            "tween 2 columns and release the mouse button. The column should now appear betwe" & _
            "en these 2 columns."
        '
        'KryptonLabel118
        '
        Me.KryptonLabel118.AutoSize = False
        Me.KryptonLabel118.Location = New System.Drawing.Point(25, 118)
        Me.KryptonLabel118.Name = "KryptonLabel118"
        Me.KryptonLabel118.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel118.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel118.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel118.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel118.TabIndex = 4
        Me.KryptonLabel118.Values.Text = "Step 2 :"
        '
        'KryptonLabel119
        '
        Me.KryptonLabel119.AutoSize = False
        Me.KryptonLabel119.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel119.Name = "KryptonLabel119"
        Me.KryptonLabel119.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel119.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel119.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel119.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel119.TabIndex = 2
        Me.KryptonLabel119.Values.Text = "Step 1 :"
        '
        'KryptonLabel120
        '
        Me.KryptonLabel120.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel120.Name = "KryptonLabel120"
        Me.KryptonLabel120.Size = New System.Drawing.Size(205, 21)
        Me.KryptonLabel120.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel120.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel120.TabIndex = 0
        Me.KryptonLabel120.Values.Text = "Changing the column order"
        '
        'hpClosingDatabase
        '
        Me.hpClosingDatabase.Controls.Add(Me.Label6)
        Me.hpClosingDatabase.Controls.Add(Me.Label7)
        Me.hpClosingDatabase.Controls.Add(Me.KryptonLabel13)
        Me.hpClosingDatabase.Controls.Add(Me.KryptonLabel15)
        Me.hpClosingDatabase.Location = New System.Drawing.Point(114, 3)
        Me.hpClosingDatabase.Name = "hpClosingDatabase"
        Me.hpClosingDatabase.Size = New System.Drawing.Size(43, 54)
        Me.hpClosingDatabase.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(27, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(379, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Follow these steps to close a database."
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(379, 23)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "On the File menu, click Close Database."
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.AutoSize = False
        Me.KryptonLabel13.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel13.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel13.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel13.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel13.TabIndex = 2
        Me.KryptonLabel13.Values.Text = "Step 1 :"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(149, 21)
        Me.KryptonLabel15.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel15.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 0
        Me.KryptonLabel15.Values.Text = "Closing a database"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
End Namespace
