Namespace HomeDB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HelpMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach these controls. The KryptonLabel
    ''' fields tie the form to the Krypton Toolkit library, while the Label fields use the standard
    ''' Windows Forms type.
    ''' </summary>
    Friend WithEvents KryptonLabel140 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' As a LinkLabel, this field raises LinkClicked when its link area is clicked, and a handler
    ''' bound with Handles listens to whatever LinkLabel the field holds at that moment.
    ''' </summary>
    Friend WithEvents lnkToClone As System.Windows.Forms.LinkLabel
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel121 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' A Panel is a container: controls added to it are placed relative to it and are shown, hidden
    ''' or moved together with it.
    ''' </summary>
    Friend WithEvents hpModifyRows As System.Windows.Forms.Panel
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel136 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel141 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel142 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkToModifyingRows As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Same container behaviour as hpModifyRows: setting Visible to False on this panel also hides
    ''' every child control inside it.
    ''' </summary>
    Friend WithEvents hpTableFilters As System.Windows.Forms.Panel
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel73 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel76 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like KryptonLabel140, these two labels are KryptonLabel controls rather than standard
    ''' Labels, so the Krypton Toolkit assembly must be present when the form runs.
    ''' </summary>
    Friend WithEvents KryptonLabel143 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel144 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' This is a WithEvents field like the others. If the field is given a different panel, every
    ''' Handles clause on pnlContainer follows the new panel, not the one first placed on the form.
    ''' </summary>
    Friend WithEvents pnlContainer As System.Windows.Forms.Panel

End Class
End Namespace
