<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplyFilter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ApplyFilter))
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cboOperator = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.lblAuto = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnOverwrite = New System.Windows.Forms.Button
        Me.grdFilter = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.clmColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmOperator = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.clmValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlControl = New System.Windows.Forms.Panel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.cboColumns = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.lblDropDown = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblHelp = New System.Windows.Forms.Label
        Me.lblDatabase = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.btnSaveClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.cboOperator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.grdFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.AutoSize = False
        Me.KryptonLabel4.Location = New System.Drawing.Point(15, 76)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(81, 25)
        Me.KryptonLabel4.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 12
        Me.KryptonLabel4.Values.Text = "Operator :"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.AutoSize = False
        Me.KryptonLabel3.Location = New System.Drawing.Point(15, 45)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(98, 25)
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 11
        Me.KryptonLabel3.Values.Text = "Column Name :"
        '
        'cboOperator
        '
        Me.cboOperator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOperator.DropDownWidth = 186
        Me.cboOperator.Items.AddRange(New Object() {"Text", "Number (Integer)", "Number (Decimal)", "Date", "Yes/No", "Drop Down"})
        Me.cboOperator.Location = New System.Drawing.Point(119, 76)
        Me.cboOperator.Name = "cboOperator"
        Me.cboOperator.Size = New System.Drawing.Size(186, 21)
        Me.cboOperator.TabIndex = 14
        '
        'lblAuto
        '
        Me.lblAuto.AutoSize = False
        Me.lblAuto.Location = New System.Drawing.Point(15, 107)
        Me.lblAuto.Name = "lblAuto"
        Me.lblAuto.Size = New System.Drawing.Size(98, 25)
        Me.lblAuto.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuto.TabIndex = 18
        Me.lblAuto.Values.Text = "Value :"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnOverwrite)
        Me.KryptonPanel1.Controls.Add(Me.grdFilter)
        Me.KryptonPanel1.Controls.Add(Me.pnlControl)
        Me.KryptonPanel1.Controls.Add(Me.btnAdd)
        Me.KryptonPanel1.Controls.Add(Me.cboColumns)
        Me.KryptonPanel1.Controls.Add(Me.lblDropDown)
        Me.KryptonPanel1.Controls.Add(Me.Panel1)
        Me.KryptonPanel1.Controls.Add(Me.btnSaveClose)
        Me.KryptonPanel1.Controls.Add(Me.btnClose)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.lblAuto)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.cboOperator)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(470, 332)
        Me.KryptonPanel1.StateNormal.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonPanel1.StateNormal.Color2 = System.Drawing.Color.White
        Me.KryptonPanel1.StateNormal.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.ButtonPanel
        Me.KryptonPanel1.TabIndex = 20
        '
        'btnOverwrite
        '
        Me.btnOverwrite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOverwrite.Image = CType(resources.GetObject("btnOverwrite.Image"), System.Drawing.Image)
        Me.btnOverwrite.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOverwrite.Location = New System.Drawing.Point(311, 107)
        Me.btnOverwrite.Name = "btnOverwrite"
        Me.btnOverwrite.Size = New System.Drawing.Size(143, 25)
        Me.btnOverwrite.TabIndex = 27
        Me.btnOverwrite.Text = "Overwrite Selected"
        '
        'grdFilter
        '
        Me.grdFilter.AllowUserToAddRows = False
        Me.grdFilter.AllowUserToResizeRows = False
        Me.grdFilter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdFilter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmColumn, Me.clmOperator, Me.clmValue})
        Me.grdFilter.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdFilter.Location = New System.Drawing.Point(15, 145)
        Me.grdFilter.Name = "grdFilter"
        Me.grdFilter.ReadOnly = True
        Me.grdFilter.RowHeadersWidth = 20
        Me.grdFilter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdFilter.Size = New System.Drawing.Size(439, 141)
        Me.grdFilter.StateCommon.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.grdFilter.StateCommon.HeaderColumn.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateCommon.HeaderColumn.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateCommon.HeaderRow.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateCommon.HeaderRow.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateNormal.Background.Color1 = System.Drawing.Color.White
        Me.grdFilter.StateNormal.HeaderColumn.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateNormal.HeaderColumn.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateNormal.HeaderColumn.Border.Color1 = System.Drawing.Color.Silver
        Me.grdFilter.StateNormal.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.grdFilter.StateNormal.HeaderRow.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateNormal.HeaderRow.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateNormal.HeaderRow.Border.Color1 = System.Drawing.Color.Silver
        Me.grdFilter.StateNormal.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.grdFilter.StatePressed.HeaderColumn.Back.Color1 = System.Drawing.Color.White
        Me.grdFilter.StatePressed.HeaderColumn.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StatePressed.HeaderRow.Back.Color1 = System.Drawing.Color.White
        Me.grdFilter.StatePressed.HeaderRow.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateSelected.DataCell.Back.Color1 = System.Drawing.Color.Silver
        Me.grdFilter.StateSelected.DataCell.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateSelected.DataCell.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Linear45
        Me.grdFilter.StateSelected.HeaderColumn.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateSelected.HeaderColumn.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateSelected.HeaderRow.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateSelected.HeaderRow.Back.Color2 = System.Drawing.Color.White
        Me.grdFilter.StateTracking.HeaderColumn.Back.Color1 = System.Drawing.Color.White
        Me.grdFilter.StateTracking.HeaderColumn.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateTracking.HeaderColumn.Border.Color1 = System.Drawing.Color.Silver
        Me.grdFilter.StateTracking.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.grdFilter.StateTracking.HeaderRow.Back.Color1 = System.Drawing.Color.White
        Me.grdFilter.StateTracking.HeaderRow.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.grdFilter.StateTracking.HeaderRow.Border.Color1 = System.Drawing.Color.Silver
        Me.grdFilter.StateTracking.HeaderRow.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.grdFilter.TabIndex = 26
        '
        'clmColumn
        '
        Me.clmColumn.HeaderText = "Column"
        Me.clmColumn.Name = "clmColumn"
        '
        'clmOperator
        '
        Me.clmOperator.HeaderText = "Operator"
        Me.clmOperator.Name = "clmOperator"
        '
        'clmValue
        '
        Me.clmValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmValue.HeaderText = "Value"
        Me.clmValue.Name = "clmValue"
        '
        'pnlControl
        '
        Me.pnlControl.BackColor = System.Drawing.Color.Transparent
        Me.pnlControl.Location = New System.Drawing.Point(119, 107)
        Me.pnlControl.Name = "pnlControl"
        Me.pnlControl.Size = New System.Drawing.Size(192, 32)
        Me.pnlControl.TabIndex = 25
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(311, 76)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(143, 25)
        Me.btnAdd.TabIndex = 24
        Me.btnAdd.Text = "Add as New"
        '
        'cboColumns
        '
        Me.cboColumns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColumns.DropDownWidth = 186
        Me.cboColumns.Items.AddRange(New Object() {"Text", "Number (Integer)", "Number (Decimal)", "Date", "Yes/No", "Drop Down"})
        Me.cboColumns.Location = New System.Drawing.Point(119, 49)
        Me.cboColumns.Name = "cboColumns"
        Me.cboColumns.Size = New System.Drawing.Size(186, 21)
        Me.cboColumns.TabIndex = 23
        '
        'lblDropDown
        '
        Me.lblDropDown.AutoSize = False
        Me.lblDropDown.Location = New System.Drawing.Point(144, 101)
        Me.lblDropDown.Name = "lblDropDown"
        Me.lblDropDown.Size = New System.Drawing.Size(161, 25)
        Me.lblDropDown.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDropDown.StateNormal.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.lblDropDown.TabIndex = 22
        Me.lblDropDown.Values.Text = ""
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblHelp)
        Me.Panel1.Controls.Add(Me.lblDatabase)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(470, 30)
        Me.Panel1.TabIndex = 21
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHelp.Location = New System.Drawing.Point(300, 4)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(18, 20)
        Me.lblHelp.TabIndex = 6
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = False
        Me.lblDatabase.Location = New System.Drawing.Point(4, 4)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(129, 21)
        Me.lblDatabase.TabIndex = 2
        Me.lblDatabase.Values.Text = "Filter"
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveClose.Image = CType(resources.GetObject("btnSaveClose.Image"), System.Drawing.Image)
        Me.btnSaveClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveClose.Location = New System.Drawing.Point(251, 292)
        Me.btnSaveClose.Name = "btnSaveClose"
        Me.btnSaveClose.Size = New System.Drawing.Size(107, 25)
        Me.btnSaveClose.TabIndex = 17
        Me.btnSaveClose.Text = "Apply Filter"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(364, 292)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 16
        Me.btnClose.Text = "Close"
        '
        'ApplyFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 332)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ApplyFilter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HomeDB"
        CType(Me.cboOperator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.grdFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboOperator As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents btnSaveClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblAuto As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDatabase As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDropDown As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents cboColumns As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents pnlControl As System.Windows.Forms.Panel
    Friend WithEvents grdFilter As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents btnOverwrite As System.Windows.Forms.Button
    Friend WithEvents clmColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmOperator As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmValue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
