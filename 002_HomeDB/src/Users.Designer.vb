Namespace HomeDB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Users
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Users))
		Me.dgvLogins = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView
		Me.clmUser = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.clmPassword = New System.Windows.Forms.DataGridViewTextBoxColumn
		Me.clmAccessType = New System.Windows.Forms.DataGridViewComboBoxColumn
		Me.btnSave = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.lblHelp = New System.Windows.Forms.Label
		Me.lblDatabase = New ComponentFactory.Krypton.Toolkit.KryptonLabel
		CType(Me.dgvLogins, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.KryptonPanel1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'dgvLogins
		'
		Me.dgvLogins.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.dgvLogins.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmUser, Me.clmPassword, Me.clmAccessType})
		Me.dgvLogins.Location = New System.Drawing.Point(16, 43)
		Me.dgvLogins.Name = "dgvLogins"
		Me.dgvLogins.RowHeadersWidth = 20
		Me.dgvLogins.Size = New System.Drawing.Size(558, 243)
		Me.dgvLogins.StateNormal.Background.Color1 = System.Drawing.Color.White
		Me.dgvLogins.TabIndex = 0
		'
		'clmUser
		'
		Me.clmUser.HeaderText = "User Name"
		Me.clmUser.Name = "clmUser"
		'
		'clmPassword
		'
		Me.clmPassword.HeaderText = "Password (Case sensitive)"
		Me.clmPassword.Name = "clmPassword"
		'
		'clmAccessType
		'
		Me.clmAccessType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
		Me.clmAccessType.HeaderText = "Access Type"
		Me.clmAccessType.Items.AddRange(New Object() {"1 - View Data", "2 - Add / Alter Data", "3 - Add / Alter Tables", "4 - Full Access"})
		Me.clmAccessType.MinimumWidth = 200
		Me.clmAccessType.Name = "clmAccessType"
		Me.clmAccessType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
		'
		'btnSave
		'
		Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
		Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnSave.Location = New System.Drawing.Point(388, 292)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(90, 25)
		Me.btnSave.TabIndex = 19
		Me.btnSave.Text = "Save"
		'
		'btnClose
		'
		Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
		Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnClose.Location = New System.Drawing.Point(484, 292)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(90, 25)
		Me.btnClose.TabIndex = 18
		Me.btnClose.Text = "Close"
		'
		'KryptonPanel1
		'
		Me.KryptonPanel1.Controls.Add(Me.Panel1)
		Me.KryptonPanel1.Controls.Add(Me.dgvLogins)
		Me.KryptonPanel1.Controls.Add(Me.btnSave)
		Me.KryptonPanel1.Controls.Add(Me.btnClose)
		Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
		Me.KryptonPanel1.Name = "KryptonPanel1"
		Me.KryptonPanel1.Size = New System.Drawing.Size(587, 330)
		Me.KryptonPanel1.StateNormal.Color1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.KryptonPanel1.StateNormal.Color2 = System.Drawing.Color.White
		Me.KryptonPanel1.StateNormal.ColorStyle = CType(17, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
		Me.KryptonPanel1.TabIndex = 22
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
		Me.Panel1.Size = New System.Drawing.Size(587, 30)
		Me.Panel1.TabIndex = 21
		'
		'lblHelp
		'
		Me.lblHelp.BackColor = System.Drawing.Color.Transparent
		Me.lblHelp.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblHelp.Image = CType(resources.GetObject("lblHelp.Image"), System.Drawing.Image)
		Me.lblHelp.Location = New System.Drawing.Point(564, 4)
		Me.lblHelp.Name = "lblHelp"
		Me.lblHelp.Size = New System.Drawing.Size(18, 20)
		Me.lblHelp.TabIndex = 5
		'
		'lblDatabase
		'
		Me.lblDatabase.AutoSize = False
		Me.lblDatabase.Location = New System.Drawing.Point(4, 4)
		Me.lblDatabase.Name = "lblDatabase"
		Me.lblDatabase.Size = New System.Drawing.Size(129, 21)
		Me.lblDatabase.TabIndex = 2
		Me.lblDatabase.Values.Text = "Users"
		'
		'Users
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(587, 330)
		Me.Controls.Add(Me.KryptonPanel1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Users"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "HomeDB"
		CType(Me.dgvLogins, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.KryptonPanel1.ResumeLayout(False)
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents dgvLogins As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents clmUser As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents clmPassword As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents clmAccessType As System.Windows.Forms.DataGridViewComboBoxColumn
	Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents lblDatabase As ComponentFactory.Krypton.Toolkit.KryptonLabel
	Friend WithEvents lblHelp As System.Windows.Forms.Label
End Class
End Namespace
