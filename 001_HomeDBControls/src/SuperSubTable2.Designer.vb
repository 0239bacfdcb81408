<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SuperSubTable2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SuperSubTable2))
        Me.HomeGrid1 = New HomeGrid(Me)
        Me.SuspendLayout()
        '
        'HomeGrid1
        '
        Me.HomeGrid1.AllTables = Nothing
        Me.HomeGrid1.BackColor = System.Drawing.Color.White
        Me.HomeGrid1.DataObject = Nothing
        Me.HomeGrid1.DataSource = Nothing
        Me.HomeGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeGrid1.Location = New System.Drawing.Point(0, 0)
        Me.HomeGrid1.Name = "HomeGrid1"
        Me.HomeGrid1.Size = New System.Drawing.Size(515, 465)
        Me.HomeGrid1.SubTables = Nothing
        Me.HomeGrid1.TabIndex = 0
        '
        'SuperSubTable2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 465)
        Me.Controls.Add(Me.HomeGrid1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SuperSubTable2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents HomeGrid1 As HomeDBControls.HomeGrid
End Class
