Namespace HomeDB
Partial Class HelpMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpMain))
        Me.hpCloneDatabase.Controls.Add(Me.KryptonLabel138)
        Me.hpCloneDatabase.Controls.Add(Me.KryptonLabel139)
        Me.hpCloneDatabase.Location = New System.Drawing.Point(170, 189)
        Me.hpCloneDatabase.Name = "hpCloneDatabase"
        Me.hpCloneDatabase.Size = New System.Drawing.Size(42, 52)
        Me.hpCloneDatabase.TabIndex = 59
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
        'hpModifyRows
        '
        Me.hpModifyRows.AutoScroll = True
        Me.hpModifyRows.Controls.Add(Me.Label132)
        Me.hpModifyRows.Controls.Add(Me.Label138)
        Me.hpModifyRows.Controls.Add(Me.Label139)
        Me.hpModifyRows.Controls.Add(Me.KryptonLabel136)
        Me.hpModifyRows.Controls.Add(Me.KryptonLabel141)
        Me.hpModifyRows.Controls.Add(Me.KryptonLabel142)
        Me.hpModifyRows.Location = New System.Drawing.Point(390, 200)
        Me.hpModifyRows.Name = "hpModifyRows"
        Me.hpModifyRows.Size = New System.Drawing.Size(43, 57)
        Me.hpModifyRows.TabIndex = 60
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(27, 31)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(379, 23)
        Me.Label132.TabIndex = 11
        Me.Label132.Text = "Follow these steps to modify a row in your table."
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(44, 73)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(379, 22)
        Me.Label138.TabIndex = 10
        Me.Label138.Text = "Open the table you wish to work with."
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(44, 119)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(379, 90)
        Me.Label139.TabIndex = 8
        Me.Label139.Text = resources.GetString("Label139.Text")
        '
        'KryptonLabel136
        '
        Me.KryptonLabel136.AutoSize = False
        Me.KryptonLabel136.Location = New System.Drawing.Point(25, 103)
        Me.KryptonLabel136.Name = "KryptonLabel136"
        Me.KryptonLabel136.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel136.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel136.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel136.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel136.TabIndex = 6
        Me.KryptonLabel136.Values.Text = "Step 2 :"
        '
        'KryptonLabel141
        '
        Me.KryptonLabel141.AutoSize = False
        Me.KryptonLabel141.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel141.Name = "KryptonLabel141"
        Me.KryptonLabel141.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel141.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel141.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel141.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel141.TabIndex = 2
        Me.KryptonLabel141.Values.Text = "Step 1 :"
        '
        'KryptonLabel142
        '
        Me.KryptonLabel142.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel142.Name = "KryptonLabel142"
        Me.KryptonLabel142.Size = New System.Drawing.Size(119, 21)
        Me.KryptonLabel142.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel142.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel142.TabIndex = 0
        Me.KryptonLabel142.Values.Text = "Modifying rows"
        '
        'hpTableFilters
        '
        Me.hpTableFilters.AutoScroll = True
        Me.hpTableFilters.Controls.Add(Me.Label147)
        Me.hpTableFilters.Controls.Add(Me.Label145)
        Me.hpTableFilters.Controls.Add(Me.Label146)
        Me.hpTableFilters.Controls.Add(Me.Label143)
        Me.hpTableFilters.Controls.Add(Me.Label144)
        Me.hpTableFilters.Controls.Add(Me.Label142)
        Me.hpTableFilters.Controls.Add(Me.Label141)
        Me.hpTableFilters.Controls.Add(Me.Label68)
        Me.hpTableFilters.Controls.Add(Me.KryptonLabel73)
        Me.hpTableFilters.Controls.Add(Me.LinkLabel6)
        Me.hpTableFilters.Controls.Add(Me.Label72)
        Me.hpTableFilters.Controls.Add(Me.KryptonLabel76)
        Me.hpTableFilters.Controls.Add(Me.Label73)
        Me.hpTableFilters.Controls.Add(Me.Label140)
        Me.hpTableFilters.Controls.Add(Me.KryptonLabel143)
        Me.hpTableFilters.Controls.Add(Me.KryptonLabel144)
        Me.hpTableFilters.Location = New System.Drawing.Point(316, 8)
        Me.hpTableFilters.Name = "hpTableFilters"
        Me.hpTableFilters.Size = New System.Drawing.Size(41, 50)
        Me.hpTableFilters.TabIndex = 98
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(26, 688)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(379, 78)
        Me.Label147.TabIndex = 27
        Me.Label147.Text = resources.GetString("Label147.Text")
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(26, 587)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(379, 23)
        Me.Label145.TabIndex = 26
        Me.Label145.Text = "Deleting a Filter item"
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(26, 608)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(379, 78)
        Me.Label146.TabIndex = 25
        Me.Label146.Text = "You can delete any filter item simply by selecting it in the grid, and pressing t" & _
            "he Delete key on the keyboard."
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(25, 476)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(379, 23)
        Me.Label143.TabIndex = 24
        Me.Label143.Text = "Modify a Filter item"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(25, 497)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(379, 107)
        Me.Label144.TabIndex = 23
        Me.Label144.Text = resources.GetString("Label144.Text")
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(25, 379)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(379, 23)
        Me.Label142.TabIndex = 22
        Me.Label142.Text = "Add a Filter item"
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(25, 400)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(379, 70)
        Me.Label141.TabIndex = 21
        Me.Label141.Text = resources.GetString("Label141.Text")
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(43, 300)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(379, 67)
        Me.Label68.TabIndex = 19
        Me.Label68.Text = resources.GetString("Label68.Text")
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.AutoSize = False
        Me.KryptonLabel73.Location = New System.Drawing.Point(24, 284)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel73.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel73.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel73.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel73.TabIndex = 18
        Me.KryptonLabel73.Values.Text = "Step 3 :"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.Location = New System.Drawing.Point(27, 159)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(248, 15)
        Me.LinkLabel6.TabIndex = 17
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Click here to learn how to add data to a table"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(43, 258)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(379, 23)
        Me.Label72.TabIndex = 13
        Me.Label72.Text = "Open a table from the Tables menu."
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.AutoSize = False
        Me.KryptonLabel76.Location = New System.Drawing.Point(24, 242)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel76.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel76.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel76.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel76.TabIndex = 12
        Me.KryptonLabel76.Values.Text = "Step 2 :"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(27, 31)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(379, 126)
        Me.Label73.TabIndex = 11
        Me.Label73.Text = resources.GetString("Label73.Text")
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(43, 213)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(379, 23)
        Me.Label140.TabIndex = 10
        Me.Label140.Text = "Open the database you wish to work with."
        '
        'KryptonLabel143
        '
        Me.KryptonLabel143.AutoSize = False
        Me.KryptonLabel143.Location = New System.Drawing.Point(24, 197)
        Me.KryptonLabel143.Name = "KryptonLabel143"
        Me.KryptonLabel143.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel143.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel143.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel143.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel143.TabIndex = 2
        Me.KryptonLabel143.Values.Text = "Step 1 :"
        '
        'KryptonLabel144
        '
        Me.KryptonLabel144.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel144.Name = "KryptonLabel144"
        Me.KryptonLabel144.Size = New System.Drawing.Size(202, 21)
        Me.KryptonLabel144.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel144.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel144.TabIndex = 0
        Me.KryptonLabel144.Values.Text = "Filtering the data in a table"
        '
        'pnlContainer
        '
        Me.pnlContainer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlContainer.Controls.Add(Me.hpTableFilters)
        Me.pnlContainer.Controls.Add(Me.hpCreateNew)
        Me.pnlContainer.Controls.Add(Me.hpOpeningFilter)
        Me.pnlContainer.Controls.Add(Me.hpModifyRows)
        Me.pnlContainer.Controls.Add(Me.hpImage)
        Me.pnlContainer.Controls.Add(Me.hpOpeningDatabase)
        Me.pnlContainer.Controls.Add(Me.hpBackingUpDisk)
        Me.pnlContainer.Controls.Add(Me.hpCloneDatabase)
        Me.pnlContainer.Controls.Add(Me.hpBackups)
        Me.pnlContainer.Controls.Add(Me.hpBackingUpExcel)
        Me.pnlContainer.Controls.Add(Me.hpRestore)
        Me.pnlContainer.Controls.Add(Me.hpClosingDatabase)
        Me.pnlContainer.Controls.Add(Me.hpDataTypes)
        Me.pnlContainer.Controls.Add(Me.hpAddingUsers)
        Me.pnlContainer.Controls.Add(Me.hpSavingChanges)
        Me.pnlContainer.Controls.Add(Me.hpDeletingUsers)
        Me.pnlContainer.Controls.Add(Me.hpDeletingRows)
        Me.pnlContainer.Controls.Add(Me.hpConfiguration)
        Me.pnlContainer.Controls.Add(Me.hpAddingRows)
        Me.pnlContainer.Controls.Add(Me.hpChangingPassword)
        Me.pnlContainer.Controls.Add(Me.hpData)
        Me.pnlContainer.Controls.Add(Me.hpChangingSettings)
        Me.pnlContainer.Controls.Add(Me.hpColumnOrder)
        Me.pnlContainer.Controls.Add(Me.hpDatabases)
        Me.pnlContainer.Controls.Add(Me.hpResizingColumns)
        Me.pnlContainer.Controls.Add(Me.hpDeletingDatabase)
        Me.pnlContainer.Controls.Add(Me.hpDeletingColumns)
        Me.pnlContainer.Controls.Add(Me.hpTables)
        Me.pnlContainer.Controls.Add(Me.hpAddingColumns)
        Me.pnlContainer.Controls.Add(Me.hpAddNewTable)
        Me.pnlContainer.Controls.Add(Me.hpColumns)
        Me.pnlContainer.Controls.Add(Me.hpDeleteTables)
        Me.pnlContainer.Controls.Add(Me.hpClearingFilter)
        Me.pnlContainer.Controls.Add(Me.hpOpeningTables)
        Me.pnlContainer.Controls.Add(Me.hpSavingFilter)
        Me.pnlContainer.Controls.Add(Me.hpSorting)
        Me.pnlContainer.Controls.Add(Me.hpAddFilterItems)
        Me.pnlContainer.Location = New System.Drawing.Point(173, 41)
        Me.pnlContainer.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlContainer.Name = "pnlContainer"
        Me.pnlContainer.Size = New System.Drawing.Size(450, 354)
        Me.pnlContainer.TabIndex = 99
        '
        'HelpMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(624, 396)
        Me.Controls.Add(Me.pnlContainer)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TreeView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HelpMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HomeDB - Help Page"
        Me.Panel1.ResumeLayout(False)
        Me.hpCreateNew.ResumeLayout(False)
        Me.hpCreateNew.PerformLayout()
        Me.hpOpeningDatabase.ResumeLayout(False)
        Me.hpOpeningDatabase.PerformLayout()
        Me.hpColumnOrder.ResumeLayout(False)
        Me.hpColumnOrder.PerformLayout()
        Me.hpClosingDatabase.ResumeLayout(False)
        Me.hpClosingDatabase.PerformLayout()
        Me.hpBackingUpExcel.ResumeLayout(False)
        Me.hpBackingUpExcel.PerformLayout()
        Me.hpBackups.ResumeLayout(False)
        Me.hpBackups.PerformLayout()
        Me.hpBackingUpDisk.ResumeLayout(False)
        Me.hpBackingUpDisk.PerformLayout()
        Me.hpRestore.ResumeLayout(False)
        Me.hpRestore.PerformLayout()
        Me.hpUsers.ResumeLayout(False)
        Me.hpUsers.PerformLayout()
        Me.hpAddingUsers.ResumeLayout(False)
        Me.hpAddingUsers.PerformLayout()
        Me.hpDeletingUsers.ResumeLayout(False)
        Me.hpDeletingUsers.PerformLayout()
        Me.hpChangingPassword.ResumeLayout(False)
        Me.hpChangingPassword.PerformLayout()
        Me.hpImage.ResumeLayout(False)
        Me.hpImage.PerformLayout()
        Me.hpChangingSettings.ResumeLayout(False)
        Me.hpChangingSettings.PerformLayout()
        Me.hpConfiguration.ResumeLayout(False)
        Me.hpConfiguration.PerformLayout()
        Me.hpDatabases.ResumeLayout(False)
        Me.hpDatabases.PerformLayout()
        Me.hpDeletingDatabase.ResumeLayout(False)
        Me.hpDeletingDatabase.PerformLayout()
        Me.hpTables.ResumeLayout(False)
        Me.hpTables.PerformLayout()
        Me.hpAddNewTable.ResumeLayout(False)
        Me.hpAddNewTable.PerformLayout()
        Me.hpDeleteTables.ResumeLayout(False)
        Me.hpDeleteTables.PerformLayout()
        Me.hpOpeningTables.ResumeLayout(False)
        Me.hpOpeningTables.PerformLayout()
        Me.hpSorting.ResumeLayout(False)
        Me.hpSorting.PerformLayout()
        Me.hpAddFilterItems.ResumeLayout(False)
        Me.hpAddFilterItems.PerformLayout()
        Me.hpOpeningFilter.ResumeLayout(False)
        Me.hpOpeningFilter.PerformLayout()
        Me.hpSavingFilter.ResumeLayout(False)
        Me.hpSavingFilter.PerformLayout()
        Me.hpClearingFilter.ResumeLayout(False)
        Me.hpClearingFilter.PerformLayout()
        Me.hpColumns.ResumeLayout(False)
        Me.hpColumns.PerformLayout()
        Me.hpAddingColumns.ResumeLayout(False)
        Me.hpAddingColumns.PerformLayout()
        Me.hpDeletingColumns.ResumeLayout(False)
        Me.hpDeletingColumns.PerformLayout()
        Me.hpResizingColumns.ResumeLayout(False)
        Me.hpResizingColumns.PerformLayout()
        Me.hpData.ResumeLayout(False)
        Me.hpData.PerformLayout()
        Me.hpAddingRows.ResumeLayout(False)
        Me.hpAddingRows.PerformLayout()
        Me.hpDeletingRows.ResumeLayout(False)
        Me.hpDeletingRows.PerformLayout()
        Me.hpSavingChanges.ResumeLayout(False)
        Me.hpSavingChanges.PerformLayout()
        Me.hpDataTypes.ResumeLayout(False)
        Me.hpDataTypes.PerformLayout()
        Me.hpCloneDatabase.ResumeLayout(False)
        Me.hpCloneDatabase.PerformLayout()
        Me.hpModifyRows.ResumeLayout(False)
        Me.hpModifyRows.PerformLayout()
        Me.hpTableFilters.ResumeLayout(False)
        Me.hpTableFilters.PerformLayout()
        Me.pnlContainer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
