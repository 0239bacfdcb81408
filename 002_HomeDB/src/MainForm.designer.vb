Namespace HomeDB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ctxColumnHeader = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cAddColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsDeleteRows = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cAddCol = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlTitle = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.ctxLogoOption = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsDisplayOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ts_ImageOption = New System.Windows.Forms.ToolStripComboBox()
        Me.tsImageHide = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblCurrentUser = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLastUpdated = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDateCreated = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDatabase = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTopLeft = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.tsFileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsNewDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCloseDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsDeleteDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsUsers = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsChangePassword = New System.Windows.Forms.ToolStripMenuItem()
        Me.txExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabaseOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsBackup = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsImage_Show = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsImage_Hide = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsCloneDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsHelpPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItems2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.grpMenu = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.MenuStrip3 = New System.Windows.Forms.MenuStrip()
        Me.tsNewTable = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsTableHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctxColumnHeader.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.pnlTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTitle.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxLogoOption.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.grpMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMenu.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMenu.Panel.SuspendLayout()
        Me.grpMenu.SuspendLayout()
        Me.MenuStrip3.SuspendLayout()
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
        Me.pnlTitle.Controls.Add(Me.pbLogo)
        Me.pnlTitle.Controls.Add(Me.lblCurrentUser)
        Me.pnlTitle.Controls.Add(Me.KryptonLabel5)
        Me.pnlTitle.Controls.Add(Me.lblLastUpdated)
        Me.pnlTitle.Controls.Add(Me.KryptonLabel3)
        Me.pnlTitle.Controls.Add(Me.lblDateCreated)
        Me.pnlTitle.Controls.Add(Me.KryptonLabel1)
        Me.pnlTitle.Controls.Add(Me.lblDatabase)
        Me.pnlTitle.Controls.Add(Me.lblTopLeft)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 24)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(435, 135)
        Me.pnlTitle.StateNormal.Color1 = System.Drawing.Color.White
        Me.pnlTitle.TabIndex = 1
        '
        'pbLogo
        '
        Me.pbLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbLogo.BackColor = System.Drawing.Color.White
        Me.pbLogo.ContextMenuStrip = Me.ctxLogoOption
        Me.pbLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLogo.Image = CType(resources.GetObject("pbLogo.Image"), System.Drawing.Image)
        Me.pbLogo.Location = New System.Drawing.Point(333, 9)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(90, 92)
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
        Me.lblCurrentUser.Location = New System.Drawing.Point(114, 94)
        Me.lblCurrentUser.Name = "lblCurrentUser"
        Me.lblCurrentUser.Size = New System.Drawing.Size(305, 25)
        Me.lblCurrentUser.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentUser.TabIndex = 10
        Me.lblCurrentUser.Values.Text = ""
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.AutoSize = False
        Me.KryptonLabel5.Location = New System.Drawing.Point(22, 94)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(86, 25)
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 9
        Me.KryptonLabel5.Values.Text = "Current User :"
        '
        'lblLastUpdated
        '
        Me.lblLastUpdated.AutoSize = False
        Me.lblLastUpdated.Location = New System.Drawing.Point(114, 63)
        Me.lblLastUpdated.Name = "lblLastUpdated"
        Me.lblLastUpdated.Size = New System.Drawing.Size(225, 25)
        Me.lblLastUpdated.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastUpdated.TabIndex = 6
        Me.lblLastUpdated.Values.Text = ""
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.AutoSize = False
        Me.KryptonLabel3.Location = New System.Drawing.Point(22, 63)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(86, 25)
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Values.Text = "Last Updated :"
        '
        'lblDateCreated
        '
        Me.lblDateCreated.AutoSize = False
        Me.lblDateCreated.Location = New System.Drawing.Point(114, 37)
        Me.lblDateCreated.Name = "lblDateCreated"
        Me.lblDateCreated.Size = New System.Drawing.Size(225, 25)
        Me.lblDateCreated.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateCreated.TabIndex = 4
        Me.lblDateCreated.Values.Text = ""
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.AutoSize = False
        Me.KryptonLabel1.Location = New System.Drawing.Point(22, 37)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(86, 25)
        Me.KryptonLabel1.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Values.Text = "Date Created :"
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = False
        Me.lblDatabase.Location = New System.Drawing.Point(116, 9)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(237, 25)
        Me.lblDatabase.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatabase.TabIndex = 2
        Me.lblDatabase.Values.Text = "{No database selected}"
        '
        'lblTopLeft
        '
        Me.lblTopLeft.AutoSize = False
        Me.lblTopLeft.Location = New System.Drawing.Point(21, 9)
        Me.lblTopLeft.Name = "lblTopLeft"
        Me.lblTopLeft.Size = New System.Drawing.Size(89, 25)
        Me.lblTopLeft.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopLeft.TabIndex = 1
        Me.lblTopLeft.Values.Text = "DATABASE :"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFileMenu, Me.DatabaseOptionsToolStripMenuItem, Me.tsHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(435, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tsFileMenu
        '
        Me.tsFileMenu.BackColor = System.Drawing.Color.Gainsboro
        Me.tsFileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewDatabase, Me.OpenDatabaseToolStripMenuItem, Me.tsCloseDatabase, Me.tsDeleteDatabase, Me.ToolStripSeparator1, Me.tsUsers, Me.ToolStripSeparator2, Me.tsChangePassword, Me.txExit})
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
        'OpenDatabaseToolStripMenuItem
        '
        Me.OpenDatabaseToolStripMenuItem.Name = "OpenDatabaseToolStripMenuItem"
        Me.OpenDatabaseToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OpenDatabaseToolStripMenuItem.Text = "Open Database"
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
        Me.tsHelpPage.Size = New System.Drawing.Size(152, 22)
        Me.tsHelpPage.Text = "Help Page"
        '
        'tsAbout
        '
        Me.tsAbout.Name = "tsAbout"
        Me.tsAbout.Size = New System.Drawing.Size(152, 22)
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
        'grpMenu
        '
        Me.grpMenu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMenu.Location = New System.Drawing.Point(0, 160)
        Me.grpMenu.Name = "grpMenu"
        '
        'grpMenu.Panel
        '
        Me.grpMenu.Panel.AutoScroll = True
        Me.grpMenu.Panel.Controls.Add(Me.MenuStrip3)
        Me.grpMenu.Size = New System.Drawing.Size(435, 237)
        Me.grpMenu.StateNormal.HeaderPrimary.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grpMenu.StateNormal.HeaderPrimary.Back.Color2 = System.Drawing.Color.White
        Me.grpMenu.StateNormal.HeaderSecondary.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grpMenu.StateNormal.HeaderSecondary.Back.Color2 = System.Drawing.Color.White
        Me.grpMenu.TabIndex = 12
        Me.grpMenu.ValuesPrimary.Heading = "Tables"
        Me.grpMenu.ValuesPrimary.Image = Nothing
        Me.grpMenu.ValuesSecondary.Heading = "List of tables"
        '
        'MenuStrip3
        '
        Me.MenuStrip3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip3.ContextMenuStrip = Me.ctxColumnHeader
        Me.MenuStrip3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewTable, Me.tsTableHelp})
        Me.MenuStrip3.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip3.Name = "MenuStrip3"
        Me.MenuStrip3.Size = New System.Drawing.Size(433, 24)
        Me.MenuStrip3.TabIndex = 5
        Me.MenuStrip3.Text = "MenuStrip3"
        '
        'tsNewTable
        '
        Me.tsNewTable.ForeColor = System.Drawing.Color.Black
        Me.tsNewTable.Image = CType(resources.GetObject("tsNewTable.Image"), System.Drawing.Image)
        Me.tsNewTable.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsNewTable.Name = "tsNewTable"
        Me.tsNewTable.Size = New System.Drawing.Size(89, 20)
        Me.tsNewTable.Text = "Add Table"
        '
        'tsTableHelp
        '
        Me.tsTableHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsTableHelp.Image = CType(resources.GetObject("tsTableHelp.Image"), System.Drawing.Image)
        Me.tsTableHelp.Name = "tsTableHelp"
        Me.tsTableHelp.Size = New System.Drawing.Size(28, 20)
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 397)
        Me.ContextMenuStrip = Me.ctxColumnHeader
        Me.Controls.Add(Me.grpMenu)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HomeDB"
        Me.ctxColumnHeader.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.pnlTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTitle.ResumeLayout(False)
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxLogoOption.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.grpMenu.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMenu.Panel.ResumeLayout(False)
        Me.grpMenu.Panel.PerformLayout()
        CType(Me.grpMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMenu.ResumeLayout(False)
        Me.MenuStrip3.ResumeLayout(False)
        Me.MenuStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTitle As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsFileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsNewDatabase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabaseOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsUsers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBackup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblTopLeft As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDatabase As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblLastUpdated As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDateCreated As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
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
    Friend WithEvents grpMenu As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents MenuStrip3 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsNewTable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsTableHelp As System.Windows.Forms.ToolStripMenuItem

End Class
End Namespace
