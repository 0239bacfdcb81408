Namespace HomeDB
Partial Class HelpMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpMain))
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel71.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel71.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel71.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel71.TabIndex = 2
        Me.KryptonLabel71.Values.Text = "Step 1 :"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(148, 21)
        Me.KryptonLabel72.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel72.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel72.TabIndex = 0
        Me.KryptonLabel72.Values.Text = "Adding a new table"
        '
        'hpDeleteTables
        '
        Me.hpDeleteTables.AutoScroll = True
        Me.hpDeleteTables.Controls.Add(Me.Label65)
        Me.hpDeleteTables.Controls.Add(Me.Label66)
        Me.hpDeleteTables.Controls.Add(Me.Label67)
        Me.hpDeleteTables.Controls.Add(Me.KryptonLabel74)
        Me.hpDeleteTables.Controls.Add(Me.KryptonLabel75)
        Me.hpDeleteTables.Controls.Add(Me.labelthing)
        Me.hpDeleteTables.Location = New System.Drawing.Point(-33, 275)
        Me.hpDeleteTables.Name = "hpDeleteTables"
        Me.hpDeleteTables.Size = New System.Drawing.Size(42, 54)
        Me.hpDeleteTables.TabIndex = 41
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(27, 31)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(379, 23)
        Me.Label65.TabIndex = 11
        Me.Label65.Text = "Follow these steps to delete a table from your database."
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(44, 73)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(379, 23)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "Open the database you wish to work with."
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(44, 115)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(379, 39)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "From the Tables menu at the bottom of the screen, click the cross icon next to th" & _
    "e table you wish to delete."
        '
        'KryptonLabel74
        '
        Me.KryptonLabel74.AutoSize = False
        Me.KryptonLabel74.Location = New System.Drawing.Point(25, 99)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel74.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel74.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel74.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel74.TabIndex = 4
        Me.KryptonLabel74.Values.Text = "Step 2 :"
        '
        'KryptonLabel75
        '
        Me.KryptonLabel75.AutoSize = False
        Me.KryptonLabel75.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel75.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel75.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel75.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel75.TabIndex = 2
        Me.KryptonLabel75.Values.Text = "Step 1 :"
        '
        'labelthing
        '
        Me.labelthing.Location = New System.Drawing.Point(3, 3)
        Me.labelthing.Name = "labelthing"
        Me.labelthing.Size = New System.Drawing.Size(124, 21)
        Me.labelthing.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.labelthing.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelthing.TabIndex = 0
        Me.labelthing.Values.Text = "Deleting a table"
        '
        'hpOpeningTables
        '
        Me.hpOpeningTables.AutoScroll = True
        Me.hpOpeningTables.Controls.Add(Me.Label69)
        Me.hpOpeningTables.Controls.Add(Me.Label70)
        Me.hpOpeningTables.Controls.Add(Me.Label71)
        Me.hpOpeningTables.Controls.Add(Me.KryptonLabel77)
        Me.hpOpeningTables.Controls.Add(Me.KryptonLabel78)
        Me.hpOpeningTables.Controls.Add(Me.KryptonLabel79)
        Me.hpOpeningTables.Location = New System.Drawing.Point(157, 274)
        Me.hpOpeningTables.Name = "hpOpeningTables"
        Me.hpOpeningTables.Size = New System.Drawing.Size(44, 55)
        Me.hpOpeningTables.TabIndex = 42
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(27, 31)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(379, 23)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "Follow these steps to open a table."
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(44, 73)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(379, 23)
        Me.Label70.TabIndex = 10
        Me.Label70.Text = "Open the database you wish to work with."
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(44, 115)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(379, 107)
        Me.Label71.TabIndex = 9
        Me.Label71.Text = resources.GetString("Label71.Text")
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.AutoSize = False
        Me.KryptonLabel77.Location = New System.Drawing.Point(25, 99)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel77.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel77.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel77.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel77.TabIndex = 4
        Me.KryptonLabel77.Values.Text = "Step 2 :"
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.AutoSize = False
        Me.KryptonLabel78.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel78.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel78.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel78.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel78.TabIndex = 2
        Me.KryptonLabel78.Values.Text = "Step 1 :"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(125, 21)
        Me.KryptonLabel79.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel79.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel79.TabIndex = 0
        Me.KryptonLabel79.Values.Text = "Opening a table"
        '
        'hpSorting
        '
        Me.hpSorting.AutoScroll = True
        Me.hpSorting.Controls.Add(Me.Label81)
        Me.hpSorting.Controls.Add(Me.Label77)
        Me.hpSorting.Controls.Add(Me.KryptonLabel84)
        Me.hpSorting.Controls.Add(Me.LinkLabel5)
        Me.hpSorting.Controls.Add(Me.Label78)
        Me.hpSorting.Controls.Add(Me.KryptonLabel85)
        Me.hpSorting.Controls.Add(Me.Label79)
        Me.hpSorting.Controls.Add(Me.Label80)
        Me.hpSorting.Controls.Add(Me.KryptonLabel86)
        Me.hpSorting.Controls.Add(Me.KryptonLabel87)
        Me.hpSorting.Location = New System.Drawing.Point(277, 219)
        Me.hpSorting.Name = "hpSorting"
        Me.hpSorting.Size = New System.Drawing.Size(44, 59)
        Me.hpSorting.TabIndex = 44
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(27, 337)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(379, 61)
        Me.Label81.TabIndex = 20
        Me.Label81.Text = "Note, the way in which data is sorted will depend on the type of data inside the " & _
    "column."
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(43, 259)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(379, 69)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = resources.GetString("Label77.Text")
        '
        'KryptonLabel84
        '
        Me.KryptonLabel84.AutoSize = False
        Me.KryptonLabel84.Location = New System.Drawing.Point(24, 243)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel84.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel84.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel84.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel84.TabIndex = 18
        Me.KryptonLabel84.Values.Text = "Step 3 :"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(27, 119)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(248, 15)
        Me.LinkLabel5.TabIndex = 17
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Click here to learn how to add data to a table"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(43, 217)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(379, 23)
        Me.Label78.TabIndex = 13
        Me.Label78.Text = "Open a table from the Tables menu."
        '
        'KryptonLabel85
        '
        Me.KryptonLabel85.AutoSize = False
        Me.KryptonLabel85.Location = New System.Drawing.Point(24, 201)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel85.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel85.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel85.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel85.TabIndex = 12
        Me.KryptonLabel85.Values.Text = "Step 2 :"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(27, 31)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(379, 85)
        Me.Label79.TabIndex = 11
        Me.Label79.Text = resources.GetString("Label79.Text")
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(43, 172)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(379, 23)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "Open the database you wish to work with."
        '
        'KryptonLabel86
        '
        Me.KryptonLabel86.AutoSize = False
        Me.KryptonLabel86.Location = New System.Drawing.Point(24, 156)
        Me.KryptonLabel86.Name = "KryptonLabel86"
        Me.KryptonLabel86.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel86.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel86.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel86.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel86.TabIndex = 2
        Me.KryptonLabel86.Values.Text = "Step 1 :"
        '
        'KryptonLabel87
        '
        Me.KryptonLabel87.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel87.Name = "KryptonLabel87"
        Me.KryptonLabel87.Size = New System.Drawing.Size(125, 21)
        Me.KryptonLabel87.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel87.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel87.TabIndex = 0
        Me.KryptonLabel87.Values.Text = "Sorting the data"
        '
        'hpAddFilterItems
        '
        Me.hpAddFilterItems.AutoScroll = True
        Me.hpAddFilterItems.Controls.Add(Me.Label89)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel94)
        Me.hpAddFilterItems.Controls.Add(Me.Label88)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel93)
        Me.hpAddFilterItems.Controls.Add(Me.Label87)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel92)
        Me.hpAddFilterItems.Controls.Add(Me.Label86)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel91)
        Me.hpAddFilterItems.Controls.Add(Me.lnkDataFilters1)
        Me.hpAddFilterItems.Controls.Add(Me.Label82)
        Me.hpAddFilterItems.Controls.Add(Me.Label83)
        Me.hpAddFilterItems.Controls.Add(Me.Label84)
        Me.hpAddFilterItems.Controls.Add(Me.Label85)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel88)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel89)
        Me.hpAddFilterItems.Controls.Add(Me.KryptonLabel90)
        Me.hpAddFilterItems.Controls.Add(Me.klkl)
        Me.hpAddFilterItems.Location = New System.Drawing.Point(110, 115)
        Me.hpAddFilterItems.Name = "hpAddFilterItems"
        Me.hpAddFilterItems.Size = New System.Drawing.Size(41, 68)
        Me.hpAddFilterItems.TabIndex = 45
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(44, 483)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(379, 65)
        Me.Label89.TabIndex = 26
        Me.Label89.Text = "Finally, you can delete an item by clicking the red cross to the right of the ite" & _
    "m you wish to delete."
        '
        'KryptonLabel94
        '
        Me.KryptonLabel94.AutoSize = False
        Me.KryptonLabel94.Location = New System.Drawing.Point(25, 467)
        Me.KryptonLabel94.Name = "KryptonLabel94"
        Me.KryptonLabel94.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel94.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel94.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel94.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel94.TabIndex = 25
        Me.KryptonLabel94.Values.Text = "Step 7 :"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(44, 428)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(379, 37)
        Me.Label88.TabIndex = 24
        Me.Label88.Text = "You can now repeat steps 2 to 5 as many times as you need until your Filter conta" & _
    "ins the requried number of items."
        '
        'KryptonLabel93
        '
        Me.KryptonLabel93.AutoSize = False
        Me.KryptonLabel93.Location = New System.Drawing.Point(25, 412)
        Me.KryptonLabel93.Name = "KryptonLabel93"
        Me.KryptonLabel93.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel93.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel93.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel93.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel93.TabIndex = 23
        Me.KryptonLabel93.Values.Text = "Step 6 :"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(44, 387)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(379, 24)
        Me.Label87.TabIndex = 22
        Me.Label87.Text = "Finally you will need to enter the value that applies to this filter."
        '
        'KryptonLabel92
        '
        Me.KryptonLabel92.AutoSize = False
        Me.KryptonLabel92.Location = New System.Drawing.Point(25, 369)
        Me.KryptonLabel92.Name = "KryptonLabel92"
        Me.KryptonLabel92.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel92.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel92.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel92.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel92.TabIndex = 21
        Me.KryptonLabel92.Values.Text = "Step 5 :"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(44, 302)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(379, 65)
        Me.Label86.TabIndex = 20
        Me.Label86.Text = resources.GetString("Label86.Text")
        '
        'KryptonLabel91
        '
        Me.KryptonLabel91.AutoSize = False
        Me.KryptonLabel91.Location = New System.Drawing.Point(25, 286)
        Me.KryptonLabel91.Name = "KryptonLabel91"
        Me.KryptonLabel91.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel91.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel91.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel91.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel91.TabIndex = 19
        Me.KryptonLabel91.Values.Text = "Step 4 :"
        '
        'lnkDataFilters1
        '
        Me.lnkDataFilters1.AutoSize = True
        Me.lnkDataFilters1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDataFilters1.Location = New System.Drawing.Point(44, 139)
        Me.lnkDataFilters1.Name = "lnkDataFilters1"
        Me.lnkDataFilters1.Size = New System.Drawing.Size(310, 15)
        Me.lnkDataFilters1.TabIndex = 18
        Me.lnkDataFilters1.TabStop = True
        Me.lnkDataFilters1.Text = "Click here to learn how to access the Data Filters screen"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(27, 31)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(379, 23)
        Me.Label82.TabIndex = 11
        Me.Label82.Text = "Follow these steps to add items to your Filter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(44, 84)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(379, 54)
        Me.Label83.TabIndex = 10
        Me.Label83.Text = "Open the Data Filters section for the table you wish to work with. Click New Filt" & _
    "er to create a new Filter, or click Open to load an existing one."
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(44, 189)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(379, 22)
        Me.Label84.TabIndex = 9
        Me.Label84.Text = "On the Data Filters toolbar, click the button Add Item"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(44, 230)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(379, 52)
        Me.Label85.TabIndex = 8
        Me.Label85.Text = "You will then see a row with 3 blank fields. Column, Filter Type and Filter Value" & _
    ". These 3 fields must be filled in. Start by selecting a column from the drop-do" & _
    "wn."
        '
        'KryptonLabel88
        '
        Me.KryptonLabel88.AutoSize = False
        Me.KryptonLabel88.Location = New System.Drawing.Point(25, 214)
        Me.KryptonLabel88.Name = "KryptonLabel88"
        Me.KryptonLabel88.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel88.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel88.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel88.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel88.TabIndex = 6
        Me.KryptonLabel88.Values.Text = "Step 3 :"
        '
        'KryptonLabel89
        '
        Me.KryptonLabel89.AutoSize = False
        Me.KryptonLabel89.Location = New System.Drawing.Point(25, 173)
        Me.KryptonLabel89.Name = "KryptonLabel89"
        Me.KryptonLabel89.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel89.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel89.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel89.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel89.TabIndex = 4
        Me.KryptonLabel89.Values.Text = "Step 2 :"
        '
        'KryptonLabel90
        '
        Me.KryptonLabel90.AutoSize = False
        Me.KryptonLabel90.Location = New System.Drawing.Point(25, 68)
        Me.KryptonLabel90.Name = "KryptonLabel90"
        Me.KryptonLabel90.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel90.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel90.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel90.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel90.TabIndex = 2
        Me.KryptonLabel90.Values.Text = "Step 1 :"
        '
        'klkl
        '
        Me.klkl.Location = New System.Drawing.Point(3, 3)
        Me.klkl.Name = "klkl"
        Me.klkl.Size = New System.Drawing.Size(146, 21)
        Me.klkl.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.klkl.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.klkl.TabIndex = 0
        Me.klkl.Values.Text = "Adding Filter Items"
        '
        'hpOpeningFilter
        '
        Me.hpOpeningFilter.AutoScroll = True
        Me.hpOpeningFilter.Controls.Add(Me.lnkDataFilters2)
        Me.hpOpeningFilter.Controls.Add(Me.Label94)
        Me.hpOpeningFilter.Controls.Add(Me.Label95)
        Me.hpOpeningFilter.Controls.Add(Me.Label96)
        Me.hpOpeningFilter.Controls.Add(Me.Label97)
        Me.hpOpeningFilter.Controls.Add(Me.KryptonLabel99)
        Me.hpOpeningFilter.Controls.Add(Me.KryptonLabel100)
        Me.hpOpeningFilter.Controls.Add(Me.KryptonLabel101)
        Me.hpOpeningFilter.Controls.Add(Me.KryptonLabel102)
        Me.hpOpeningFilter.Location = New System.Drawing.Point(183, 14)
        Me.hpOpeningFilter.Name = "hpOpeningFilter"
        Me.hpOpeningFilter.Size = New System.Drawing.Size(47, 60)
        Me.hpOpeningFilter.TabIndex = 46
        '
        'lnkDataFilters2
        '
        Me.lnkDataFilters2.AutoSize = True
        Me.lnkDataFilters2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDataFilters2.Location = New System.Drawing.Point(44, 91)
        Me.lnkDataFilters2.Name = "lnkDataFilters2"
        Me.lnkDataFilters2.Size = New System.Drawing.Size(310, 15)
        Me.lnkDataFilters2.TabIndex = 18
        Me.lnkDataFilters2.TabStop = True
        Me.lnkDataFilters2.Text = "Click here to learn how to access the Data Filters screen"
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(27, 31)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(379, 23)
        Me.Label94.TabIndex = 11
        Me.Label94.Text = "Follow these steps to open a saved Filter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(44, 73)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(379, 23)
        Me.Label95.TabIndex = 10
        Me.Label95.Text = "Open the Data Filters section for the table you wish to work with."
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(44, 137)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(379, 22)
        Me.Label96.TabIndex = 9
        Me.Label96.Text = "On the Data Filters toolbar, click Open."
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(44, 178)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(379, 52)
        Me.Label97.TabIndex = 8
        Me.Label97.Text = "When prompted, select a Filter from the drop-down and click OK. The items will th" & _
    "en be displayed on the Data Filters page."
        '
        'KryptonLabel99
        '
        Me.KryptonLabel99.AutoSize = False
        Me.KryptonLabel99.Location = New System.Drawing.Point(25, 162)
        Me.KryptonLabel99.Name = "KryptonLabel99"
        Me.KryptonLabel99.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel99.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel99.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel99.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel99.TabIndex = 6
        Me.KryptonLabel99.Values.Text = "Step 3 :"
        '
        'KryptonLabel100
        '
        Me.KryptonLabel100.AutoSize = False
        Me.KryptonLabel100.Location = New System.Drawing.Point(25, 121)
        Me.KryptonLabel100.Name = "KryptonLabel100"
        Me.KryptonLabel100.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel100.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel100.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel100.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel100.TabIndex = 4
        Me.KryptonLabel100.Values.Text = "Step 2 :"
        '
        'KryptonLabel101
        '
        Me.KryptonLabel101.AutoSize = False
        Me.KryptonLabel101.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel101.Name = "KryptonLabel101"
        Me.KryptonLabel101.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel101.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel101.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel101.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel101.TabIndex = 2
        Me.KryptonLabel101.Values.Text = "Step 1 :"
        '
        'KryptonLabel102
        '
        Me.KryptonLabel102.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel102.Name = "KryptonLabel102"
        Me.KryptonLabel102.Size = New System.Drawing.Size(126, 21)
        Me.KryptonLabel102.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel102.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel102.TabIndex = 0
        Me.KryptonLabel102.Values.Text = "Opening a Filter"
        '
        'hpSavingFilter
        '
        Me.hpSavingFilter.AutoScroll = True
        Me.hpSavingFilter.Controls.Add(Me.lnkDataFilters3)
        Me.hpSavingFilter.Controls.Add(Me.Label90)
        Me.hpSavingFilter.Controls.Add(Me.Label91)
        Me.hpSavingFilter.Controls.Add(Me.Label92)
        Me.hpSavingFilter.Controls.Add(Me.Label93)
        Me.hpSavingFilter.Controls.Add(Me.KryptonLabel95)
        Me.hpSavingFilter.Controls.Add(Me.KryptonLabel96)
        Me.hpSavingFilter.Controls.Add(Me.KryptonLabel97)
        Me.hpSavingFilter.Controls.Add(Me.KryptonLabel98)
        Me.hpSavingFilter.Location = New System.Drawing.Point(92, 238)
        Me.hpSavingFilter.Name = "hpSavingFilter"
        Me.hpSavingFilter.Size = New System.Drawing.Size(45, 57)
        Me.hpSavingFilter.TabIndex = 47
        '
        'lnkDataFilters3
        '
        Me.lnkDataFilters3.AutoSize = True
        Me.lnkDataFilters3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDataFilters3.Location = New System.Drawing.Point(44, 124)
        Me.lnkDataFilters3.Name = "lnkDataFilters3"
        Me.lnkDataFilters3.Size = New System.Drawing.Size(310, 15)
        Me.lnkDataFilters3.TabIndex = 18
        Me.lnkDataFilters3.TabStop = True
        Me.lnkDataFilters3.Text = "Click here to learn how to access the Data Filters screen"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(27, 31)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(379, 23)
        Me.Label90.TabIndex = 11
        Me.Label90.Text = "Follow these steps to save a Filter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(44, 73)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(379, 51)
        Me.Label91.TabIndex = 10
        Me.Label91.Text = "Open the Data Filters section for the table you wish to work with. Make sure you e" & _
    "ither open an existing Filter, or create a new one. You will also need to make su" & _
    "re your Filter has at least one item."
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(44, 170)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(379, 22)
        Me.Label92.TabIndex = 9
        Me.Label92.Text = "On the Data Filters toolbar, click the Save button."
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(44, 211)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(379, 72)
        Me.Label93.TabIndex = 8
        Me.Label93.Text = resources.GetString("Label93.Text")
        '
        'KryptonLabel95
        '
        Me.KryptonLabel95.AutoSize = False
        Me.KryptonLabel95.Location = New System.Drawing.Point(25, 195)
        Me.KryptonLabel95.Name = "KryptonLabel95"
        Me.KryptonLabel95.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel95.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel95.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel95.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel95.TabIndex = 6
        Me.KryptonLabel95.Values.Text = "Step 3 :"
        '
        'KryptonLabel96
        '
        Me.KryptonLabel96.AutoSize = False
        Me.KryptonLabel96.Location = New System.Drawing.Point(25, 154)
        Me.KryptonLabel96.Name = "KryptonLabel96"
        Me.KryptonLabel96.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel96.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel96.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel96.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel96.TabIndex = 4
        Me.KryptonLabel96.Values.Text = "Step 2 :"
        '
        'KryptonLabel97
        '
        Me.KryptonLabel97.AutoSize = False
        Me.KryptonLabel97.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel97.Name = "KryptonLabel97"
        Me.KryptonLabel97.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel97.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel97.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel97.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel97.TabIndex = 2
        Me.KryptonLabel97.Values.Text = "Step 1 :"
        '
        'KryptonLabel98
        '
        Me.KryptonLabel98.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel98.Name = "KryptonLabel98"
        Me.KryptonLabel98.Size = New System.Drawing.Size(115, 21)
        Me.KryptonLabel98.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel98.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel98.TabIndex = 0
        Me.KryptonLabel98.Values.Text = "Saving a Filter"
        '
        'hpClearingFilter
        '
        Me.hpClearingFilter.AutoScroll = True
        Me.hpClearingFilter.Controls.Add(Me.lnkDataFilters4)
        Me.hpClearingFilter.Controls.Add(Me.Label98)
        Me.hpClearingFilter.Controls.Add(Me.Label99)
        Me.hpClearingFilter.Controls.Add(Me.Label100)
        Me.hpClearingFilter.Controls.Add(Me.KryptonLabel104)
        Me.hpClearingFilter.Controls.Add(Me.KryptonLabel105)
        Me.hpClearingFilter.Controls.Add(Me.KryptonLabel106)
        Me.hpClearingFilter.Location = New System.Drawing.Point(-36, 203)
        Me.hpClearingFilter.Name = "hpClearingFilter"
        Me.hpClearingFilter.Size = New System.Drawing.Size(44, 52)
        Me.hpClearingFilter.TabIndex = 48
        '
        'lnkDataFilters4
        '
        Me.lnkDataFilters4.AutoSize = True
        Me.lnkDataFilters4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDataFilters4.Location = New System.Drawing.Point(44, 91)
        Me.lnkDataFilters4.Name = "lnkDataFilters4"
        Me.lnkDataFilters4.Size = New System.Drawing.Size(310, 15)
        Me.lnkDataFilters4.TabIndex = 18
        Me.lnkDataFilters4.TabStop = True
        Me.lnkDataFilters4.Text = "Click here to learn how to access the Data Filters screen"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(27, 31)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(379, 23)
        Me.Label98.TabIndex = 11
        Me.Label98.Text = "Follow these steps to clear the Filter currently applied to the table." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(44, 73)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(379, 23)
        Me.Label99.TabIndex = 10
        Me.Label99.Text = "Open the Data Filters section for the table you wish to work with."
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(44, 137)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(379, 35)
        Me.Label100.TabIndex = 9
        Me.Label100.Text = "If you have a Filter open on the table, you can close it by clicking the Close bu" & _
    "tton on the Data Filters toolbar."
        '
        'KryptonLabel104
        '
        Me.KryptonLabel104.AutoSize = False
        Me.KryptonLabel104.Location = New System.Drawing.Point(25, 121)
        Me.KryptonLabel104.Name = "KryptonLabel104"
        Me.KryptonLabel104.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel104.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel104.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel104.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel104.TabIndex = 4
        Me.KryptonLabel104.Values.Text = "Step 2 :"
        '
        'KryptonLabel105
        '
        Me.KryptonLabel105.AutoSize = False
        Me.KryptonLabel105.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel105.Name = "KryptonLabel105"
        Me.KryptonLabel105.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel105.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel105.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel105.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel105.TabIndex = 2
        Me.KryptonLabel105.Values.Text = "Step 1 :"
        '
        'KryptonLabel106
        '
        Me.KryptonLabel106.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel106.Name = "KryptonLabel106"
        Me.KryptonLabel106.Size = New System.Drawing.Size(194, 21)
        Me.KryptonLabel106.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel106.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel106.TabIndex = 0
        Me.KryptonLabel106.Values.Text = "Clearing the current Filter"
        '
        'hpColumns
        '
        Me.hpColumns.AutoScroll = True
        Me.hpColumns.Controls.Add(Me.lnkToDataTypes2)
        Me.hpColumns.Controls.Add(Me.lnkChangingColumnOrder)
        Me.hpColumns.Controls.Add(Me.Label101)
        Me.hpColumns.Controls.Add(Me.lnkResizingColumns)
        Me.hpColumns.Controls.Add(Me.lnkDeletingColumns)
        Me.hpColumns.Controls.Add(Me.lnkAddNewColumns)
        Me.hpColumns.Controls.Add(Me.dddd)
        Me.hpColumns.Location = New System.Drawing.Point(324, 32)
        Me.hpColumns.Name = "hpColumns"
        Me.hpColumns.Size = New System.Drawing.Size(36, 61)
        Me.hpColumns.TabIndex = 49
        '
        'lnkToDataTypes2
        '
        Me.lnkToDataTypes2.AutoSize = True
        Me.lnkToDataTypes2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToDataTypes2.Location = New System.Drawing.Point(26, 173)
        Me.lnkToDataTypes2.Name = "lnkToDataTypes2"
        Me.lnkToDataTypes2.Size = New System.Drawing.Size(68, 15)
    End Sub

End Class
End Namespace
