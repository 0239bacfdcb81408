Namespace HomeDB
Partial Class HelpMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpMain))
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(44, 217)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(376, 65)
        Me.Label43.TabIndex = 20
        Me.Label43.Text = "When you have finished deleting rows, click the Save button to confirm."
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.AutoSize = False
        Me.KryptonLabel48.Location = New System.Drawing.Point(25, 201)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel48.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel48.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel48.TabIndex = 19
        Me.KryptonLabel48.Values.Text = "Step 3 :"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(28, 31)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(379, 28)
        Me.Label44.TabIndex = 18
        Me.Label44.Text = "Follow these steps to delete an existing user."
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(44, 130)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(379, 66)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = resources.GetString("Label45.Text")
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.AutoSize = False
        Me.KryptonLabel49.Location = New System.Drawing.Point(25, 114)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel49.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel49.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel49.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel49.TabIndex = 14
        Me.KryptonLabel49.Values.Text = "Step 2 :"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(44, 75)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(376, 34)
        Me.Label46.TabIndex = 13
        Me.Label46.Text = "Make sure you have a database open, then click the File menu at the top left. Sel" & _
            "ect the Users option."
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.AutoSize = False
        Me.KryptonLabel50.Location = New System.Drawing.Point(25, 59)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel50.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel50.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel50.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel50.TabIndex = 12
        Me.KryptonLabel50.Values.Text = "Step 1 :"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(188, 21)
        Me.KryptonLabel51.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel51.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel51.TabIndex = 0
        Me.KryptonLabel51.Values.Text = "Deleting an existing user"
        '
        'hpChangingPassword
        '
        Me.hpChangingPassword.AutoScroll = True
        Me.hpChangingPassword.Controls.Add(Me.lnkToClone)
        Me.hpChangingPassword.Controls.Add(Me.Label137)
        Me.hpChangingPassword.Controls.Add(Me.KryptonLabel140)
        Me.hpChangingPassword.Controls.Add(Me.Label40)
        Me.hpChangingPassword.Controls.Add(Me.KryptonLabel45)
        Me.hpChangingPassword.Controls.Add(Me.Label41)
        Me.hpChangingPassword.Controls.Add(Me.Label42)
        Me.hpChangingPassword.Controls.Add(Me.KryptonLabel46)
        Me.hpChangingPassword.Controls.Add(Me.Label47)
        Me.hpChangingPassword.Controls.Add(Me.KryptonLabel47)
        Me.hpChangingPassword.Controls.Add(Me.KryptonLabel52)
        Me.hpChangingPassword.Location = New System.Drawing.Point(101, 202)
        Me.hpChangingPassword.Name = "hpChangingPassword"
        Me.hpChangingPassword.Size = New System.Drawing.Size(45, 61)
        Me.hpChangingPassword.TabIndex = 33
        '
        'lnkToClone
        '
        Me.lnkToClone.AutoSize = True
        Me.lnkToClone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToClone.Location = New System.Drawing.Point(65, 479)
        Me.lnkToClone.Name = "lnkToClone"
        Me.lnkToClone.Size = New System.Drawing.Size(244, 15)
        Me.lnkToClone.TabIndex = 23
        Me.lnkToClone.TabStop = True
        Me.lnkToClone.Text = "Click here to learn how to clone a database."
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(44, 284)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(376, 198)
        Me.Label137.TabIndex = 22
        Me.Label137.Text = resources.GetString("Label137.Text")
        '
        'KryptonLabel140
        '
        Me.KryptonLabel140.Location = New System.Drawing.Point(3, 243)
        Me.KryptonLabel140.Name = "KryptonLabel140"
        Me.KryptonLabel140.Size = New System.Drawing.Size(198, 21)
        Me.KryptonLabel140.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel140.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel140.TabIndex = 21
        Me.KryptonLabel140.Values.Text = "Forgotten your password!!"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(44, 204)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(376, 20)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "Enter the details as required into the 3 boxes. Then click Save."
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.AutoSize = False
        Me.KryptonLabel45.Location = New System.Drawing.Point(25, 188)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel45.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel45.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel45.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel45.TabIndex = 19
        Me.KryptonLabel45.Values.Text = "Step 3 :"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(28, 31)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(379, 39)
        Me.Label41.TabIndex = 18
        Me.Label41.Text = "Follow these steps to change your password. Note, this is only applicable if user" & _
            "s have been set up."
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(44, 149)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(379, 37)
        Me.Label42.TabIndex = 15
        Me.Label42.Text = "Select the File menu at the top left, then click the option Change Password."
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.AutoSize = False
        Me.KryptonLabel46.Location = New System.Drawing.Point(25, 133)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel46.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel46.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel46.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel46.TabIndex = 14
        Me.KryptonLabel46.Values.Text = "Step 2 :"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(44, 94)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(376, 34)
        Me.Label47.TabIndex = 13
        Me.Label47.Text = "Log in to a database as normal, using your existing user name and password."
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.AutoSize = False
        Me.KryptonLabel47.Location = New System.Drawing.Point(25, 78)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel47.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel47.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel47.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel47.TabIndex = 12
        Me.KryptonLabel47.Values.Text = "Step 1 :"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(189, 21)
        Me.KryptonLabel52.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel52.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel52.TabIndex = 0
        Me.KryptonLabel52.Values.Text = "Changing your password"
        '
        'hpImage
        '
        Me.hpImage.AutoScroll = True
        Me.hpImage.Controls.Add(Me.Label52)
        Me.hpImage.Controls.Add(Me.KryptonLabel58)
        Me.hpImage.Controls.Add(Me.KryptonLabel57)
        Me.hpImage.Controls.Add(Me.Label48)
        Me.hpImage.Controls.Add(Me.KryptonLabel53)
        Me.hpImage.Controls.Add(Me.Label49)
        Me.hpImage.Controls.Add(Me.Label50)
        Me.hpImage.Controls.Add(Me.KryptonLabel54)
        Me.hpImage.Controls.Add(Me.Label51)
        Me.hpImage.Controls.Add(Me.KryptonLabel55)
        Me.hpImage.Controls.Add(Me.KryptonLabel56)
        Me.hpImage.Location = New System.Drawing.Point(288, 27)
        Me.hpImage.Name = "hpImage"
        Me.hpImage.Size = New System.Drawing.Size(40, 55)
        Me.hpImage.TabIndex = 34
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(28, 323)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(379, 63)
        Me.Label52.TabIndex = 23
        Me.Label52.Text = "You can alter the way the image appears by clicking it with the right mouse butto" & _
            "n, selecting Display Options, then choosing an option from the drop down list."
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(3, 295)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(182, 21)
        Me.KryptonLabel58.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel58.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel58.TabIndex = 22
        Me.KryptonLabel58.Values.Text = "Change display settings"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(3, 91)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(223, 21)
        Me.KryptonLabel57.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel57.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel57.TabIndex = 21
        Me.KryptonLabel57.Values.Text = "Selecting the database image"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(44, 249)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(376, 36)
        Me.Label48.TabIndex = 20
        Me.Label48.Text = "When prompted, select the required image file you wish to use. Then click Open."
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.AutoSize = False
        Me.KryptonLabel53.Location = New System.Drawing.Point(25, 233)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel53.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel53.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel53.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel53.TabIndex = 19
        Me.KryptonLabel53.Values.Text = "Step 3 :"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(28, 31)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(379, 52)
        Me.Label49.TabIndex = 18
        Me.Label49.Text = "To show or hide the database image, click the Options on the main menu, then sele" & _
            "ct Image. You can then select to either show or hide the image."
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(44, 178)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(379, 55)
        Me.Label50.TabIndex = 15
        Me.Label50.Text = "Click the image at the top right of the screen. The image will either be shown, o" & _
            "r will show a message asking you to click to add an image."
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.AutoSize = False
        Me.KryptonLabel54.Location = New System.Drawing.Point(25, 162)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel54.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel54.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel54.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel54.TabIndex = 14
        Me.KryptonLabel54.Values.Text = "Step 2 :"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(44, 139)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(376, 27)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "Make the database image visible by following the steps above."
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.AutoSize = False
        Me.KryptonLabel55.Location = New System.Drawing.Point(25, 123)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel55.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel55.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel55.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel55.TabIndex = 12
        Me.KryptonLabel55.Values.Text = "Step 1 :"
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(288, 21)
        Me.KryptonLabel56.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel56.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel56.TabIndex = 0
        Me.KryptonLabel56.Values.Text = "Displaying / hiding the database image"
        '
        'hpChangingSettings
        '
        Me.hpChangingSettings.AutoScroll = True
        Me.hpChangingSettings.Controls.Add(Me.Label54)
        Me.hpChangingSettings.Controls.Add(Me.KryptonLabel60)
        Me.hpChangingSettings.Controls.Add(Me.Label55)
        Me.hpChangingSettings.Controls.Add(Me.KryptonLabel61)
        Me.hpChangingSettings.Location = New System.Drawing.Point(207, 198)
        Me.hpChangingSettings.Name = "hpChangingSettings"
        Me.hpChangingSettings.Size = New System.Drawing.Size(51, 58)
        Me.hpChangingSettings.TabIndex = 35
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(44, 96)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(379, 66)
        Me.Label54.TabIndex = 13
        Me.Label54.Text = resources.GetString("Label54.Text")
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.AutoSize = False
        Me.KryptonLabel60.Location = New System.Drawing.Point(25, 80)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel60.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel60.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel60.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel60.TabIndex = 12
        Me.KryptonLabel60.Values.Text = "Database Path :"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(27, 31)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(379, 39)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "You can access the program settings by clicking Options on the main menu, then Se" & _
            "ttings."
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(204, 21)
        Me.KryptonLabel61.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel61.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel61.TabIndex = 0
        Me.KryptonLabel61.Values.Text = "Changing program settings"
        '
        'hpConfiguration
        '
        Me.hpConfiguration.AutoScroll = True
        Me.hpConfiguration.Controls.Add(Me.lnkImage)
        Me.hpConfiguration.Controls.Add(Me.lnkChangingSettings)
        Me.hpConfiguration.Controls.Add(Me.KryptonLabel67)
        Me.hpConfiguration.Location = New System.Drawing.Point(280, 124)
        Me.hpConfiguration.Name = "hpConfiguration"
        Me.hpConfiguration.Size = New System.Drawing.Size(50, 61)
        Me.hpConfiguration.TabIndex = 36
        '
        'lnkImage
        '
        Me.lnkImage.AutoSize = True
        Me.lnkImage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkImage.Location = New System.Drawing.Point(25, 63)
        Me.lnkImage.Name = "lnkImage"
        Me.lnkImage.Size = New System.Drawing.Size(157, 15)
        Me.lnkImage.TabIndex = 18
        Me.lnkImage.TabStop = True
        Me.lnkImage.Text = "Setting the database image"
        '
        'lnkChangingSettings
        '
        Me.lnkChangingSettings.AutoSize = True
        Me.lnkChangingSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkChangingSettings.Location = New System.Drawing.Point(25, 39)
        Me.lnkChangingSettings.Name = "lnkChangingSettings"
        Me.lnkChangingSettings.Size = New System.Drawing.Size(155, 15)
        Me.lnkChangingSettings.TabIndex = 17
        Me.lnkChangingSettings.TabStop = True
        Me.lnkChangingSettings.Text = "Changing program settings"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(107, 21)
        Me.KryptonLabel67.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel67.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel67.TabIndex = 0
        Me.KryptonLabel67.Values.Text = "Configuration"
        '
        'hpDatabases
        '
        Me.hpDatabases.AutoScroll = True
        Me.hpDatabases.Controls.Add(Me.lnkDeleteDatabase)
        Me.hpDatabases.Controls.Add(Me.lnkClosingDatabase)
        Me.hpDatabases.Controls.Add(Me.lnkOpeningDatabase)
        Me.hpDatabases.Controls.Add(Me.lnkCreatingNew)
        Me.hpDatabases.Controls.Add(Me.KryptonLabel59)
        Me.hpDatabases.Location = New System.Drawing.Point(346, 110)
        Me.hpDatabases.Name = "hpDatabases"
        Me.hpDatabases.Size = New System.Drawing.Size(44, 61)
        Me.hpDatabases.TabIndex = 37
        '
        'lnkDeleteDatabase
        '
        Me.lnkDeleteDatabase.AutoSize = True
        Me.lnkDeleteDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDeleteDatabase.Location = New System.Drawing.Point(25, 108)
        Me.lnkDeleteDatabase.Name = "lnkDeleteDatabase"
        Me.lnkDeleteDatabase.Size = New System.Drawing.Size(117, 15)
        Me.lnkDeleteDatabase.TabIndex = 20
        Me.lnkDeleteDatabase.TabStop = True
        Me.lnkDeleteDatabase.Text = "Deleting a database"
        '
        'lnkClosingDatabase
        '
        Me.lnkClosingDatabase.AutoSize = True
        Me.lnkClosingDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClosingDatabase.Location = New System.Drawing.Point(25, 85)
        Me.lnkClosingDatabase.Name = "lnkClosingDatabase"
        Me.lnkClosingDatabase.Size = New System.Drawing.Size(112, 15)
        Me.lnkClosingDatabase.TabIndex = 19
        Me.lnkClosingDatabase.TabStop = True
        Me.lnkClosingDatabase.Text = "Closing a database"
        '
        'lnkOpeningDatabase
        '
        Me.lnkOpeningDatabase.AutoSize = True
        Me.lnkOpeningDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkOpeningDatabase.Location = New System.Drawing.Point(25, 62)
        Me.lnkOpeningDatabase.Name = "lnkOpeningDatabase"
        Me.lnkOpeningDatabase.Size = New System.Drawing.Size(118, 15)
        Me.lnkOpeningDatabase.TabIndex = 18
        Me.lnkOpeningDatabase.TabStop = True
        Me.lnkOpeningDatabase.Text = "Opening a database"
        '
        'lnkCreatingNew
        '
        Me.lnkCreatingNew.AutoSize = True
        Me.lnkCreatingNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCreatingNew.Location = New System.Drawing.Point(25, 39)
        Me.lnkCreatingNew.Name = "lnkCreatingNew"
        Me.lnkCreatingNew.Size = New System.Drawing.Size(143, 15)
        Me.lnkCreatingNew.TabIndex = 17
        Me.lnkCreatingNew.TabStop = True
        Me.lnkCreatingNew.Text = "Creating a new database"
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(88, 21)
        Me.KryptonLabel59.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel59.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel59.TabIndex = 0
        Me.KryptonLabel59.Values.Text = "Databases"
        '
        'hpDeletingDatabase
        '
        Me.hpDeletingDatabase.AutoScroll = True
        Me.hpDeletingDatabase.Controls.Add(Me.Label53)
        Me.hpDeletingDatabase.Controls.Add(Me.Label56)
        Me.hpDeletingDatabase.Controls.Add(Me.Label57)
        Me.hpDeletingDatabase.Controls.Add(Me.Label58)
        Me.hpDeletingDatabase.Controls.Add(Me.KryptonLabel62)
        Me.hpDeletingDatabase.Controls.Add(Me.KryptonLabel63)
        Me.hpDeletingDatabase.Controls.Add(Me.KryptonLabel64)
        Me.hpDeletingDatabase.Controls.Add(Me.KryptonLabel65)
        Me.hpDeletingDatabase.Location = New System.Drawing.Point(196, 32)
        Me.hpDeletingDatabase.Name = "hpDeletingDatabase"
        Me.hpDeletingDatabase.Size = New System.Drawing.Size(51, 55)
        Me.hpDeletingDatabase.TabIndex = 38
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(27, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(379, 23)
        Me.Label53.TabIndex = 11
        Me.Label53.Text = "Follow these steps to delete the currently opened database."
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(44, 73)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(379, 23)
        Me.Label56.TabIndex = 10
        Me.Label56.Text = "Open the database you wish to delete."
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(44, 115)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(379, 39)
        Me.Label57.TabIndex = 9
        Me.Label57.Text = "Click File on the main menu at the top left, then click Delete Database."
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(44, 170)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(379, 54)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "You will then be asked to confirm. Click Yes."
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.AutoSize = False
        Me.KryptonLabel62.Location = New System.Drawing.Point(25, 154)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel62.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel62.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel62.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel62.TabIndex = 6
        Me.KryptonLabel62.Values.Text = "Step 3 :"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.AutoSize = False
        Me.KryptonLabel63.Location = New System.Drawing.Point(25, 99)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel63.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel63.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel63.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel63.TabIndex = 4
        Me.KryptonLabel63.Values.Text = "Step 2 :"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.AutoSize = False
        Me.KryptonLabel64.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel64.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel64.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel64.TabIndex = 2
        Me.KryptonLabel64.Values.Text = "Step 1 :"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(154, 21)
        Me.KryptonLabel65.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel65.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel65.TabIndex = 0
        Me.KryptonLabel65.Values.Text = "Deleting a database"
        '
        'hpTables
        '
        Me.hpTables.AutoScroll = True
        Me.hpTables.Controls.Add(Me.KryptonLabel83)
        Me.hpTables.Controls.Add(Me.lnkToData)
        Me.hpTables.Controls.Add(Me.Label76)
        Me.hpTables.Controls.Add(Me.lnkOpeningTables)
        Me.hpTables.Controls.Add(Me.KryptonLabel66)
        Me.hpTables.Controls.Add(Me.lnkToColumns)
        Me.hpTables.Controls.Add(Me.Label60)
        Me.hpTables.Controls.Add(Me.lnkSortingData)
        Me.hpTables.Controls.Add(Me.lnkFilteringData)
        Me.hpTables.Controls.Add(Me.lnkDeleteTable)
        Me.hpTables.Controls.Add(Me.lnkAddNewTable)
        Me.hpTables.Controls.Add(Me.Label59)
        Me.hpTables.Controls.Add(Me.KryptonLabel70)
        Me.hpTables.Location = New System.Drawing.Point(330, 224)
        Me.hpTables.Name = "hpTables"
        Me.hpTables.Size = New System.Drawing.Size(44, 54)
        Me.hpTables.TabIndex = 39
        '
        'KryptonLabel83
        '
        Me.KryptonLabel83.AutoSize = False
        Me.KryptonLabel83.Location = New System.Drawing.Point(24, 310)
        Me.KryptonLabel83.Name = "KryptonLabel83"
        Me.KryptonLabel83.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel83.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel83.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel83.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel83.TabIndex = 27
        Me.KryptonLabel83.Values.Text = "Data :"
        '
        'lnkToData
        '
        Me.lnkToData.AutoSize = True
        Me.lnkToData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToData.Location = New System.Drawing.Point(48, 347)
        Me.lnkToData.Name = "lnkToData"
        Me.lnkToData.Size = New System.Drawing.Size(273, 15)
        Me.lnkToData.TabIndex = 26
        Me.lnkToData.TabStop = True
        Me.lnkToData.Text = "Click here to learn how to add data to your tables."
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(46, 330)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(379, 17)
        Me.Label76.TabIndex = 25
        Me.Label76.Text = "Once you have added columns to your table, you can add data to it."
        '
        'lnkOpeningTables
        '
        Me.lnkOpeningTables.AutoSize = True
        Me.lnkOpeningTables.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkOpeningTables.Location = New System.Drawing.Point(26, 183)
        Me.lnkOpeningTables.Name = "lnkOpeningTables"
        Me.lnkOpeningTables.Size = New System.Drawing.Size(94, 15)
        Me.lnkOpeningTables.TabIndex = 24
        Me.lnkOpeningTables.TabStop = True
        Me.lnkOpeningTables.Text = "Opening a table"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.AutoSize = False
        Me.KryptonLabel66.Location = New System.Drawing.Point(24, 250)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel66.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel66.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel66.TabIndex = 23
        Me.KryptonLabel66.Values.Text = "Columns :"
        '
        'lnkToColumns
        '
        Me.lnkToColumns.AutoSize = True
        Me.lnkToColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToColumns.Location = New System.Drawing.Point(48, 287)
        Me.lnkToColumns.Name = "lnkToColumns"
        Me.lnkToColumns.Size = New System.Drawing.Size(296, 15)
        Me.lnkToColumns.TabIndex = 22
        Me.lnkToColumns.TabStop = True
        Me.lnkToColumns.Text = "Click here to learn how to add columns to your tables."
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(46, 270)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(379, 17)
        Me.Label60.TabIndex = 21
        Me.Label60.Text = "The fundamental components of your tables are the columns."
        '
        'lnkSortingData
        '
        Me.lnkSortingData.AutoSize = True
        Me.lnkSortingData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkSortingData.Location = New System.Drawing.Point(26, 219)
        Me.lnkSortingData.Name = "lnkSortingData"
        Me.lnkSortingData.Size = New System.Drawing.Size(93, 15)
        Me.lnkSortingData.TabIndex = 20
        Me.lnkSortingData.TabStop = True
        Me.lnkSortingData.Text = "Sorting the data"
        '
        'lnkFilteringData
        '
        Me.lnkFilteringData.AutoSize = True
        Me.lnkFilteringData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFilteringData.Location = New System.Drawing.Point(26, 201)
        Me.lnkFilteringData.Name = "lnkFilteringData"
        Me.lnkFilteringData.Size = New System.Drawing.Size(98, 15)
        Me.lnkFilteringData.TabIndex = 19
        Me.lnkFilteringData.TabStop = True
        Me.lnkFilteringData.Text = "Filtering the data"
        '
        'lnkDeleteTable
        '
        Me.lnkDeleteTable.AutoSize = True
        Me.lnkDeleteTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDeleteTable.Location = New System.Drawing.Point(26, 165)
        Me.lnkDeleteTable.Name = "lnkDeleteTable"
        Me.lnkDeleteTable.Size = New System.Drawing.Size(89, 15)
        Me.lnkDeleteTable.TabIndex = 18
        Me.lnkDeleteTable.TabStop = True
        Me.lnkDeleteTable.Text = "Deleting tables"
        '
        'lnkAddNewTable
        '
        Me.lnkAddNewTable.AutoSize = True
        Me.lnkAddNewTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddNewTable.Location = New System.Drawing.Point(26, 147)
        Me.lnkAddNewTable.Name = "lnkAddNewTable"
        Me.lnkAddNewTable.Size = New System.Drawing.Size(107, 15)
        Me.lnkAddNewTable.TabIndex = 17
        Me.lnkAddNewTable.TabStop = True
        Me.lnkAddNewTable.Text = "Adding new tables"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(27, 31)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(379, 112)
        Me.Label59.TabIndex = 11
        Me.Label59.Text = resources.GetString("Label59.Text")
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(60, 21)
        Me.KryptonLabel70.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel70.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel70.TabIndex = 0
        Me.KryptonLabel70.Values.Text = "Tables"
        '
        'hpAddNewTable
        '
        Me.hpAddNewTable.AutoScroll = True
        Me.hpAddNewTable.Controls.Add(Me.Label61)
        Me.hpAddNewTable.Controls.Add(Me.Label62)
        Me.hpAddNewTable.Controls.Add(Me.Label63)
        Me.hpAddNewTable.Controls.Add(Me.Label64)
        Me.hpAddNewTable.Controls.Add(Me.KryptonLabel68)
        Me.hpAddNewTable.Controls.Add(Me.KryptonLabel69)
        Me.hpAddNewTable.Controls.Add(Me.KryptonLabel71)
        Me.hpAddNewTable.Controls.Add(Me.KryptonLabel72)
        Me.hpAddNewTable.Location = New System.Drawing.Point(161, 42)
        Me.hpAddNewTable.Name = "hpAddNewTable"
        Me.hpAddNewTable.Size = New System.Drawing.Size(47, 55)
        Me.hpAddNewTable.TabIndex = 40
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(27, 31)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(379, 23)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "Follow these steps to add a new table to your database."
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(44, 73)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(379, 23)
        Me.Label62.TabIndex = 10
        Me.Label62.Text = "Open the database you wish to work with."
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(44, 115)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(379, 39)
        Me.Label63.TabIndex = 9
        Me.Label63.Text = "Click the Database button on the main menu. Then click the button Add Table."
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(44, 172)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(379, 57)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "When prompted, enter a name for your new table and click OK. Your new table should" & _
            " now be created, and should appear in the Tables menu at the bottom of the scree" & _
            "n."
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.AutoSize = False
        Me.KryptonLabel68.Location = New System.Drawing.Point(25, 156)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel68.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel68.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel68.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel68.TabIndex = 6
        Me.KryptonLabel68.Values.Text = "Step 3 :"
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.AutoSize = False
        Me.KryptonLabel69.Location = New System.Drawing.Point(25, 99)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel69.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel69.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel69.TabIndex = 4
        Me.KryptonLabel69.Values.Text = "Step 2 :"
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.AutoSize = False
    End Sub

End Class
End Namespace
