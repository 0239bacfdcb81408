Namespace HomeDB
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))

        '
        'hpAddingRows
        '
        Me.hpAddingRows.Controls.Add(Me.Label126)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel127)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel129)
        Me.hpAddingRows.Controls.Add(Me.KryptonLabel130)
        Me.hpAddingRows.Location = New System.Drawing.Point(241, 253)
        Me.hpAddingRows.Name = "hpAddingRows"
        Me.hpAddingRows.Size = New System.Drawing.Size(50, 55)
        Me.hpAddingRows.TabIndex = 92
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
        Me.Label124.Text = "Open the Data Filters section for the table you wish to work with. Note, in order" & _
            " to add rows to your table, it must already contain columns. If not, you should " & _
            "first add columns to your table."
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(44, 148)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(379, 35)
        Me.Label126.TabIndex = 8
        Me.Label126.Text = "You can enter data into the cells on the bottom most row on the grid by clicking a" & _
            "nd typing into the cells."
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
        'hpData
        '
        Me.hpData.AutoScroll = True
        Me.hpData.Controls.Add(Me.Label118)
        Me.hpData.Controls.Add(Me.lnkToDeletingRows)
        Me.hpData.Controls.Add(Me.lnkToAddingRows)
        Me.hpData.Controls.Add(Me.KryptonLabel122)
        Me.hpData.Location = New System.Drawing.Point(369, 267)
        Me.hpData.Name = "hpData"
        Me.hpData.Size = New System.Drawing.Size(49, 57)
        Me.hpData.TabIndex = 91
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
        Me.lnkToDeletingRows.Location = New System.Drawing.Point(27, 103)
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
        'hpColumnOrder
        '
        Me.hpColumnOrder.AutoScroll = True
        Me.hpColumnOrder.Controls.Add(Me.Label117)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel121)
        Me.hpColumnOrder.Controls.Add(Me.lnkNewTable5)
        Me.hpColumnOrder.Controls.Add(Me.Label114)
        Me.hpColumnOrder.Controls.Add(Me.Label115)
        Me.hpColumnOrder.Controls.Add(Me.Label116)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel118)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel119)
        Me.hpColumnOrder.Controls.Add(Me.KryptonLabel120)
        Me.hpColumnOrder.Location = New System.Drawing.Point(443, 329)
        Me.hpColumnOrder.Name = "hpColumnOrder"
        Me.hpColumnOrder.Size = New System.Drawing.Size(48, 58)
        Me.hpColumnOrder.TabIndex = 90
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(44, 207)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(379, 27)
        Me.Label117.TabIndex = 20
        Me.Label117.Text = "Click the button Save Changes on the toolbar."
        '
        'KryptonLabel121
        '
        Me.KryptonLabel121.AutoSize = False
        Me.KryptonLabel121.Location = New System.Drawing.Point(25, 191)
        Me.KryptonLabel121.Name = "KryptonLabel121"
        Me.KryptonLabel121.Size = New System.Drawing.Size(398, 21)
        Me.KryptonLabel121.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel121.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel121.StateNormal.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonLabel121.TabIndex = 19
        Me.KryptonLabel121.Values.Text = "Step 3 :"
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
        Me.Label116.Text = "Left click and hold the column header you wish to move. Drag it to the boundary b" & _
            "etween 2 columns and release the mouse button. The column should now appear betw" & _
            "een these 2 columns."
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
        Me.hpResizingColumns.Location = New System.Drawing.Point(183, 280)
        Me.hpResizingColumns.Name = "hpResizingColumns"
        Me.hpResizingColumns.Size = New System.Drawing.Size(44, 58)
        Me.hpResizingColumns.TabIndex = 89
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
        Me.hpDeletingColumns.Location = New System.Drawing.Point(295, 171)
        Me.hpDeletingColumns.Name = "hpDeletingColumns"
        Me.hpDeletingColumns.Size = New System.Drawing.Size(47, 58)
        Me.hpDeletingColumns.TabIndex = 88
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
        Me.Label113.Size = New System.Drawing.Size(379, 39)
        Me.Label113.TabIndex = 9
        Me.Label113.Text = "Right click the header for the column you wish to delete. When prompted, click De" & _
            "lete."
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
        Me.hpAddingColumns.Location = New System.Drawing.Point(553, 351)
        Me.hpAddingColumns.Name = "hpAddingColumns"
        Me.hpAddingColumns.Size = New System.Drawing.Size(51, 57)
        Me.hpAddingColumns.TabIndex = 87
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(46, 343)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(379, 77)
        Me.Label107.TabIndex = 25
        Me.Label107.Text = "If you've selected a data type of Numeric (Integer), you can optionally tick the " & _
            "box to make the column populate and increment automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fi" & _
            "nally, click Save to add your new column."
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
        Me.Label106.Text = "You must then select a value from the drop-down Data Type. This will determine th" & _
            "e type of data that can be entered into the column."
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
        Me.Label104.Text = "Once you have created the table, it will automatically open. Click the Add Column" & _
            " button on the toolbar above the table."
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
        Me.hpColumns.Location = New System.Drawing.Point(541, 183)
        Me.hpColumns.Name = "hpColumns"
        Me.hpColumns.Size = New System.Drawing.Size(36, 61)
        Me.hpColumns.TabIndex = 86
        '
        'lnkToDataTypes2
        '
        Me.lnkToDataTypes2.AutoSize = True
        Me.lnkToDataTypes2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkToDataTypes2.Location = New System.Drawing.Point(26, 173)
        Me.lnkToDataTypes2.Name = "lnkToDataTypes2"
        Me.lnkToDataTypes2.Size = New System.Drawing.Size(68, 15)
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
        Me.hpClearingFilter.Location = New System.Drawing.Point(181, 355)
        Me.hpClearingFilter.Name = "hpClearingFilter"
        Me.hpClearingFilter.Size = New System.Drawing.Size(44, 52)
        Me.hpClearingFilter.TabIndex = 85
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
        Me.hpSavingFilter.Location = New System.Drawing.Point(309, 390)
        Me.hpSavingFilter.Name = "hpSavingFilter"
        Me.hpSavingFilter.Size = New System.Drawing.Size(45, 57)
        Me.hpSavingFilter.TabIndex = 84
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
        Me.Label91.Text = "Open the Data Filters section for the table you wish to work with. Make sure you " & _
            "either open an existing Filter, or create a new one. You will also need to make " & _
            "sure your Filter has at least one item."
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

    End Sub

End Class
End Namespace
