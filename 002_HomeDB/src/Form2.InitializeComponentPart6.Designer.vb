Namespace HomeDB
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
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
        Me.hpOpeningDatabase.Location = New System.Drawing.Point(500, 229)
        Me.hpOpeningDatabase.Name = "hpOpeningDatabase"
        Me.hpOpeningDatabase.Size = New System.Drawing.Size(38, 50)
        Me.hpOpeningDatabase.TabIndex = 61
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
        Me.hpCreateNew.Location = New System.Drawing.Point(186, 233)
        Me.hpCreateNew.Name = "hpCreateNew"
        Me.hpCreateNew.Size = New System.Drawing.Size(42, 29)
        Me.hpCreateNew.TabIndex = 60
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
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label147)
        Me.Panel1.Controls.Add(Me.Label145)
        Me.Panel1.Controls.Add(Me.Label146)
        Me.Panel1.Controls.Add(Me.Label143)
        Me.Panel1.Controls.Add(Me.Label144)
        Me.Panel1.Controls.Add(Me.Label142)
        Me.Panel1.Controls.Add(Me.Label141)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.KryptonLabel141)
        Me.Panel1.Controls.Add(Me.LinkLabel6)
        Me.Panel1.Controls.Add(Me.Label138)
        Me.Panel1.Controls.Add(Me.KryptonLabel142)
        Me.Panel1.Controls.Add(Me.Label139)
        Me.Panel1.Controls.Add(Me.Label140)
        Me.Panel1.Controls.Add(Me.KryptonLabel143)
        Me.Panel1.Controls.Add(Me.KryptonLabel144)
        Me.Panel1.Location = New System.Drawing.Point(467, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(439, 350)
        Me.Panel1.TabIndex = 97
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 300)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(379, 67)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'KryptonLabel141
        '
        Me.KryptonLabel141.AutoSize = False
        Me.KryptonLabel141.Location = New System.Drawing.Point(24, 284)
        Me.KryptonLabel141.Name = "KryptonLabel141"
        Me.KryptonLabel141.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel141.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel141.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel141.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel141.TabIndex = 18
        Me.KryptonLabel141.Values.Text = "Step 3 :"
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
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(43, 258)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(379, 23)
        Me.Label138.TabIndex = 13
        Me.Label138.Text = "Open a table from the Tables menu."
        '
        'KryptonLabel142
        '
        Me.KryptonLabel142.AutoSize = False
        Me.KryptonLabel142.Location = New System.Drawing.Point(24, 242)
        Me.KryptonLabel142.Name = "KryptonLabel142"
        Me.KryptonLabel142.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel142.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel142.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel142.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel142.TabIndex = 12
        Me.KryptonLabel142.Values.Text = "Step 2 :"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(27, 31)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(379, 126)
        Me.Label139.TabIndex = 11
        Me.Label139.Text = resources.GetString("Label139.Text")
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
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(25, 380)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(379, 70)
        Me.Label141.TabIndex = 21
        Me.Label141.Text = resources.GetString("Label141.Text")
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(25, 359)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(379, 23)
        Me.Label142.TabIndex = 22
        Me.Label142.Text = "Add a Filter item"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(25, 456)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(379, 23)
        Me.Label143.TabIndex = 24
        Me.Label143.Text = "Modify a Filter item"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(25, 477)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(379, 107)
        Me.Label144.TabIndex = 23
        Me.Label144.Text = resources.GetString("Label144.Text")
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(26, 567)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(379, 23)
        Me.Label145.TabIndex = 26
        Me.Label145.Text = "Deleting a Filter item"
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(26, 588)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(379, 78)
        Me.Label146.TabIndex = 25
        Me.Label146.Text = "You can delete any filter item simply by selecting it in the grid, and pressing th" & _
            "e Delete key on the keyboard."
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(26, 668)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(379, 78)
        Me.Label147.TabIndex = 27
        Me.Label147.Text = resources.GetString("Label147.Text")
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(862, 573)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.hpCloneDatabase)
        Me.Controls.Add(Me.hpDataTypes)
        Me.Controls.Add(Me.hpSavingChanges)
        Me.Controls.Add(Me.hpDeletingRows)
        Me.Controls.Add(Me.hpAddingRows)
        Me.Controls.Add(Me.hpData)
        Me.Controls.Add(Me.hpColumnOrder)
        Me.Controls.Add(Me.hpResizingColumns)
        Me.Controls.Add(Me.hpDeletingColumns)
        Me.Controls.Add(Me.hpAddingColumns)
        Me.Controls.Add(Me.hpColumns)
        Me.Controls.Add(Me.hpClearingFilter)
        Me.Controls.Add(Me.hpSavingFilter)
        Me.Controls.Add(Me.hpOpeningFilter)
        Me.Controls.Add(Me.hpAddFilterItems)
        Me.Controls.Add(Me.hpSorting)
        Me.Controls.Add(Me.hpTableFilters)
        Me.Controls.Add(Me.hpOpeningTables)
        Me.Controls.Add(Me.hpDeleteTables)
        Me.Controls.Add(Me.hpAddNewTable)
        Me.Controls.Add(Me.hpTables)
        Me.Controls.Add(Me.hpDeletingDatabase)
        Me.Controls.Add(Me.hpDatabases)
        Me.Controls.Add(Me.hpChangingSettings)
        Me.Controls.Add(Me.hpImage)
        Me.Controls.Add(Me.hpChangingPassword)
        Me.Controls.Add(Me.hpConfiguration)
        Me.Controls.Add(Me.hpDeletingUsers)
        Me.Controls.Add(Me.hpUsers)
        Me.Controls.Add(Me.hpAddingUsers)
        Me.Controls.Add(Me.hpRestore)
        Me.Controls.Add(Me.hpBackingUpDisk)
        Me.Controls.Add(Me.hpBackups)
        Me.Controls.Add(Me.hpBackingUpExcel)
        Me.Controls.Add(Me.hpClosingDatabase)
        Me.Controls.Add(Me.hpOpeningDatabase)
        Me.Controls.Add(Me.hpCreateNew)
        Me.Controls.Add(Me.TreeView1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.hpCloneDatabase.ResumeLayout(False)
        Me.hpCloneDatabase.PerformLayout()
        Me.hpDataTypes.ResumeLayout(False)
        Me.hpDataTypes.PerformLayout()
        Me.hpSavingChanges.ResumeLayout(False)
        Me.hpSavingChanges.PerformLayout()
        Me.hpDeletingRows.ResumeLayout(False)
        Me.hpDeletingRows.PerformLayout()
        Me.hpAddingRows.ResumeLayout(False)
        Me.hpAddingRows.PerformLayout()
        Me.hpData.ResumeLayout(False)
        Me.hpData.PerformLayout()
        Me.hpColumnOrder.ResumeLayout(False)
        Me.hpColumnOrder.PerformLayout()
        Me.hpResizingColumns.ResumeLayout(False)
        Me.hpResizingColumns.PerformLayout()
        Me.hpDeletingColumns.ResumeLayout(False)
        Me.hpDeletingColumns.PerformLayout()
        Me.hpAddingColumns.ResumeLayout(False)
        Me.hpAddingColumns.PerformLayout()
        Me.hpColumns.ResumeLayout(False)
        Me.hpColumns.PerformLayout()
        Me.hpClearingFilter.ResumeLayout(False)
        Me.hpClearingFilter.PerformLayout()
        Me.hpSavingFilter.ResumeLayout(False)
        Me.hpSavingFilter.PerformLayout()
        Me.hpOpeningFilter.ResumeLayout(False)
        Me.hpOpeningFilter.PerformLayout()
        Me.hpAddFilterItems.ResumeLayout(False)
        Me.hpAddFilterItems.PerformLayout()
        Me.hpSorting.ResumeLayout(False)
        Me.hpSorting.PerformLayout()
        Me.hpTableFilters.ResumeLayout(False)
        Me.hpTableFilters.PerformLayout()
        Me.hpOpeningTables.ResumeLayout(False)
        Me.hpOpeningTables.PerformLayout()
        Me.hpDeleteTables.ResumeLayout(False)
        Me.hpDeleteTables.PerformLayout()
        Me.hpAddNewTable.ResumeLayout(False)
        Me.hpAddNewTable.PerformLayout()
        Me.hpTables.ResumeLayout(False)
        Me.hpTables.PerformLayout()
        Me.hpDeletingDatabase.ResumeLayout(False)
        Me.hpDeletingDatabase.PerformLayout()
        Me.hpDatabases.ResumeLayout(False)
        Me.hpDatabases.PerformLayout()
        Me.hpChangingSettings.ResumeLayout(False)
        Me.hpChangingSettings.PerformLayout()
        Me.hpImage.ResumeLayout(False)
        Me.hpImage.PerformLayout()
        Me.hpChangingPassword.ResumeLayout(False)
        Me.hpChangingPassword.PerformLayout()
        Me.hpConfiguration.ResumeLayout(False)
        Me.hpConfiguration.PerformLayout()
        Me.hpDeletingUsers.ResumeLayout(False)
        Me.hpDeletingUsers.PerformLayout()
        Me.hpUsers.ResumeLayout(False)
        Me.hpUsers.PerformLayout()
        Me.hpAddingUsers.ResumeLayout(False)
        Me.hpAddingUsers.PerformLayout()
        Me.hpRestore.ResumeLayout(False)
        Me.hpRestore.PerformLayout()
        Me.hpBackingUpDisk.ResumeLayout(False)
        Me.hpBackingUpDisk.PerformLayout()
        Me.hpBackups.ResumeLayout(False)
        Me.hpBackups.PerformLayout()
        Me.hpBackingUpExcel.ResumeLayout(False)
        Me.hpBackingUpExcel.PerformLayout()
        Me.hpClosingDatabase.ResumeLayout(False)
        Me.hpClosingDatabase.PerformLayout()
        Me.hpOpeningDatabase.ResumeLayout(False)
        Me.hpOpeningDatabase.PerformLayout()
        Me.hpCreateNew.ResumeLayout(False)
        Me.hpCreateNew.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
