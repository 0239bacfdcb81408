Namespace HomeDB
Partial Public Class HelpMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpMain))
        Me.hpBackingUpExcel.Controls.Add(Me.Label12)
        Me.hpBackingUpExcel.Controls.Add(Me.KryptonLabel19)
        Me.hpBackingUpExcel.Controls.Add(Me.Label8)
        Me.hpBackingUpExcel.Controls.Add(Me.Label9)
        Me.hpBackingUpExcel.Controls.Add(Me.Label10)
        Me.hpBackingUpExcel.Controls.Add(Me.Label11)
        Me.hpBackingUpExcel.Controls.Add(Me.KryptonLabel9)
        Me.hpBackingUpExcel.Controls.Add(Me.KryptonLabel11)
        Me.hpBackingUpExcel.Controls.Add(Me.KryptonLabel17)
        Me.hpBackingUpExcel.Controls.Add(Me.KryptonLabel18)
        Me.hpBackingUpExcel.Location = New System.Drawing.Point(78, 14)
        Me.hpBackingUpExcel.Name = "hpBackingUpExcel"
        Me.hpBackingUpExcel.Size = New System.Drawing.Size(38, 45)
        Me.hpBackingUpExcel.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(44, 241)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(379, 52)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "When prompted select a file path to export to, then click the button to Save. Eac" & _
            "h table will be saved to a seperate worksheet on the Excel file. "
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.AutoSize = False
        Me.KryptonLabel19.Location = New System.Drawing.Point(25, 225)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel19.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel19.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel19.TabIndex = 12
        Me.KryptonLabel19.Values.Text = "Step 4 :"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(27, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(379, 36)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Follow these steps to back up a database to MS Excel. Note, you must have Microso" & _
            "ft Excel installed for this feature to work."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(44, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(379, 23)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Make sure you have a database open."
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(44, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(379, 42)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "On the main menu at the top, click Options. Then select Back up Database. "
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(44, 185)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(379, 37)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "On the popup, select the option to Export to Microsoft Excel. Then click OK."
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.AutoSize = False
        Me.KryptonLabel9.Location = New System.Drawing.Point(25, 169)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel9.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel9.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel9.TabIndex = 6
        Me.KryptonLabel9.Values.Text = "Step 3 :"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.AutoSize = False
        Me.KryptonLabel11.Location = New System.Drawing.Point(25, 113)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel11.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel11.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel11.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel11.TabIndex = 4
        Me.KryptonLabel11.Values.Text = "Step 2 :"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.AutoSize = False
        Me.KryptonLabel17.Location = New System.Drawing.Point(25, 71)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel17.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel17.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel17.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel17.TabIndex = 2
        Me.KryptonLabel17.Values.Text = "Step 1 :"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(181, 21)
        Me.KryptonLabel18.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel18.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 0
        Me.KryptonLabel18.Values.Text = "Backing up to MS Excel"
        '
        'hpBackups
        '
        Me.hpBackups.AutoScroll = True
        Me.hpBackups.Controls.Add(Me.lnkBackupDisk)
        Me.hpBackups.Controls.Add(Me.lnkBackupExcel)
        Me.hpBackups.Controls.Add(Me.Label15)
        Me.hpBackups.Controls.Add(Me.KryptonLabel21)
        Me.hpBackups.Controls.Add(Me.Label13)
        Me.hpBackups.Controls.Add(Me.KryptonLabel20)
        Me.hpBackups.Controls.Add(Me.Label14)
        Me.hpBackups.Controls.Add(Me.KryptonLabel24)
        Me.hpBackups.Location = New System.Drawing.Point(374, 296)
        Me.hpBackups.Name = "hpBackups"
        Me.hpBackups.Size = New System.Drawing.Size(51, 58)
        Me.hpBackups.TabIndex = 27
        '
        'lnkBackupDisk
        '
        Me.lnkBackupDisk.AutoSize = True
        Me.lnkBackupDisk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBackupDisk.Location = New System.Drawing.Point(44, 278)
        Me.lnkBackupDisk.Name = "lnkBackupDisk"
        Me.lnkBackupDisk.Size = New System.Drawing.Size(292, 15)
        Me.lnkBackupDisk.TabIndex = 17
        Me.lnkBackupDisk.TabStop = True
        Me.lnkBackupDisk.Text = "Click here to learn how to back up a database to disk"
        '
        'lnkBackupExcel
        '
        Me.lnkBackupExcel.AutoSize = True
        Me.lnkBackupExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBackupExcel.Location = New System.Drawing.Point(44, 154)
        Me.lnkBackupExcel.Name = "lnkBackupExcel"
        Me.lnkBackupExcel.Size = New System.Drawing.Size(353, 15)
        Me.lnkBackupExcel.TabIndex = 16
        Me.lnkBackupExcel.TabStop = True
        Me.lnkBackupExcel.Text = "Click here to learn how to back up a database to Microsoft Excel"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(44, 201)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(379, 77)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.AutoSize = False
        Me.KryptonLabel21.Location = New System.Drawing.Point(25, 185)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel21.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel21.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel21.TabIndex = 14
        Me.KryptonLabel21.Values.Text = "Backing up to Disk :"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(44, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(379, 31)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "This option should be used if you wish to create a snapshot of your data for use " & _
            "in Microsoft Excel."
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.AutoSize = False
        Me.KryptonLabel20.Location = New System.Drawing.Point(25, 107)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel20.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel20.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel20.TabIndex = 12
        Me.KryptonLabel20.Values.Text = "Backing up to Excel :"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(27, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(379, 60)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(175, 21)
        Me.KryptonLabel24.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 0
        Me.KryptonLabel24.Values.Text = "Backing up a database"
        '
        'hpBackingUpDisk
        '
        Me.hpBackingUpDisk.AutoScroll = True
        Me.hpBackingUpDisk.Controls.Add(Me.Label26)
        Me.hpBackingUpDisk.Controls.Add(Me.Label16)
        Me.hpBackingUpDisk.Controls.Add(Me.KryptonLabel22)
        Me.hpBackingUpDisk.Controls.Add(Me.Label17)
        Me.hpBackingUpDisk.Controls.Add(Me.Label18)
        Me.hpBackingUpDisk.Controls.Add(Me.Label19)
        Me.hpBackingUpDisk.Controls.Add(Me.Label20)
        Me.hpBackingUpDisk.Controls.Add(Me.KryptonLabel23)
        Me.hpBackingUpDisk.Controls.Add(Me.KryptonLabel25)
        Me.hpBackingUpDisk.Controls.Add(Me.KryptonLabel26)
        Me.hpBackingUpDisk.Controls.Add(Me.KryptonLabel27)
        Me.hpBackingUpDisk.Location = New System.Drawing.Point(254, 29)
        Me.hpBackingUpDisk.Name = "hpBackingUpDisk"
        Me.hpBackingUpDisk.Size = New System.Drawing.Size(44, 47)
        Me.hpBackingUpDisk.TabIndex = 28
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.DarkRed
        Me.Label26.Location = New System.Drawing.Point(31, 293)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(379, 205)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = resources.GetString("Label26.Text")
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(44, 220)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(379, 70)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "When prompted select a folder path to export to, then click to accept. The databa" & _
            "se can be restored by following the instructions to restore a database."
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.AutoSize = False
        Me.KryptonLabel22.Location = New System.Drawing.Point(25, 204)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel22.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel22.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel22.TabIndex = 12
        Me.KryptonLabel22.Values.Text = "Step 4 :"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(27, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(379, 27)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Follow these steps to back up a database to disk."
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(44, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(379, 23)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Make sure you have a database open."
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(44, 119)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(379, 37)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "On the main menu at the top, click Options. Then select Back up Database. "
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(44, 176)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(379, 21)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "On the popup, select the option to Copy Database. Then click OK."
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.AutoSize = False
        Me.KryptonLabel23.Location = New System.Drawing.Point(25, 160)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel23.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel23.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel23.TabIndex = 6
        Me.KryptonLabel23.Values.Text = "Step 3 :"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.AutoSize = False
        Me.KryptonLabel25.Location = New System.Drawing.Point(25, 103)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel25.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel25.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel25.TabIndex = 4
        Me.KryptonLabel25.Values.Text = "Step 2 :"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.AutoSize = False
        Me.KryptonLabel26.Location = New System.Drawing.Point(25, 61)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel26.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel26.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel26.TabIndex = 2
        Me.KryptonLabel26.Values.Text = "Step 1 :"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(142, 21)
        Me.KryptonLabel27.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel27.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 0
        Me.KryptonLabel27.Values.Text = "Backing up to disk"
        '
        'hpRestore
        '
        Me.hpRestore.AutoScroll = True
        Me.hpRestore.Controls.Add(Me.hpUsers)
        Me.hpRestore.Controls.Add(Me.Label21)
        Me.hpRestore.Controls.Add(Me.KryptonLabel28)
        Me.hpRestore.Controls.Add(Me.Label22)
        Me.hpRestore.Controls.Add(Me.Label23)
        Me.hpRestore.Controls.Add(Me.Label24)
        Me.hpRestore.Controls.Add(Me.Label25)
        Me.hpRestore.Controls.Add(Me.KryptonLabel29)
        Me.hpRestore.Controls.Add(Me.KryptonLabel30)
        Me.hpRestore.Controls.Add(Me.KryptonLabel31)
        Me.hpRestore.Controls.Add(Me.KryptonLabel32)
        Me.hpRestore.Location = New System.Drawing.Point(44, 308)
        Me.hpRestore.Name = "hpRestore"
        Me.hpRestore.Size = New System.Drawing.Size(43, 61)
        Me.hpRestore.TabIndex = 29
        '
        'hpUsers
        '
        Me.hpUsers.AutoScroll = True
        Me.hpUsers.Controls.Add(Me.lnkChangingPassword)
        Me.hpUsers.Controls.Add(Me.lnkDeletingUsers)
        Me.hpUsers.Controls.Add(Me.lnkAddingUsers)
        Me.hpUsers.Controls.Add(Me.Label39)
        Me.hpUsers.Controls.Add(Me.KryptonLabel42)
        Me.hpUsers.Controls.Add(Me.Label38)
        Me.hpUsers.Controls.Add(Me.KryptonLabel41)
        Me.hpUsers.Controls.Add(Me.Label37)
        Me.hpUsers.Controls.Add(Me.KryptonLabel40)
        Me.hpUsers.Controls.Add(Me.Label34)
        Me.hpUsers.Controls.Add(Me.Label35)
        Me.hpUsers.Controls.Add(Me.Label36)
        Me.hpUsers.Controls.Add(Me.KryptonLabel43)
        Me.hpUsers.Controls.Add(Me.KryptonLabel44)
        Me.hpUsers.Location = New System.Drawing.Point(374, -54)
        Me.hpUsers.Name = "hpUsers"
        Me.hpUsers.Size = New System.Drawing.Size(51, 58)
        Me.hpUsers.TabIndex = 31
        '
        'lnkChangingPassword
        '
        Me.lnkChangingPassword.AutoSize = True
        Me.lnkChangingPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkChangingPassword.Location = New System.Drawing.Point(32, 126)
        Me.lnkChangingPassword.Name = "lnkChangingPassword"
        Me.lnkChangingPassword.Size = New System.Drawing.Size(142, 15)
        Me.lnkChangingPassword.TabIndex = 39
        Me.lnkChangingPassword.TabStop = True
        Me.lnkChangingPassword.Text = "Changing your password"
        '
        'lnkDeletingUsers
        '
        Me.lnkDeletingUsers.AutoSize = True
        Me.lnkDeletingUsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDeletingUsers.Location = New System.Drawing.Point(32, 104)
        Me.lnkDeletingUsers.Name = "lnkDeletingUsers"
        Me.lnkDeletingUsers.Size = New System.Drawing.Size(86, 15)
        Me.lnkDeletingUsers.TabIndex = 38
        Me.lnkDeletingUsers.TabStop = True
        Me.lnkDeletingUsers.Text = "Deleting users"
        '
        'lnkAddingUsers
        '
        Me.lnkAddingUsers.AutoSize = True
        Me.lnkAddingUsers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddingUsers.Location = New System.Drawing.Point(32, 82)
        Me.lnkAddingUsers.Name = "lnkAddingUsers"
        Me.lnkAddingUsers.Size = New System.Drawing.Size(140, 15)
        Me.lnkAddingUsers.TabIndex = 37
        Me.lnkAddingUsers.TabStop = True
        Me.lnkAddingUsers.Text = "Adding / modifying users"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(49, 509)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(362, 84)
        Me.Label39.TabIndex = 18
        Me.Label39.Text = "Users set up with this Access Type will have full access to the database features," & _
            " as well as the ability to perform database backups, restore the database from a" & _
            " backup, and manage user account."
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.AutoSize = False
        Me.KryptonLabel42.Location = New System.Drawing.Point(30, 493)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel42.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel42.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel42.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel42.TabIndex = 17
        Me.KryptonLabel42.Values.Text = "Level 4 - Full Access"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(49, 424)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(362, 65)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = resources.GetString("Label38.Text")
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.AutoSize = False
        Me.KryptonLabel41.Location = New System.Drawing.Point(30, 408)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel41.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel41.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel41.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel41.TabIndex = 15
        Me.KryptonLabel41.Values.Text = "Level 3 - Add / Alter Tables"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(49, 327)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(362, 84)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = resources.GetString("Label37.Text")
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.AutoSize = False
        Me.KryptonLabel40.Location = New System.Drawing.Point(30, 311)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel40.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel40.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel40.TabIndex = 13
        Me.KryptonLabel40.Values.Text = "Level 2 - Add / Alter Data"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(32, 164)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(379, 75)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = resources.GetString("Label34.Text")
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(32, 33)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(379, 36)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = "You can add any number of users to a database in order to secure it, and to alloc" & _
            "ate different priviledges to different users."
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(49, 257)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(362, 53)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "Users set up with this Access Type will only be allowed to view the data within th" & _
            "e database, and will not be allowed to make changes to the data or to the struct" & _
            "ure of the database in any way."
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.AutoSize = False
        Me.KryptonLabel43.Location = New System.Drawing.Point(30, 241)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel43.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel43.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel43.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel43.TabIndex = 2
        Me.KryptonLabel43.Values.Text = "Level 1 - View Data"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(128, 21)
        Me.KryptonLabel44.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel44.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel44.TabIndex = 0
        Me.KryptonLabel44.Values.Text = "Managing Users"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(44, 302)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(379, 83)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Once you have selected the file you wish to restore, click the button to Restore " & _
            "Database. You may receive a Windows warning stating that the original files will" & _
            " be overwritten. This is OK."
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.AutoSize = False
        Me.KryptonLabel28.Location = New System.Drawing.Point(25, 281)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel28.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel28.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel28.TabIndex = 12
        Me.KryptonLabel28.Values.Text = "Step 4 :"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(29, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(379, 27)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Follow these steps to restore an existing database from a backup."
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(44, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(379, 23)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = "If you have a database open, make sure you close it!"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(46, 142)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(379, 37)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "On the main menu at the top, click Options. Then select Restore Database. "
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(44, 208)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(379, 73)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = resources.GetString("Label25.Text")
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.AutoSize = False
        Me.KryptonLabel29.Location = New System.Drawing.Point(25, 186)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel29.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel29.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel29.TabIndex = 6
        Me.KryptonLabel29.Values.Text = "Step 3 :"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.AutoSize = False
        Me.KryptonLabel30.Location = New System.Drawing.Point(25, 121)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel30.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel30.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel30.TabIndex = 4
        Me.KryptonLabel30.Values.Text = "Step 2 :"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.AutoSize = False
        Me.KryptonLabel31.Location = New System.Drawing.Point(26, 71)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel31.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel31.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel31.TabIndex = 2
        Me.KryptonLabel31.Values.Text = "Step 1 :"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(3, 11)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(186, 21)
        Me.KryptonLabel32.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel32.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 0
        Me.KryptonLabel32.Values.Text = "Restoring from a backup"
        '
        'hpAddingUsers
        '
        Me.hpAddingUsers.AutoScroll = True
        Me.hpAddingUsers.Controls.Add(Me.Label33)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel39)
        Me.hpAddingUsers.Controls.Add(Me.Label32)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel38)
        Me.hpAddingUsers.Controls.Add(Me.Label29)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel37)
        Me.hpAddingUsers.Controls.Add(Me.Label31)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel36)
        Me.hpAddingUsers.Controls.Add(Me.Label30)
        Me.hpAddingUsers.Controls.Add(Me.Label27)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel33)
        Me.hpAddingUsers.Controls.Add(Me.Label28)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel34)
        Me.hpAddingUsers.Controls.Add(Me.KryptonLabel35)
        Me.hpAddingUsers.Location = New System.Drawing.Point(271, 6)
        Me.hpAddingUsers.Name = "hpAddingUsers"
        Me.hpAddingUsers.Size = New System.Drawing.Size(47, 49)
        Me.hpAddingUsers.TabIndex = 30
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(44, 368)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(376, 65)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = resources.GetString("Label33.Text")
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.AutoSize = False
        Me.KryptonLabel39.Location = New System.Drawing.Point(25, 352)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel39.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel39.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel39.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel39.TabIndex = 25
        Me.KryptonLabel39.Values.Text = "Step 5 :"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(44, 284)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(376, 65)
        Me.Label32.TabIndex = 24
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.AutoSize = False
        Me.KryptonLabel38.Location = New System.Drawing.Point(25, 268)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel38.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel38.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel38.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel38.TabIndex = 23
        Me.KryptonLabel38.Values.Text = "Step 4 :"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(28, 483)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(379, 69)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Follow Step 1 above to open the Users dialog, and modify any items directly withi" & _
            "n the grid. Once you have made all required changes, click Save."
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(3, 455)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(198, 21)
        Me.KryptonLabel37.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel37.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel37.TabIndex = 21
        Me.KryptonLabel37.Values.Text = "Modifying an existing user"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(44, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(376, 65)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = resources.GetString("Label31.Text")
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.AutoSize = False
        Me.KryptonLabel36.Location = New System.Drawing.Point(25, 184)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel36.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel36.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel36.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel36.TabIndex = 19
        Me.KryptonLabel36.Values.Text = "Step 3 :"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(28, 31)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(379, 28)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Follow the steps below to add a new user to your database."
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(44, 130)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(379, 52)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "The popup will show a grid where you should enter the details for your user(s). S" & _
            "tart by selecting the blank cell under the column User Name, and type a name for" & _
            " your user."
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.AutoSize = False
        Me.KryptonLabel33.Location = New System.Drawing.Point(25, 114)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel33.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel33.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel33.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel33.TabIndex = 14
        Me.KryptonLabel33.Values.Text = "Step 2 :"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(44, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(376, 34)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Make sure you have a database open, then click the File menu at the top left. Sel" & _
            "ect the Users option."
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.AutoSize = False
        Me.KryptonLabel34.Location = New System.Drawing.Point(25, 59)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel34.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel34.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel34.TabIndex = 12
        Me.KryptonLabel34.Values.Text = "Step 1 :"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(144, 21)
        Me.KryptonLabel35.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel35.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 0
        Me.KryptonLabel35.Values.Text = "Adding a new user"
        '
        'hpDeletingUsers
        '
        Me.hpDeletingUsers.AutoScroll = True
        Me.hpDeletingUsers.Controls.Add(Me.Label43)
        Me.hpDeletingUsers.Controls.Add(Me.KryptonLabel48)
        Me.hpDeletingUsers.Controls.Add(Me.Label44)
        Me.hpDeletingUsers.Controls.Add(Me.Label45)
        Me.hpDeletingUsers.Controls.Add(Me.KryptonLabel49)
        Me.hpDeletingUsers.Controls.Add(Me.Label46)
        Me.hpDeletingUsers.Controls.Add(Me.KryptonLabel50)
        Me.hpDeletingUsers.Controls.Add(Me.KryptonLabel51)
        Me.hpDeletingUsers.Location = New System.Drawing.Point(207, 103)
        Me.hpDeletingUsers.Name = "hpDeletingUsers"
        Me.hpDeletingUsers.Size = New System.Drawing.Size(51, 56)
        Me.hpDeletingUsers.TabIndex = 32
    End Sub

End Class
End Namespace
