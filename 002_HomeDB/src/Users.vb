Imports System.IO

Namespace HomeDB
Public Class Users

    Public DatabasePath As String
    Public ds As New DataSet

    ''' <summary>
    ''' DatabasePath is joined to file names by plain concatenation, so it must end with a path
    ''' separator.
    ''' </summary>
    Public Sub New(ByVal DBPath As String)
        DatabasePath = DBPath
        InitializeComponent()
    End Sub

    Private Sub Users_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        General.StyleGrid(dgvLogins)

        ' Only the XML file is checked for. The XSD is read first so that the table's columns,
        ' types and constraints exist before the rows are loaded.
        If File.Exists(DatabasePath & "Logins.xml") Then
            ds.ReadXmlSchema(DatabasePath & "Logins.xsd")
            ds.ReadXml(DatabasePath & "Logins.xml")
        Else
            ' With no saved logins, an empty Logins table is built with the three columns the grid
            ' expects. A user name must be present, unique and at most 90 characters.
            ds = New DataSet
            Dim dt As DataTable = New DataTable("Logins")
            dt.TableName = "Logins"

            Dim dcU As DataColumn = New DataColumn
            dcU.ColumnName = "User Name"
            dcU.DataType = Type.GetType("System.String")
            dcU.Unique = True
            dcU.AllowDBNull = False
            dcU.MaxLength = 90
            dt.Columns.Add(dcU)

            Dim dcP As DataColumn = New DataColumn
            dcP.ColumnName = "Password (Case sensitive)"
            dcP.DataType = Type.GetType("System.String")
            dcP.AllowDBNull = False
            dcP.MaxLength = 30 'Maximum of 30 characters
            dt.Columns.Add(dcP)

            Dim dcA As DataColumn = New DataColumn
            dcA.ColumnName = "Access Type"
            dcA.DataType = Type.GetType("System.String")
            dcA.AllowDBNull = False
            dt.Columns.Add(dcA)

            ds.Tables.Add(dt)
        End If

        'Logins
        dgvLogins.AutoGenerateColumns = False
        ' Grid columns 0 to 2 are bound by name to the table columns, so their order and count
        ' must match.
        dgvLogins.Columns(0).DataPropertyName = "User Name"
        dgvLogins.Columns(1).DataPropertyName = "Password (Case sensitive)"
        dgvLogins.Columns(2).DataPropertyName = "Access Type"

        dgvLogins.DataSource = ds.Tables(0)

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim blFullAccess As Boolean = False

        ' Select() with no filter returns all current rows. An empty table passes the check, and a
        ' single row whose Access Type is exactly "4 - Full Access" is enough.
        If ds.Tables(0).Select().Length > 0 Then
            'Checking to make sure there is at least one full access account
            For Each drow As DataRow In ds.Tables(0).Select()
                If drow.Item("Access Type") = "4 - Full Access" Then
                    blFullAccess = True
                End If
            Next
        Else
            blFullAccess = True
        End If

        'Only continue with saving if there is one full access account
        If blFullAccess Then
            ' Removing every login deletes both files, so the next load builds a fresh empty
            ' table.
            If ds.Tables(0).Select().Length = 0 Then
                'Delete login file
                File.Delete(DatabasePath & "Logins.xml")
                File.Delete(DatabasePath & "Logins.xsd")
            Else
                'Save logins
                ds.WriteXml(DatabasePath & "Logins.xml")
                ' The schema is written beside the data so the load path can restore column types
                ' and constraints.
                ds.WriteXmlSchema(DatabasePath & "Logins.xsd")
            End If

            'Closing form
            Me.Close()
        Else
            MessageBox.Show("When setting up users, you must specify at least one user with full access.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub dgvLogins_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvLogins.DataError
        ' Handling DataError replaces the grid's default error dialog. For example, a blank user
        ' name breaks the not-null rule, and its message shows "blank" in place of "null".
        MessageBox.Show(e.Exception.Message.Replace("null", "blank"), "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub dgvLogins_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvLogins.CellContentClick
    End Sub
    Private Sub lblHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHelp.Click
        ' Show opens the help form without blocking this one, passing it "nUsers".
        Dim frmH As New HelpMain("nUsers")
        frmH.Show()
    End Sub
End Class
End Namespace
