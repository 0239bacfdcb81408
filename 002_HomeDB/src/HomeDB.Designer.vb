Namespace HomeDB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeDB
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeDB))
        Me.ctxColumnHeader = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cAddColumn = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsDeleteRows = New System.Windows.Forms.ToolStripMenuItem
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cAddCol = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlTitle = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.pnlFooter = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.lblVersion = New System.Windows.Forms.Label
        Me.btnQuit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlDatabaseHeader = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.lblTopLeft = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlTableHeader = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.lblTablesHeader = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlTables = New System.Windows.Forms.Panel
        Me.pbLogo = New System.Windows.Forms.PictureBox
        Me.ctxLogoOption = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsDisplayOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.ts_ImageOption = New System.Windows.Forms.ToolStripComboBox
        Me.tsImageHide = New System.Windows.Forms.ToolStripMenuItem
        Me.lblCurrentUser = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblCurrentDatabase = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblDatabase = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tsFileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsNewDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.tsOpenDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.tsCloseDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDeleteDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsUsers = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsChangePassword = New System.Windows.Forms.ToolStripMenuItem
        Me.txExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.tsNewTable = New System.Windows.Forms.ToolStripMenuItem
        Me.DatabaseOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBackup = New System.Windows.Forms.ToolStripMenuItem
        Me.tsRestore = New System.Windows.Forms.ToolStripMenuItem
        Me.tsImage = New System.Windows.Forms.ToolStripMenuItem
        Me.tsImage_Show = New System.Windows.Forms.ToolStripMenuItem
        Me.tsImage_Hide = New System.Windows.Forms.ToolStripMenuItem
        Me.tsCloneDatabase = New System.Windows.Forms.ToolStripMenuItem
        Me.tsHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsHelpPage = New System.Windows.Forms.ToolStripMenuItem
        Me.tsAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ofd = New System.Windows.Forms.OpenFileDialog
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
        Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ctxColumnHeader.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.pnlTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTitle.SuspendLayout()
        CType(Me.pnlFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFooter.SuspendLayout()
        CType(Me.pnlDatabaseHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDatabaseHeader.SuspendLayout()
        CType(Me.pnlTableHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTableHeader.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxLogoOption.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ctxColumnHeader
        '
        Me.ctxColumnHeader.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctxColumnHeader.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cAddColumn})
        Me.ctxColumnHeader.Name = "ctxColumn"
        Me.ctxColumnHeader.Size = New System.Drawing.Size(146, 26)
        '
        'cAddColumn
        '
        Me.cAddColumn.Name = "cAddColumn"
        Me.cAddColumn.Size = New System.Drawing.Size(145, 22)
        Me.cAddColumn.Text = "Alter Column"
        Me.cAddColumn.Visible = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsDeleteRows})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(154, 26)
        '
        'tsDeleteRows
        '
        Me.tsDeleteRows.Name = "tsDeleteRows"
        Me.tsDeleteRows.Size = New System.Drawing.Size(153, 22)
        Me.tsDeleteRows.Text = "Delete Column"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cAddCol})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(143, 26)
        '
        'cAddCol
        '
        Me.cAddCol.Name = "cAddCol"
        Me.cAddCol.Size = New System.Drawing.Size(142, 22)
        Me.cAddCol.Text = "Add Column"
        '
        'pnlTitle
        '
        Me.pnlTitle.AutoScroll = True
        Me.pnlTitle.Controls.Add(Me.pnlFooter)
        Me.pnlTitle.Controls.Add(Me.Label1)
        Me.pnlTitle.Controls.Add(Me.pnlDatabaseHeader)
        Me.pnlTitle.Controls.Add(Me.pnlTableHeader)
        Me.pnlTitle.Controls.Add(Me.KryptonLabel4)
        Me.pnlTitle.Controls.Add(Me.pnlTables)
        Me.pnlTitle.Controls.Add(Me.pbLogo)
        Me.pnlTitle.Controls.Add(Me.lblCurrentUser)
        Me.pnlTitle.Controls.Add(Me.KryptonLabel5)
        Me.pnlTitle.Controls.Add(Me.lblCurrentDatabase)
        Me.pnlTitle.Controls.Add(Me.lblDatabase)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTitle.Location = New System.Drawing.Point(0, 24)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(435, 370)
        Me.pnlTitle.StateNormal.Color1 = System.Drawing.Color.White
        Me.pnlTitle.TabIndex = 1
        '
        'pnlFooter
        '
        Me.pnlFooter.Controls.Add(Me.lblVersion)
        Me.pnlFooter.Controls.Add(Me.btnQuit)
        Me.pnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFooter.Location = New System.Drawing.Point(0, 338)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(435, 32)
        Me.pnlFooter.StateNormal.Color1 = System.Drawing.Color.Gainsboro
        Me.pnlFooter.StateNormal.Color2 = System.Drawing.Color.White
        Me.pnlFooter.StateNormal.ColorAngle = 90
        Me.pnlFooter.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.pnlFooter.TabIndex = 27
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Location = New System.Drawing.Point(12, 10)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(75, 13)
        Me.lblVersion.TabIndex = 29
        Me.lblVersion.Text = "Version : 1.0.1"
        '
        'btnQuit
        '
        Me.btnQuit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnQuit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuit.Location = New System.Drawing.Point(342, 4)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(90, 25)
        Me.btnQuit.TabIndex = 19
        Me.btnQuit.Text = "Exit"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(386, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'pnlDatabaseHeader
        '
        Me.pnlDatabaseHeader.Controls.Add(Me.lblTopLeft)
        Me.pnlDatabaseHeader.Location = New System.Drawing.Point(2, 1)
        Me.pnlDatabaseHeader.Name = "pnlDatabaseHeader"
        Me.pnlDatabaseHeader.Size = New System.Drawing.Size(432, 31)
        Me.pnlDatabaseHeader.StateNormal.Color1 = System.Drawing.Color.White
        Me.pnlDatabaseHeader.StateNormal.Color2 = System.Drawing.Color.Silver
        Me.pnlDatabaseHeader.StateNormal.ColorAngle = -45
        Me.pnlDatabaseHeader.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.pnlDatabaseHeader.TabIndex = 27
        '
        'lblTopLeft
        '
        Me.lblTopLeft.AutoSize = False
        Me.lblTopLeft.Location = New System.Drawing.Point(19, 3)
        Me.lblTopLeft.Name = "lblTopLeft"
        Me.lblTopLeft.Size = New System.Drawing.Size(84, 25)
        Me.lblTopLeft.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.lblTopLeft.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopLeft.TabIndex = 1
        Me.lblTopLeft.Values.Text = "DATABASE :"
        '
        'pnlTableHeader
        '
        Me.pnlTableHeader.Controls.Add(Me.lblTablesHeader)
        Me.pnlTableHeader.Location = New System.Drawing.Point(2, 107)
        Me.pnlTableHeader.Name = "pnlTableHeader"
        Me.pnlTableHeader.Size = New System.Drawing.Size(433, 31)
        Me.pnlTableHeader.StateNormal.Color1 = System.Drawing.Color.White
        Me.pnlTableHeader.StateNormal.Color2 = System.Drawing.Color.Silver
        Me.pnlTableHeader.StateNormal.ColorAngle = -45
        Me.pnlTableHeader.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.LinearVertical
        Me.pnlTableHeader.TabIndex = 26
        Me.pnlTableHeader.Visible = False
        '
        'lblTablesHeader
        '
        Me.lblTablesHeader.AutoSize = False
        Me.lblTablesHeader.Location = New System.Drawing.Point(18, 2)
        Me.lblTablesHeader.Name = "lblTablesHeader"
        Me.lblTablesHeader.Size = New System.Drawing.Size(68, 27)
        Me.lblTablesHeader.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.lblTablesHeader.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTablesHeader.TabIndex = 13
        Me.lblTablesHeader.Values.Text = "TABLES :"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.AutoSize = False
        Me.KryptonLabel4.Location = New System.Drawing.Point(49, 37)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(94, 25)
        Me.KryptonLabel4.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel4.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 23
        Me.KryptonLabel4.Values.Text = "Name :"
        '
        'pnlTables
        '
        Me.pnlTables.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTables.AutoScroll = True
        Me.pnlTables.BackColor = System.Drawing.Color.Transparent
        Me.pnlTables.Location = New System.Drawing.Point(0, 154)
        Me.pnlTables.Name = "pnlTables"
        Me.pnlTables.Size = New System.Drawing.Size(423, 178)
        Me.pnlTables.TabIndex = 12
        '
        'pbLogo
        '
        Me.pbLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbLogo.BackColor = System.Drawing.Color.White
        Me.pbLogo.ContextMenuStrip = Me.ctxLogoOption
        Me.pbLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLogo.Image = CType(resources.GetObject("pbLogo.Image"), System.Drawing.Image)
        Me.pbLogo.Location = New System.Drawing.Point(399, 73)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(24, 28)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbLogo.TabIndex = 11
        Me.pbLogo.TabStop = False
        Me.pbLogo.Visible = False
        '
        'ctxLogoOption
        '
        Me.ctxLogoOption.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctxLogoOption.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsDisplayOptions, Me.tsImageHide})
        Me.ctxLogoOption.Name = "ctxLogoOption"
        Me.ctxLogoOption.Size = New System.Drawing.Size(158, 48)
        '
        'tsDisplayOptions
        '
        Me.tsDisplayOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_ImageOption})
        Me.tsDisplayOptions.Name = "tsDisplayOptions"
        Me.tsDisplayOptions.Size = New System.Drawing.Size(157, 22)
        Me.tsDisplayOptions.Text = "Display Options"
        '
        'ts_ImageOption
        '
        Me.ts_ImageOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ts_ImageOption.Items.AddRange(New Object() {"Stretch Image", "Centre Image"})
        Me.ts_ImageOption.Name = "ts_ImageOption"
        Me.ts_ImageOption.Size = New System.Drawing.Size(121, 23)
        '
        'tsImageHide
        '
        Me.tsImageHide.Name = "tsImageHide"
        Me.tsImageHide.Size = New System.Drawing.Size(157, 22)
        Me.tsImageHide.Text = "Hide"
        '
        'lblCurrentUser
        '
        Me.lblCurrentUser.AutoSize = False
        Me.lblCurrentUser.Location = New System.Drawing.Point(141, 63)
        Me.lblCurrentUser.Name = "lblCurrentUser"
        Me.lblCurrentUser.Size = New System.Drawing.Size(186, 25)
        Me.lblCurrentUser.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.lblCurrentUser.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentUser.TabIndex = 10
        Me.lblCurrentUser.Values.Text = ""
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.AutoSize = False
        Me.KryptonLabel5.Location = New System.Drawing.Point(49, 63)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(86, 25)
        Me.KryptonLabel5.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 9
        Me.KryptonLabel5.Values.Text = "Current User :"
        Me.KryptonLabel5.Visible = False
        '
        'lblCurrentDatabase
        '
        Me.lblCurrentDatabase.AutoSize = False
        Me.lblCurrentDatabase.Location = New System.Drawing.Point(141, 37)
        Me.lblCurrentDatabase.Name = "lblCurrentDatabase"
        Me.lblCurrentDatabase.Size = New System.Drawing.Size(186, 25)
        Me.lblCurrentDatabase.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.lblCurrentDatabase.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentDatabase.TabIndex = 4
        Me.lblCurrentDatabase.Values.Text = ""
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = False
        Me.lblDatabase.Location = New System.Drawing.Point(149, 37)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(178, 25)
        Me.lblDatabase.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatabase.TabIndex = 2
        Me.lblDatabase.Values.Text = "{No database selected}"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFileMenu, Me.tsDatabase, Me.DatabaseOptionsToolStripMenuItem, Me.tsHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(435, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tsFileMenu
        '
        Me.tsFileMenu.BackColor = System.Drawing.Color.Gainsboro
        Me.tsFileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewDatabase, Me.tsOpenDatabase, Me.tsCloseDatabase, Me.tsDeleteDatabase, Me.ToolStripSeparator1, Me.tsUsers, Me.ToolStripSeparator2, Me.tsChangePassword, Me.txExit})
        Me.tsFileMenu.Name = "tsFileMenu"
        Me.tsFileMenu.Size = New System.Drawing.Size(37, 20)
        Me.tsFileMenu.Text = "&File"
        '
        'tsNewDatabase
        '
        Me.tsNewDatabase.Name = "tsNewDatabase"
        Me.tsNewDatabase.Size = New System.Drawing.Size(168, 22)
        Me.tsNewDatabase.Text = "New Database"
        '
        'tsOpenDatabase
        '
        Me.tsOpenDatabase.Name = "tsOpenDatabase"
        Me.tsOpenDatabase.Size = New System.Drawing.Size(168, 22)
        Me.tsOpenDatabase.Text = "Open Database"
        '
        'tsCloseDatabase
        '
        Me.tsCloseDatabase.Name = "tsCloseDatabase"
        Me.tsCloseDatabase.Size = New System.Drawing.Size(168, 22)
        Me.tsCloseDatabase.Text = "Close Database"
        Me.tsCloseDatabase.Visible = False
        '
        'tsDeleteDatabase
        '
        Me.tsDeleteDatabase.Name = "tsDeleteDatabase"
        Me.tsDeleteDatabase.Size = New System.Drawing.Size(168, 22)
        Me.tsDeleteDatabase.Text = "Delete Database"
        Me.tsDeleteDatabase.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(165, 6)
        '
        'tsUsers
        '
        Me.tsUsers.Name = "tsUsers"
        Me.tsUsers.Size = New System.Drawing.Size(168, 22)
        Me.tsUsers.Text = "Users"
        Me.tsUsers.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(165, 6)
        '
        'tsChangePassword
        '
        Me.tsChangePassword.Name = "tsChangePassword"
        Me.tsChangePassword.Size = New System.Drawing.Size(168, 22)
        Me.tsChangePassword.Text = "Change Password"
        Me.tsChangePassword.Visible = False
        '
        'txExit
        '
        Me.txExit.Name = "txExit"
        Me.txExit.Size = New System.Drawing.Size(168, 22)
        Me.txExit.Text = "E&xit"
        '
        'tsDatabase
        '
        Me.tsDatabase.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewTable})
        Me.tsDatabase.Name = "tsDatabase"
        Me.tsDatabase.Size = New System.Drawing.Size(67, 20)
        Me.tsDatabase.Text = "Database"
        '
        'tsNewTable
        '
        Me.tsNewTable.Name = "tsNewTable"
        Me.tsNewTable.Size = New System.Drawing.Size(128, 22)
        Me.tsNewTable.Text = "Add Table"
        Me.tsNewTable.Visible = False
        '
        'DatabaseOptionsToolStripMenuItem
        '
        Me.DatabaseOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBackup, Me.tsRestore, Me.tsImage, Me.tsCloneDatabase})
        Me.DatabaseOptionsToolStripMenuItem.Name = "DatabaseOptionsToolStripMenuItem"
        Me.DatabaseOptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.DatabaseOptionsToolStripMenuItem.Text = "&Options"
        '
        'tsBackup
        '
        Me.tsBackup.Name = "tsBackup"
        Me.tsBackup.Size = New System.Drawing.Size(164, 22)
        Me.tsBackup.Text = "Backup Database"
        Me.tsBackup.Visible = False
        '
        'tsRestore
        '
        Me.tsRestore.Name = "tsRestore"
        Me.tsRestore.Size = New System.Drawing.Size(164, 22)
        Me.tsRestore.Text = "Restore Database"
        '
        'tsImage
        '
        Me.tsImage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsImage_Show, Me.tsImage_Hide})
        Me.tsImage.Name = "tsImage"
        Me.tsImage.Size = New System.Drawing.Size(164, 22)
        Me.tsImage.Text = "Image"
        Me.tsImage.Visible = False
        '
        'tsImage_Show
        '
        Me.tsImage_Show.Enabled = False
        Me.tsImage_Show.Name = "tsImage_Show"
        Me.tsImage_Show.Size = New System.Drawing.Size(103, 22)
        Me.tsImage_Show.Text = "Show"
        '
        'tsImage_Hide
        '
        Me.tsImage_Hide.Enabled = False
        Me.tsImage_Hide.Name = "tsImage_Hide"
        Me.tsImage_Hide.Size = New System.Drawing.Size(103, 22)
        Me.tsImage_Hide.Text = "Hide"
        '
        'tsCloneDatabase
        '
        Me.tsCloneDatabase.Name = "tsCloneDatabase"
        Me.tsCloneDatabase.Size = New System.Drawing.Size(164, 22)
        Me.tsCloneDatabase.Text = "Clone Database"
        Me.tsCloneDatabase.Visible = False
        '
        'tsHelp
        '
        Me.tsHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsHelpPage, Me.tsAbout})
        Me.tsHelp.Name = "tsHelp"
        Me.tsHelp.Size = New System.Drawing.Size(44, 20)
        Me.tsHelp.Text = "Help"
        '
        'tsHelpPage
        '
        Me.tsHelpPage.Name = "tsHelpPage"
        Me.tsHelpPage.Size = New System.Drawing.Size(128, 22)
        Me.tsHelpPage.Text = "Help Page"
        '
        'tsAbout
        '
        Me.tsAbout.Name = "tsAbout"
        Me.tsAbout.Size = New System.Drawing.Size(128, 22)
        Me.tsAbout.Text = "About"
        '
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        '
        'KryptonContextMenuItems1
        '
        Me.KryptonContextMenuItems1.Tag = ""
        '
        'ToolTip1
        '
        '
        'HomeDB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 394)
        Me.ContextMenuStrip = Me.ctxColumnHeader
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "HomeDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HomeDB - Database Designer"
        Me.ctxColumnHeader.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.pnlTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        CType(Me.pnlFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlFooter.PerformLayout()
        CType(Me.pnlDatabaseHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDatabaseHeader.ResumeLayout(False)
        CType(Me.pnlTableHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTableHeader.ResumeLayout(False)
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxLogoOption.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTitle As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsFileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsNewDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsOpenDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabaseOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsUsers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTopLeft As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDatabase As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCurrentDatabase As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents KryptonContextMenuItems1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItems2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents ctxColumnHeader As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cAddColumn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cAddCol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsDeleteRows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblCurrentUser As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tsChangePassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCloseDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ctxLogoOption As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsImage_Show As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsImage_Hide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsImageHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDisplayOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_ImageOption As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsHelpPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRestore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDeleteDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsCloneDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsNewTable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTablesHeader As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlTables As System.Windows.Forms.Panel
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlTableHeader As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlDatabaseHeader As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlFooter As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblVersion As System.Windows.Forms.Label

End Class
End Namespace
