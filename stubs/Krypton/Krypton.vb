' Stand-in for the Krypton toolkit, written from the project's callers: each control is the
' matching Windows Forms control, with the Values and palette members that the project sets.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    ''' <summary>
    ''' Values.Text of a label, button or check box; it is the control's Text.
    ''' </summary>
    Public Class ContentValues
        Private _Owner As Control

        Friend Sub New(ByVal Owner As Control)
            _Owner = Owner
        End Sub

        Public Property Text() As String
            Get
                Return _Owner.Text
            End Get
            Set(ByVal value As String)
                _Owner.Text = value
            End Set
        End Property
    End Class

    Public Class HeaderValues
        Public Property Heading As String
        Public Property Image As Image
    End Class

    ''' <summary>
    ''' A Label sized to its text unless AutoSize is turned off. StateNormal.ShortText shows as
    ''' the fore colour, font and TextAlign.
    ''' </summary>
    Public Class KryptonLabel
        Inherits Label

        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateNormal As New PaletteContent

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
            StateNormal.ShortText.Changed = AddressOf ShowShortText
        End Sub

        Private Sub ShowShortText()
            Dim st As PaletteText = StateNormal.ShortText
            If Not st.Color1.IsEmpty Then ForeColor = st.Color1
            If st.Font IsNot Nothing Then Font = st.Font
            ' ContentAlignment goes TopLeft = 1, TopCenter = 2, TopRight = 4, then MiddleLeft = 16
            ' and BottomLeft = 256: each step right doubles, each step down multiplies by 16.
            TextAlign = CType(1 << (st.TextH + 4 * st.TextV), ContentAlignment)
        End Sub
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
    End Class

    ''' <summary>
    ''' A Panel whose StateNormal.Color1 is its BackColor.
    ''' </summary>
    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property StateNormal As New PaletteBack

        Public Sub New()
            StateNormal.Changed = Sub() BackColor = StateNormal.Color1
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A control hosting one KryptonPanel (Panel) that fills it; the headings are held.
    ''' </summary>
    Public Class KryptonHeaderGroup
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Panel As New KryptonPanel
        Public ReadOnly Property StateNormal As New PaletteHeaderGroup
        Public ReadOnly Property ValuesPrimary As New HeaderValues
        Public ReadOnly Property ValuesSecondary As New HeaderValues

        Public Sub New()
            Panel.Dock = DockStyle.Fill
            Controls.Add(Panel)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As New PaletteTriple
        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property StatePressed As New PaletteTriple
        Public ReadOnly Property StateTracking As New PaletteTriple
        Public ReadOnly Property OverrideDefault As New PaletteTriple
        Public ReadOnly Property OverrideFocus As New PaletteTriple

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox

        Public ReadOnly Property Values As ContentValues
        Public Property CheckPosition As VisualOrientation = VisualOrientation.Left

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    ''' <summary>
    ''' A TextBox whose StateNormal.Back.Color1 is its BackColor.
    ''' </summary>
    Public Class KryptonTextBox
        Inherits TextBox

        Public ReadOnly Property StateNormal As New PaletteTriple

        Public Sub New()
            StateNormal.Back.Changed = Sub() BackColor = StateNormal.Back.Color1
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A DateTimePicker, which refuses a Value outside MinDate..MaxDate.
    ''' </summary>
    Public Class KryptonDateTimePicker
        Inherits DateTimePicker
    End Class

    ''' <summary>
    ''' A DataGridView that keeps the palette values it is given.
    ''' </summary>
    Public Class KryptonDataGridView
        Inherits DataGridView

        Public ReadOnly Property StateCommon As New PaletteDataGridViewAll
        Public ReadOnly Property StateNormal As New PaletteDataGridViewAll
        Public ReadOnly Property StateTracking As New PaletteDataGridViewAll
        Public ReadOnly Property StatePressed As New PaletteDataGridViewAll
        Public ReadOnly Property StateSelected As New PaletteDataGridViewAll
    End Class

    Public Class KryptonContextMenuItems
        Inherits Component

        Public Property Tag As Object
    End Class

End Namespace
