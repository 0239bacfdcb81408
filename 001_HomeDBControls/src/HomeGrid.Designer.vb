<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeGrid
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.pnlGrid = New System.Windows.Forms.Panel
        Me.chEditInGrid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.btnFilter = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnDeleteRecord = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.grdMain = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
        Me.btnNewRecord = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.pnlForm = New System.Windows.Forms.Panel
        Me.pnlFormControls = New System.Windows.Forms.Panel
        Me.btnClose = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnSave = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblTableName = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.btnAddColumn = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnDeleteColumn = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.btnSaveGrid = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.pnlGrid.SuspendLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGrid
        '
        Me.pnlGrid.BackColor = System.Drawing.Color.White
        Me.pnlGrid.Controls.Add(Me.chEditInGrid)
        Me.pnlGrid.Controls.Add(Me.btnFilter)
        Me.pnlGrid.Controls.Add(Me.btnDeleteRecord)
        Me.pnlGrid.Controls.Add(Me.grdMain)
        Me.pnlGrid.Controls.Add(Me.btnNewRecord)
        Me.pnlGrid.Controls.Add(Me.lblTableName)
        Me.pnlGrid.Controls.Add(Me.btnAddColumn)
        Me.pnlGrid.Controls.Add(Me.btnDeleteColumn)
        Me.pnlGrid.Controls.Add(Me.btnSaveGrid)
        Me.pnlGrid.Location = New System.Drawing.Point(0, 0)
        Me.pnlGrid.Name = "pnlGrid"
        Me.pnlGrid.Size = New System.Drawing.Size(350, 446)
        Me.pnlGrid.TabIndex = 0
        '
        'chEditInGrid
        '
        Me.chEditInGrid.Checked = True
        Me.chEditInGrid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chEditInGrid.Location = New System.Drawing.Point(288, 5)
        Me.chEditInGrid.Name = "chEditInGrid"
        Me.chEditInGrid.Size = New System.Drawing.Size(83, 20)
        Me.chEditInGrid.TabIndex = 7
        Me.chEditInGrid.Values.Text = "Edit in grid"
        '
        'btnFilter
        '
        Me.btnFilter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFilter.Location = New System.Drawing.Point(190, 3)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.OverrideDefault.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnFilter.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnFilter.OverrideDefault.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnFilter.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnFilter.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFilter.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFilter.OverrideFocus.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnFilter.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnFilter.OverrideFocus.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnFilter.OverrideFocus.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnFilter.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFilter.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFilter.Size = New System.Drawing.Size(54, 25)
        Me.btnFilter.StateCommon.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnFilter.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnFilter.StateCommon.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnFilter.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnFilter.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFilter.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnFilter.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.btnFilter.StateNormal.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnFilter.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnFilter.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFilter.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnFilter.StatePressed.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnFilter.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.btnFilter.StatePressed.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnFilter.StatePressed.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnFilter.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFilter.StateTracking.Back.Color1 = System.Drawing.Color.White
        Me.btnFilter.StateTracking.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.btnFilter.StateTracking.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnFilter.StateTracking.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnFilter.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnFilter.TabIndex = 5
        Me.btnFilter.TabStop = False
        Me.btnFilter.Values.Text = "Filter"
        '
        'btnDeleteRecord
        '
        Me.btnDeleteRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteRecord.Location = New System.Drawing.Point(90, 3)
        Me.btnDeleteRecord.Name = "btnDeleteRecord"
        Me.btnDeleteRecord.OverrideDefault.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnDeleteRecord.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnDeleteRecord.OverrideDefault.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnDeleteRecord.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnDeleteRecord.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDeleteRecord.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnDeleteRecord.OverrideFocus.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnDeleteRecord.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnDeleteRecord.OverrideFocus.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnDeleteRecord.OverrideFocus.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnDeleteRecord.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDeleteRecord.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnDeleteRecord.Size = New System.Drawing.Size(100, 25)
        Me.btnDeleteRecord.StateCommon.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnDeleteRecord.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnDeleteRecord.StateCommon.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnDeleteRecord.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnDeleteRecord.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDeleteRecord.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnDeleteRecord.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.btnDeleteRecord.StateNormal.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnDeleteRecord.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnDeleteRecord.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDeleteRecord.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnDeleteRecord.StatePressed.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnDeleteRecord.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.btnDeleteRecord.StatePressed.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnDeleteRecord.StatePressed.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnDeleteRecord.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDeleteRecord.StateTracking.Back.Color1 = System.Drawing.Color.White
        Me.btnDeleteRecord.StateTracking.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.btnDeleteRecord.StateTracking.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnDeleteRecord.StateTracking.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnDeleteRecord.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnDeleteRecord.TabIndex = 4
        Me.btnDeleteRecord.TabStop = False
        Me.btnDeleteRecord.Values.Text = "Delete Record"
        '
        'grdMain
        '
        Me.grdMain.AllowUserToOrderColumns = True
        Me.grdMain.AllowUserToResizeRows = False
        Me.grdMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMain.Location = New System.Drawing.Point(3, 54)
        Me.grdMain.Name = "grdMain"
        Me.grdMain.RowHeadersVisible = False
        Me.grdMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMain.Size = New System.Drawing.Size(344, 389)
        Me.grdMain.StateCommon.BackStyle = CType(40, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.grdMain.StateCommon.HeaderColumn.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdMain.StateCommon.HeaderColumn.Back.Color2 = System.Drawing.Color.White
        Me.grdMain.StateNormal.Background.Color1 = System.Drawing.Color.White
        CType(Me.grdMain.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Back.Color1 = System.Drawing.Color.LightSteelBlue
        CType(Me.grdMain.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Back.Color2 = System.Drawing.Color.White
        CType(Me.grdMain.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Border.Color1 = System.Drawing.Color.Silver
        CType(Me.grdMain.StateNormal, ComponentFactory.Krypton.Toolkit.PaletteDataGridViewCells).HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.grdMain.StatePressed.HeaderColumn.Back.Color1 = System.Drawing.Color.White
        Me.grdMain.StatePressed.HeaderColumn.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.grdMain.StateSelected.DataCell.Back.Color1 = System.Drawing.Color.Silver
        Me.grdMain.StateSelected.DataCell.Back.Color2 = System.Drawing.Color.White
        Me.grdMain.StateSelected.DataCell.Back.ColorStyle = CType(13, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.grdMain.StateSelected.HeaderColumn.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.grdMain.StateSelected.HeaderColumn.Back.Color2 = System.Drawing.Color.White
        Me.grdMain.StateTracking.HeaderColumn.Back.Color1 = System.Drawing.Color.White
        Me.grdMain.StateTracking.HeaderColumn.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.grdMain.StateTracking.HeaderColumn.Border.Color1 = System.Drawing.Color.Silver
        Me.grdMain.StateTracking.HeaderColumn.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.grdMain.TabIndex = 3
        '
        'btnNewRecord
        '
        Me.btnNewRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewRecord.Location = New System.Drawing.Point(3, 3)
        Me.btnNewRecord.Name = "btnNewRecord"
        Me.btnNewRecord.OverrideDefault.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnNewRecord.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnNewRecord.OverrideDefault.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnNewRecord.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnNewRecord.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNewRecord.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNewRecord.OverrideFocus.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnNewRecord.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnNewRecord.OverrideFocus.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnNewRecord.OverrideFocus.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnNewRecord.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNewRecord.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNewRecord.Size = New System.Drawing.Size(87, 25)
        Me.btnNewRecord.StateCommon.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnNewRecord.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnNewRecord.StateCommon.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnNewRecord.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnNewRecord.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNewRecord.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnNewRecord.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.btnNewRecord.StateNormal.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnNewRecord.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnNewRecord.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNewRecord.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnNewRecord.StatePressed.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnNewRecord.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.btnNewRecord.StatePressed.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnNewRecord.StatePressed.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnNewRecord.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNewRecord.StateTracking.Back.Color1 = System.Drawing.Color.White
        Me.btnNewRecord.StateTracking.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.btnNewRecord.StateTracking.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnNewRecord.StateTracking.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnNewRecord.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnNewRecord.TabIndex = 0
        Me.btnNewRecord.TabStop = False
        Me.btnNewRecord.Values.Text = "New Record"
        '
        'lblTableName
        '
        Me.lblTableName.Location = New System.Drawing.Point(3, 31)
        Me.lblTableName.Name = "lblTableName"
        Me.lblTableName.Size = New System.Drawing.Size(110, 20)
        Me.lblTableName.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTableName.TabIndex = 8
        '
        'btnAddColumn
        '
        Me.btnAddColumn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddColumn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddColumn.Location = New System.Drawing.Point(53, 3)
        Me.btnAddColumn.Name = "btnAddColumn"
        Me.btnAddColumn.Size = New System.Drawing.Size(90, 25)
        Me.btnAddColumn.TabIndex = 9
        Me.btnAddColumn.TabStop = False
        Me.btnAddColumn.Values.Text = "Add Column"
        '
        'btnDeleteColumn
        '
        Me.btnDeleteColumn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteColumn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteColumn.Location = New System.Drawing.Point(145, 3)
        Me.btnDeleteColumn.Name = "btnDeleteColumn"
        Me.btnDeleteColumn.Size = New System.Drawing.Size(100, 25)
        Me.btnDeleteColumn.TabIndex = 10
        Me.btnDeleteColumn.TabStop = False
        Me.btnDeleteColumn.Values.Text = "Delete Column"
        '
        'btnSaveGrid
        '
        Me.btnSaveGrid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveGrid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveGrid.Location = New System.Drawing.Point(247, 3)
        Me.btnSaveGrid.Name = "btnSaveGrid"
        Me.btnSaveGrid.Size = New System.Drawing.Size(100, 25)
        Me.btnSaveGrid.TabIndex = 11
        Me.btnSaveGrid.TabStop = False
        Me.btnSaveGrid.Values.Text = "Save Changes"
        '
        'pnlForm
        '
        Me.pnlForm.BackColor = System.Drawing.Color.White
        Me.pnlForm.Controls.Add(Me.pnlFormControls)
        Me.pnlForm.Controls.Add(Me.btnClose)
        Me.pnlForm.Controls.Add(Me.btnSave)
        Me.pnlForm.Location = New System.Drawing.Point(356, 44)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(444, 377)
        Me.pnlForm.TabIndex = 1
        '
        'pnlFormControls
        '
        Me.pnlFormControls.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFormControls.Location = New System.Drawing.Point(3, 26)
        Me.pnlFormControls.Name = "pnlFormControls"
        Me.pnlFormControls.Size = New System.Drawing.Size(438, 348)
        Me.pnlFormControls.TabIndex = 3
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Location = New System.Drawing.Point(58, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.OverrideDefault.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnClose.OverrideDefault.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnClose.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnClose.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.OverrideFocus.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnClose.OverrideFocus.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnClose.OverrideFocus.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnClose.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.Size = New System.Drawing.Size(57, 25)
        Me.btnClose.StateCommon.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnClose.StateCommon.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnClose.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnClose.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.btnClose.StateNormal.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnClose.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnClose.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnClose.StatePressed.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.btnClose.StatePressed.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnClose.StatePressed.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnClose.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.StateTracking.Back.Color1 = System.Drawing.Color.White
        Me.btnClose.StateTracking.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.btnClose.StateTracking.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnClose.StateTracking.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnClose.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnClose.TabIndex = 2
        Me.btnClose.TabStop = False
        Me.btnClose.Values.Text = "Close"
        '
        'btnSave
        '
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Location = New System.Drawing.Point(3, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.OverrideDefault.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.btnSave.OverrideDefault.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnSave.OverrideDefault.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnSave.OverrideDefault.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSave.OverrideDefault.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSave.OverrideFocus.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.btnSave.OverrideFocus.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnSave.OverrideFocus.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnSave.OverrideFocus.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSave.OverrideFocus.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSave.Size = New System.Drawing.Size(55, 25)
        Me.btnSave.StateCommon.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.btnSave.StateCommon.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnSave.StateCommon.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnSave.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSave.StateNormal.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.btnSave.StateNormal.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnSave.StateNormal.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnSave.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSave.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.btnSave.StatePressed.Back.Color1 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.StatePressed.Back.Color2 = System.Drawing.Color.White
        Me.btnSave.StatePressed.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnSave.StatePressed.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnSave.StatePressed.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSave.StateTracking.Back.Color1 = System.Drawing.Color.White
        Me.btnSave.StateTracking.Back.Color2 = System.Drawing.Color.LightSteelBlue
        Me.btnSave.StateTracking.Border.Color1 = System.Drawing.Color.DarkGray
        Me.btnSave.StateTracking.Border.Color2 = System.Drawing.Color.Transparent
        Me.btnSave.StateTracking.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.btnSave.TabIndex = 1
        Me.btnSave.TabStop = False
        Me.btnSave.Values.Text = "Save"
        '
        'HomeGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.pnlForm)
        Me.Controls.Add(Me.pnlGrid)
        Me.Name = "HomeGrid"
        Me.Size = New System.Drawing.Size(504, 446)
        Me.pnlGrid.ResumeLayout(False)
        Me.pnlGrid.PerformLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlForm.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlGrid As System.Windows.Forms.Panel
    Friend WithEvents btnNewRecord As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents grdMain As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents btnDeleteRecord As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnFilter As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlForm As System.Windows.Forms.Panel
    Friend WithEvents btnClose As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnSave As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlFormControls As System.Windows.Forms.Panel
    Friend WithEvents chEditInGrid As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lblTableName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAddColumn As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnDeleteColumn As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnSaveGrid As ComponentFactory.Krypton.Toolkit.KryptonButton

End Class
