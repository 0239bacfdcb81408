Namespace HomeDB
Partial Class HelpMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HelpMain))
        Me.lnkToDataTypes2.TabIndex = 22
        Me.lnkToDataTypes2.TabStop = True
        Me.lnkToDataTypes2.Text = "Data Types"
        '
        'lnkChangingColumnOrder
        '
        Me.lnkChangingColumnOrder.AutoSize = True
        Me.lnkChangingColumnOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkChangingColumnOrder.Location = New System.Drawing.Point(27, 150)
        Me.lnkChangingColumnOrder.Name = "lnkChangingColumnOrder"
        Me.lnkChangingColumnOrder.Size = New System.Drawing.Size(156, 15)
        Me.lnkChangingColumnOrder.TabIndex = 21
        Me.lnkChangingColumnOrder.TabStop = True
        Me.lnkChangingColumnOrder.Text = "Changing the column order"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(26, 39)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(379, 38)
        Me.Label101.TabIndex = 20
        Me.Label101.Text = "Columns define the data you wish to store in your tables. Click the links below t" & _
            "o learn how to manage table columns."
        '
        'lnkResizingColumns
        '
        Me.lnkResizingColumns.AutoSize = True
        Me.lnkResizingColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkResizingColumns.Location = New System.Drawing.Point(27, 127)
        Me.lnkResizingColumns.Name = "lnkResizingColumns"
        Me.lnkResizingColumns.Size = New System.Drawing.Size(105, 15)
        Me.lnkResizingColumns.TabIndex = 19
        Me.lnkResizingColumns.TabStop = True
        Me.lnkResizingColumns.Text = "Resizing columns"
        '
        'lnkDeletingColumns
        '
        Me.lnkDeletingColumns.AutoSize = True
        Me.lnkDeletingColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDeletingColumns.Location = New System.Drawing.Point(27, 104)
        Me.lnkDeletingColumns.Name = "lnkDeletingColumns"
        Me.lnkDeletingColumns.Size = New System.Drawing.Size(103, 15)
        Me.lnkDeletingColumns.TabIndex = 18
        Me.lnkDeletingColumns.TabStop = True
        Me.lnkDeletingColumns.Text = "Deleting columns"
        '
        'lnkAddNewColumns
        '
        Me.lnkAddNewColumns.AutoSize = True
        Me.lnkAddNewColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddNewColumns.Location = New System.Drawing.Point(27, 81)
        Me.lnkAddNewColumns.Name = "lnkAddNewColumns"
        Me.lnkAddNewColumns.Size = New System.Drawing.Size(121, 15)
        Me.lnkAddNewColumns.TabIndex = 17
        Me.lnkAddNewColumns.TabStop = True
        Me.lnkAddNewColumns.Text = "Adding new columns"
        '
        'dddd
        '
        Me.dddd.Location = New System.Drawing.Point(3, 3)
        Me.dddd.Name = "dddd"
        Me.dddd.Size = New System.Drawing.Size(75, 21)
        Me.dddd.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.dddd.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dddd.TabIndex = 0
        Me.dddd.Values.Text = "Columns"
        '
        'hpAddingColumns
        '
        Me.hpAddingColumns.AutoScroll = True
        Me.hpAddingColumns.Controls.Add(Me.Label107)
        Me.hpAddingColumns.Controls.Add(Me.KryptonLabel111)
        Me.hpAddingColumns.Controls.Add(Me.lnkToDataTypes)
        Me.hpAddingColumns.Controls.Add(Me.Label106)
        Me.hpAddingColumns.Controls.Add(Me.KryptonLabel110)
        Me.hpAddingColumns.Controls.Add(Me.Label105)
        Me.hpAddingColumns.Controls.Add(Me.KryptonLabel109)
        Me.hpAddingColumns.Controls.Add(Me.lnkNewTable2)
        Me.hpAddingColumns.Controls.Add(Me.Label102)
        Me.hpAddingColumns.Controls.Add(Me.Label103)
        Me.hpAddingColumns.Controls.Add(Me.Label104)
        Me.hpAddingColumns.Controls.Add(Me.KryptonLabel103)
        Me.hpAddingColumns.Controls.Add(Me.KryptonLabel107)
        Me.hpAddingColumns.Controls.Add(Me.KryptonLabel108)
        Me.hpAddingColumns.Location = New System.Drawing.Point(100, 97)
        Me.hpAddingColumns.Name = "hpAddingColumns"
        Me.hpAddingColumns.Size = New System.Drawing.Size(51, 55)
        Me.hpAddingColumns.TabIndex = 50
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(46, 343)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(379, 77)
        Me.Label107.TabIndex = 25
        Me.Label107.Text = "If you've selected a data type of Numeric (Integer), you can optionally tick the " & _
            "box to make the column populate and increment automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Finally, click Save to" & _
            " add your new column."
        '
        'KryptonLabel111
        '
        Me.KryptonLabel111.AutoSize = False
        Me.KryptonLabel111.Location = New System.Drawing.Point(27, 327)
        Me.KryptonLabel111.Name = "KryptonLabel111"
        Me.KryptonLabel111.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel111.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel111.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel111.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel111.TabIndex = 24
        Me.KryptonLabel111.Values.Text = "Step 5 :"
        '
        'lnkToDataTypes
        '
        Me.lnkToDataTypes.AutoSize = True
        Me.lnkToDataTypes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToDataTypes.Location = New System.Drawing.Point(44, 297)
        Me.lnkToDataTypes.Name = "lnkToDataTypes"
        Me.lnkToDataTypes.Size = New System.Drawing.Size(265, 15)
        Me.lnkToDataTypes.TabIndex = 23
        Me.lnkToDataTypes.TabStop = True
        Me.lnkToDataTypes.Text = "Click here to learn about the various Data Types"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(44, 262)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(379, 39)
        Me.Label106.TabIndex = 22
        Me.Label106.Text = "You must then select a value from the drop-down Data Type. This will determine the" & _
            " type of data that can be entered into the column."
        '
        'KryptonLabel110
        '
        Me.KryptonLabel110.AutoSize = False
        Me.KryptonLabel110.Location = New System.Drawing.Point(25, 246)
        Me.KryptonLabel110.Name = "KryptonLabel110"
        Me.KryptonLabel110.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel110.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel110.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel110.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel110.TabIndex = 21
        Me.KryptonLabel110.Values.Text = "Step 4 :"
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(44, 203)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(379, 39)
        Me.Label105.TabIndex = 20
        Me.Label105.Text = "You will then see a popup where you can configure your new column. Enter a name i" & _
            "nto the first text box."
        '
        'KryptonLabel109
        '
        Me.KryptonLabel109.AutoSize = False
        Me.KryptonLabel109.Location = New System.Drawing.Point(25, 187)
        Me.KryptonLabel109.Name = "KryptonLabel109"
        Me.KryptonLabel109.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel109.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel109.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel109.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel109.TabIndex = 19
        Me.KryptonLabel109.Values.Text = "Step 3 :"
        '
        'lnkNewTable2
        '
        Me.lnkNewTable2.AutoSize = True
        Me.lnkNewTable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewTable2.Location = New System.Drawing.Point(45, 107)
        Me.lnkNewTable2.Name = "lnkNewTable2"
        Me.lnkNewTable2.Size = New System.Drawing.Size(250, 15)
        Me.lnkNewTable2.TabIndex = 18
        Me.lnkNewTable2.TabStop = True
        Me.lnkNewTable2.Text = "Click here to learn how to create a new table."
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(27, 31)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(379, 23)
        Me.Label102.TabIndex = 11
        Me.Label102.Text = "Follow these steps to add a new column to your table."
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(44, 73)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(379, 38)
        Me.Label103.TabIndex = 10
        Me.Label103.Text = "Open the database you wish to work with and create a new blank table."
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(44, 145)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(379, 39)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = "Once you have created the table, you should open it from the Tables menu. Then cl" & _
            "ick the Add Column button on the right of the screen."
        '
        'KryptonLabel103
        '
        Me.KryptonLabel103.AutoSize = False
        Me.KryptonLabel103.Location = New System.Drawing.Point(25, 129)
        Me.KryptonLabel103.Name = "KryptonLabel103"
        Me.KryptonLabel103.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel103.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel103.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel103.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel103.TabIndex = 4
        Me.KryptonLabel103.Values.Text = "Step 2 :"
        '
        'KryptonLabel107
        '
        Me.KryptonLabel107.AutoSize = False
        Me.KryptonLabel107.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel107.Name = "KryptonLabel107"
        Me.KryptonLabel107.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel107.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel107.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel107.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel107.TabIndex = 2
        Me.KryptonLabel107.Values.Text = "Step 1 :"
        '
        'KryptonLabel108
        '
        Me.KryptonLabel108.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel108.Name = "KryptonLabel108"
        Me.KryptonLabel108.Size = New System.Drawing.Size(165, 21)
        Me.KryptonLabel108.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel108.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel108.TabIndex = 0
        Me.KryptonLabel108.Values.Text = "Adding a new column"
        '
        'hpDeletingColumns
        '
        Me.hpDeletingColumns.AutoScroll = True
        Me.hpDeletingColumns.Controls.Add(Me.lnkNewTable3)
        Me.hpDeletingColumns.Controls.Add(Me.Label111)
        Me.hpDeletingColumns.Controls.Add(Me.Label112)
        Me.hpDeletingColumns.Controls.Add(Me.Label113)
        Me.hpDeletingColumns.Controls.Add(Me.KryptonLabel115)
        Me.hpDeletingColumns.Controls.Add(Me.KryptonLabel116)
        Me.hpDeletingColumns.Controls.Add(Me.KryptonLabel117)
        Me.hpDeletingColumns.Location = New System.Drawing.Point(98, 21)
        Me.hpDeletingColumns.Name = "hpDeletingColumns"
        Me.hpDeletingColumns.Size = New System.Drawing.Size(53, 58)
        Me.hpDeletingColumns.TabIndex = 51
        '
        'lnkNewTable3
        '
        Me.lnkNewTable3.AutoSize = True
        Me.lnkNewTable3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewTable3.Location = New System.Drawing.Point(44, 90)
        Me.lnkNewTable3.Name = "lnkNewTable3"
        Me.lnkNewTable3.Size = New System.Drawing.Size(250, 15)
        Me.lnkNewTable3.TabIndex = 18
        Me.lnkNewTable3.TabStop = True
        Me.lnkNewTable3.Text = "Click here to learn how to create a new table."
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(27, 31)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(379, 23)
        Me.Label111.TabIndex = 11
        Me.Label111.Text = "Follow these steps to delete an existing column from your table."
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(44, 73)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(379, 19)
        Me.Label112.TabIndex = 10
        Me.Label112.Text = "Open a table that currently has columns."
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(44, 134)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(379, 58)
        Me.Label113.TabIndex = 9
        Me.Label113.Text = "Click the button Delete Column, at the top right of the table. You will then be p" & _
            "rompted to select the column you wish to remove. Once selected, click Delete."
        '
        'KryptonLabel115
        '
        Me.KryptonLabel115.AutoSize = False
        Me.KryptonLabel115.Location = New System.Drawing.Point(25, 118)
        Me.KryptonLabel115.Name = "KryptonLabel115"
        Me.KryptonLabel115.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel115.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel115.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel115.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel115.TabIndex = 4
        Me.KryptonLabel115.Values.Text = "Step 2 :"
        '
        'KryptonLabel116
        '
        Me.KryptonLabel116.AutoSize = False
        Me.KryptonLabel116.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel116.Name = "KryptonLabel116"
        Me.KryptonLabel116.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel116.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel116.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel116.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel116.TabIndex = 2
        Me.KryptonLabel116.Values.Text = "Step 1 :"
        '
        'KryptonLabel117
        '
        Me.KryptonLabel117.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel117.Name = "KryptonLabel117"
        Me.KryptonLabel117.Size = New System.Drawing.Size(140, 21)
        Me.KryptonLabel117.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel117.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel117.TabIndex = 0
        Me.KryptonLabel117.Values.Text = "Deleting a column"
        '
        'hpResizingColumns
        '
        Me.hpResizingColumns.AutoScroll = True
        Me.hpResizingColumns.Controls.Add(Me.lnkNewTable4)
        Me.hpResizingColumns.Controls.Add(Me.Label108)
        Me.hpResizingColumns.Controls.Add(Me.Label109)
        Me.hpResizingColumns.Controls.Add(Me.Label110)
        Me.hpResizingColumns.Controls.Add(Me.KryptonLabel112)
        Me.hpResizingColumns.Controls.Add(Me.KryptonLabel113)
        Me.hpResizingColumns.Controls.Add(Me.KryptonLabel114)
        Me.hpResizingColumns.Location = New System.Drawing.Point(-34, 128)
        Me.hpResizingColumns.Name = "hpResizingColumns"
        Me.hpResizingColumns.Size = New System.Drawing.Size(44, 58)
        Me.hpResizingColumns.TabIndex = 52
        '
        'lnkNewTable4
        '
        Me.lnkNewTable4.AutoSize = True
        Me.lnkNewTable4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewTable4.Location = New System.Drawing.Point(44, 90)
        Me.lnkNewTable4.Name = "lnkNewTable4"
        Me.lnkNewTable4.Size = New System.Drawing.Size(250, 15)
        Me.lnkNewTable4.TabIndex = 18
        Me.lnkNewTable4.TabStop = True
        Me.lnkNewTable4.Text = "Click here to learn how to create a new table."
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(27, 31)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(379, 23)
        Me.Label108.TabIndex = 11
        Me.Label108.Text = "Follow these steps to change the width of a column in your table."
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(44, 73)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(379, 19)
        Me.Label109.TabIndex = 10
        Me.Label109.Text = "Open a table that currently has columns."
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(44, 134)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(379, 73)
        Me.Label110.TabIndex = 9
        Me.Label110.Text = resources.GetString("Label110.Text")
        '
        'KryptonLabel112
        '
        Me.KryptonLabel112.AutoSize = False
        Me.KryptonLabel112.Location = New System.Drawing.Point(25, 118)
        Me.KryptonLabel112.Name = "KryptonLabel112"
        Me.KryptonLabel112.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel112.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel112.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel112.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel112.TabIndex = 4
        Me.KryptonLabel112.Values.Text = "Step 2 :"
        '
        'KryptonLabel113
        '
        Me.KryptonLabel113.AutoSize = False
        Me.KryptonLabel113.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel113.Name = "KryptonLabel113"
        Me.KryptonLabel113.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel113.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel113.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel113.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel113.TabIndex = 2
        Me.KryptonLabel113.Values.Text = "Step 1 :"
        '
        'KryptonLabel114
        '
        Me.KryptonLabel114.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel114.Name = "KryptonLabel114"
        Me.KryptonLabel114.Size = New System.Drawing.Size(143, 21)
        Me.KryptonLabel114.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel114.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel114.TabIndex = 0
        Me.KryptonLabel114.Values.Text = "Resizing a column"
        '
        'hpData
        '
        Me.hpData.AutoScroll = True
        Me.hpData.Controls.Add(Me.lnkToModifyingRows)
        Me.hpData.Controls.Add(Me.Label118)
        Me.hpData.Controls.Add(Me.lnkToDeletingRows)
        Me.hpData.Controls.Add(Me.lnkToAddingRows)
        Me.hpData.Controls.Add(Me.KryptonLabel122)
        Me.hpData.Location = New System.Drawing.Point(173, 170)
        Me.hpData.Name = "hpData"
        Me.hpData.Size = New System.Drawing.Size(42, 50)
        Me.hpData.TabIndex = 54
        '
        'lnkToModifyingRows
        '
        Me.lnkToModifyingRows.AutoSize = True
        Me.lnkToModifyingRows.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToModifyingRows.Location = New System.Drawing.Point(26, 103)
        Me.lnkToModifyingRows.Name = "lnkToModifyingRows"
        Me.lnkToModifyingRows.Size = New System.Drawing.Size(89, 15)
        Me.lnkToModifyingRows.TabIndex = 21
        Me.lnkToModifyingRows.TabStop = True
        Me.lnkToModifyingRows.Text = "Modifying rows"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(26, 39)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(379, 34)
        Me.Label118.TabIndex = 20
        Me.Label118.Text = "Data can be entered into your table through rows. Follow the links below to learn" & _
            " how to manage data."
        '
        'lnkToDeletingRows
        '
        Me.lnkToDeletingRows.AutoSize = True
        Me.lnkToDeletingRows.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToDeletingRows.Location = New System.Drawing.Point(26, 126)
        Me.lnkToDeletingRows.Name = "lnkToDeletingRows"
        Me.lnkToDeletingRows.Size = New System.Drawing.Size(82, 15)
        Me.lnkToDeletingRows.TabIndex = 18
        Me.lnkToDeletingRows.TabStop = True
        Me.lnkToDeletingRows.Text = "Deleting rows"
        '
        'lnkToAddingRows
        '
        Me.lnkToAddingRows.AutoSize = True
        Me.lnkToAddingRows.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToAddingRows.Location = New System.Drawing.Point(27, 80)
        Me.lnkToAddingRows.Name = "lnkToAddingRows"
        Me.lnkToAddingRows.Size = New System.Drawing.Size(74, 15)
        Me.lnkToAddingRows.TabIndex = 17
        Me.lnkToAddingRows.TabStop = True
        Me.lnkToAddingRows.Text = "Adding rows"
        '
        'KryptonLabel122
        '
        Me.KryptonLabel122.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel122.Name = "KryptonLabel122"
        Me.KryptonLabel122.Size = New System.Drawing.Size(45, 21)
        Me.KryptonLabel122.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel122.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel122.TabIndex = 0
        Me.KryptonLabel122.Values.Text = "Data"
        '
        'hpAddingRows
        '
        Me.hpAddingRows.AutoScroll = True
        Me.hpAddingRows.Controls.Add(Me.Label117)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel121)
        Me.hpAddingRows.Controls.Add(Me.Label123)
        Me.hpAddingRows.Controls.Add(Me.Label124)
        Me.hpAddingRows.Controls.Add(Me.Label126)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel127)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel129)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel130)
        Me.hpAddingRows.Location = New System.Drawing.Point(41, 85)
        Me.hpAddingRows.Name = "hpAddingRows"
        Me.hpAddingRows.Size = New System.Drawing.Size(53, 56)
        Me.hpAddingRows.TabIndex = 55
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(46, 263)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(379, 56)
        Me.Label117.TabIndex = 13
        Me.Label117.Text = resources.GetString("Label117.Text")
        '
        'KryptonLabel121
        '
        Me.KryptonLabel121.AutoSize = False
        Me.KryptonLabel121.Location = New System.Drawing.Point(27, 247)
        Me.KryptonLabel121.Name = "KryptonLabel121"
        Me.KryptonLabel121.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel121.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel121.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel121.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel121.TabIndex = 12
        Me.KryptonLabel121.Values.Text = "Step 3 :"
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(27, 31)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(379, 23)
        Me.Label123.TabIndex = 11
        Me.Label123.Text = "Follow these steps to add a row to your table."
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(44, 73)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(379, 56)
        Me.Label124.TabIndex = 10
        Me.Label124.Text = "Open the table you wish to work with. Note, in order to add rows to your table, i" & _
            "t must already contain columns. If not, you should first add columns to your tab" & _
            "le."
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(44, 148)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(379, 96)
        Me.Label126.TabIndex = 8
        Me.Label126.Text = resources.GetString("Label126.Text")
        '
        'KryptonLabel127
        '
        Me.KryptonLabel127.AutoSize = False
        Me.KryptonLabel127.Location = New System.Drawing.Point(25, 132)
        Me.KryptonLabel127.Name = "KryptonLabel127"
        Me.KryptonLabel127.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel127.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel127.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel127.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel127.TabIndex = 6
        Me.KryptonLabel127.Values.Text = "Step 2 :"
        '
        'KryptonLabel129
        '
        Me.KryptonLabel129.AutoSize = False
        Me.KryptonLabel129.Location = New System.Drawing.Point(25, 57)
        Me.KryptonLabel129.Name = "KryptonLabel129"
        Me.KryptonLabel129.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel129.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel129.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel129.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel129.TabIndex = 2
        Me.KryptonLabel129.Values.Text = "Step 1 :"
        '
        'KryptonLabel130
        '
        Me.KryptonLabel130.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel130.Name = "KryptonLabel130"
        Me.KryptonLabel130.Size = New System.Drawing.Size(100, 21)
        Me.KryptonLabel130.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel130.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel130.TabIndex = 0
        Me.KryptonLabel130.Values.Text = "Adding rows"
        '
        'hpDeletingRows
        '
        Me.hpDeletingRows.AutoScroll = True
        Me.hpDeletingRows.Controls.Add(Me.Label119)
        Me.hpDeletingRows.Controls.Add(Me.Label120)
        Me.hpDeletingRows.Controls.Add(Me.Label121)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel123)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel124)
        Me.hpDeletingRows.Controls.Add(Me.KryptonLabel125)
        Me.hpDeletingRows.Location = New System.Drawing.Point(37, 158)
        Me.hpDeletingRows.Name = "hpDeletingRows"
        Me.hpDeletingRows.Size = New System.Drawing.Size(44, 55)
        Me.hpDeletingRows.TabIndex = 56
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
        'hpSavingChanges
        '
        Me.hpSavingChanges.AutoScroll = True
        Me.hpSavingChanges.Controls.Add(Me.Label122)
        Me.hpSavingChanges.Controls.Add(Me.KryptonLabel131)
        Me.hpSavingChanges.Location = New System.Drawing.Point(242, 302)
        Me.hpSavingChanges.Name = "hpSavingChanges"
        Me.hpSavingChanges.Size = New System.Drawing.Size(46, 62)
        Me.hpSavingChanges.TabIndex = 57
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
        Me.hpDataTypes.Location = New System.Drawing.Point(27, 177)
        Me.hpDataTypes.Name = "hpDataTypes"
        Me.hpDataTypes.Size = New System.Drawing.Size(47, 61)
        Me.hpDataTypes.TabIndex = 58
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
        Me.Label131.Text = "This data type acts a simple true / false flag and will be represented as a tick b" & _
            "ox on the table."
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
        'hpCloneDatabase
        '
        Me.hpCloneDatabase.AutoScroll = True
        Me.hpCloneDatabase.Controls.Add(Me.Label134)
        Me.hpCloneDatabase.Controls.Add(Me.KryptonLabel137)
        Me.hpCloneDatabase.Controls.Add(Me.Label135)
        Me.hpCloneDatabase.Controls.Add(Me.Label136)

    End Sub

End Class
End Namespace
