' Runs the main window of a file-based database manager kept under the user's Documents\HomeDB
' folder. On load it creates the Databases and Configuration folders if needed, reads a launch
' flag that decides whether the start-up dialog appears, then builds the client that manages the
' Databases folder. CurrentDatabase holds the open database and is Nothing when none is open, and
' DatabaseOpened and DatabaseClosed switch the toolbar and table panel between those two states.
' RefreshTables rebuilds the table list from CurrentDatabase after tables are added or deleted,
' and each row routes clicks to the table viewer or to deletion.
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports Microsoft.Office.Interop
Namespace HomeDB
Public Class HomeDB
    Public HomeDBMain As HomeDBClient
    ''' <summary>
    ''' Nothing while no database is open; CloseDatabase resets it, and most handlers check it
    ''' before use.
    ''' </summary>
    Public CurrentDatabase As Database
    ''' <summary>
    ''' Set by LoadDBRoot from Launch.txt and read once in HomeDB_Load.
    ''' </summary>
    Public LaunchAbout As Boolean

    Private Sub HomeDB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before LaunchAbout is tested, since it is what sets the flag.
        LoadDBRoot()

        If LaunchAbout = True Then
            Dim AboutBox As New Form1
            ' Cancelling the start-up dialog ends the whole program before the client is created.
            If AboutBox.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                End
            End If
        End If

        HomeDBMain = New HomeDBClient(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\")
    End Sub

    Private Sub tsNewDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsNewDatabase.Click
        ' DatabaseOpened reads CurrentDatabase.Name, so CurrentDatabase must be set whenever this
        ' returns True.
        If HomeDBMain.AddDatabase(CurrentDatabase) = True Then
            DatabaseOpened()
        End If
    End Sub

    Private Sub DatabaseOpened()
        RefreshTables()
        pnlTables.Visible = True
        pnlTableHeader.Visible = True
        lblCurrentDatabase.Text = CurrentDatabase.Name
        tsDeleteDatabase.Visible = True
        tsCloseDatabase.Visible = True
        tsNewTable.Visible = True
        ' Restore is only offered with no database open and Backup only with one open;
        ' DatabaseClosed flips both back.
        tsRestore.Visible = False
        tsBackup.Visible = True
    End Sub
    Private Sub DatabaseClosed()
        pnlTables.Visible = False
        pnlTableHeader.Visible = False
        lblCurrentDatabase.Text = ""
        lblCurrentUser.Text = ""
        tsDeleteDatabase.Visible = False
        tsCloseDatabase.Visible = False
        tsNewTable.Visible = False
        tsRestore.Visible = True
        tsBackup.Visible = False
    End Sub
    Private Sub RefreshTables()
        ' Rebuilds the list from nothing, which drops the old controls along with their handlers.
        pnlTables.Controls.Clear()
        Dim CurrentY As Integer = 0
        Dim maxX As Integer = 0
        If IsNothing(CurrentDatabase.Tables) = False Then
            ' Rows are 25 pixels apart starting at y = 1, so three tables sit at y = 1, 26 and 51.
            CurrentY = 1
            For Each tempTable As Table In CurrentDatabase.Tables
                Dim TableButton As New KryptonLabel()
                TableButton.Cursor = Cursors.Hand
                TableButton.Location = New Point(49, CurrentY)
                TableButton.Name = tempTable.Name
                TableButton.StateNormal.ShortText.Color1 = Color.Black
                TableButton.Values.Text = tempTable.Name
                AddHandler TableButton.Click, AddressOf TableButton_Click
                AddHandler TableButton.MouseEnter, AddressOf TableButton_MouseEnter
                AddHandler TableButton.MouseLeave, AddressOf TableButton_MouseLeave
                pnlTables.Controls.Add(TableButton)

                Dim pnLine As New KryptonPanel
                pnLine.Location = New Point(0, CurrentY + TableButton.Height)
                pnLine.Name = "Panel" & tempTable.Name
                ' The separator runs from x = 0 to 50 pixels short of the panel's right edge,
                ' leaving room for the delete icon.
                pnLine.Size = New Size(pnlTables.Width - 50, 1)
                pnLine.StateNormal.Color1 = Color.White
                pnLine.StateNormal.Color2 = Color.DimGray
                pnLine.StateNormal.ColorAngle = 45
                pnLine.StateNormal.ColorStyle = PaletteColorStyle.LinearVertical
                pnLine.TabIndex = 0
                pnlTables.Controls.Add(pnLine)

                Dim pbDelete As New Label
                pbDelete.BackColor = Color.Transparent
                pbDelete.Cursor = Cursors.Hand
                Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(HomeDB))
                pbDelete.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
                ' The icon sits right where the separator ends; with a 300-pixel panel the line is
                ' 250 wide and the icon lands at x = 250.
                pbDelete.Location = New Point(pnLine.Location.X + pnLine.Width, CurrentY)
                If pbDelete.Location.X > maxX Then maxX = pbDelete.Location.X
                pbDelete.Name = "Cancel" & tempTable.Name
                pbDelete.Size = New Size(18, 20)
                pbDelete.TabIndex = 4
                ' TableDelete_Click reads the table name back from this Tag.
                pbDelete.Tag = TableButton.Text
                ToolTip1.SetToolTip(pbDelete, "Delete " & tempTable.Name & "...")
                pnlTables.Controls.Add(pbDelete)
                AddHandler pbDelete.Click, AddressOf TableDelete_Click
                CurrentY = CurrentY + 25
            Next
        End If
        ' Lines up every control whose name starts with "Cancel" at the rightmost icon position
        ' found above.
        For Each temControl As Control In pnlTables.Controls
            If temControl.Name.StartsWith("Cancel") Then
                temControl.Location = New Point(maxX, temControl.Location.Y)
            End If
        Next
    End Sub
    Private Sub TableDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Cancel As Label = DirectCast(sender, Label)
        Dim TableName As String = Cancel.Tag
        Dim ChoiceResult As DialogResult = MessageBox.Show("Are you sure you wish to delete table: " & TableName, "Delete Table", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ChoiceResult = Windows.Forms.DialogResult.Yes Then
            'Delete here
            For Each Item As Table In CurrentDatabase.Tables
                ' Names are compared without regard to case, so the label text need not match the
                ' stored name's case.
                If Item.Name.ToLower = TableName.ToLower Then
                    CurrentDatabase.DeleteTable(Item)
                End If
            Next
        End If
        ' Runs even when the user answers No, so the list is always rebuilt after the prompt.
        RefreshTables()
    End Sub

    Private Sub TableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim StartIndex As Integer = 1
        ' Holds every table's DataSet in order; it starts with one slot and grows by one after
        ' each fill, so one spare slot is left at the end.
        Dim DsArray(0) As DataSet
        ' Tables is indexed from 1 here, so table i is stored at DsArray(i - 1).
        For i = StartIndex To CurrentDatabase.Tables.Count
            DsArray(i - 1) = CurrentDatabase.Tables(i).Data
            ReDim Preserve DsArray(DsArray.Length)
        Next
        ' Drops the spare slot: with two tables the array grows to three slots and is cut back to
        ' two; with no tables the single slot is cut to an empty array.
        If DsArray.Length > 0 Then
            ReDim Preserve DsArray(DsArray.Length - 2)
        End If

        ' The clicked label's text picks the table shown first, and all the DataSets go along with
        ' it.
        Dim tempView As New HomeDBControls.SuperSubTable2(1, CurrentDatabase.Table(CType(sender, KryptonLabel).Text).Data, DsArray, "", "", "", False)
        tempView.ShowDialog()
        ' ShowDialog blocks, so the table is loaded again only after the view has been closed.
        CurrentDatabase.Table(CType(sender, KryptonLabel).Text).LoadData()
    End Sub

    Private Function OpenDatabase() As Boolean
        ' Me is handed to the client along with CurrentDatabase; the panel is switched on only
        ' when the call returns True.
        If HomeDBMain.OpenDatabase(CurrentDatabase, Me) = True Then
            DatabaseOpened()
        End If
    End Function

    Private Sub TableButton_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(sender, KryptonLabel).StateNormal.ShortText.Color1 = Color.LightSteelBlue
    End Sub
    Private Sub TableButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(sender, KryptonLabel).StateNormal.ShortText.Color1 = Color.Black
    End Sub

    Private Sub tsNewTable_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsNewTable.Click
        AddTable()
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        End
    End Sub

    Private Sub btnAddDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If HomeDBMain.AddDatabase(CurrentDatabase) = True Then
            DatabaseOpened()
        End If
    End Sub

    Private Sub btnAddTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddTable()
    End Sub
    Private Sub AddTable()
        ' Adding a table needs an open database; with none, nothing happens.
        If IsNothing(CurrentDatabase) = False Then
            Dim Result As Boolean = CurrentDatabase.AddTable()
            ' The list is rebuilt only when AddTable reports success.
            If Result = True Then
                RefreshTables()
            End If
        End If
    End Sub

    Private Sub OpenDatabase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsOpenDatabase.Click
        OpenDatabase()
    End Sub

    Private Sub CloseDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCloseDatabase.Click
        CloseDatabase()
    End Sub
    Sub CloseDatabase()
        CurrentDatabase = Nothing
        DatabaseClosed()
        ' Reloads the client's list of databases once the current one is released.
        HomeDBMain.LoadDatabases()
    End Sub

    Private Sub DeleteDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsDeleteDatabase.Click
        If IsNothing(CurrentDatabase) = False Then
            If MessageBox.Show("Are you sure you want to delete this database?", "Delete database: " & CurrentDatabase.Name, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Must come before CloseDatabase, which sets CurrentDatabase to Nothing.
                HomeDBMain.DeleteDatabase(CurrentDatabase)
                CloseDatabase()
            End If
        End If
    End Sub
    Private Sub txExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txExit.Click
        End
    End Sub

    Private Sub tsHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsHelp.Click

    End Sub

    Private Sub tsHelpPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsHelpPage.Click
        ' An empty string is passed as the help page's argument.
        Dim Help As New HelpMain("")
        Help.Show()
    End Sub

    Private Sub tsRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRestore.Click
        Dim Res As New Restore(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\", Me)
        ' The restored database is listed for Open Database at once.
        If Res.ShowDialog() = Windows.Forms.DialogResult.OK Then HomeDBMain.LoadDatabases()
    End Sub

    Private Sub tsBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBackup.Click
        If IsNothing(CurrentDatabase) = False Then
            Dim BackupDialog As New Backup()
            If BackupDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The backup type comes from the combo box text, so these case labels must match
                ' its items exactly.
                Select Case BackupDialog.cboBackupType.Text
                    Case "Copy Database"
                        Dim fbdMain As New System.Windows.Forms.FolderBrowserDialog
                        ' A cancelled folder browser leaves SelectedPath empty, which ends in the
                        ' "No path selected" message.
                        fbdMain.ShowDialog()
                        If fbdMain.SelectedPath <> "" Then
                            ' The target is "<selected folder>\<database name> - HomeDB Backup";
                            ' with D:\Bk and a database named Budget that is D:\Bk\Budget - HomeDB
                            ' Backup.
                            If Directory.Exists(fbdMain.SelectedPath & "\" & CurrentDatabase.Name & " - HomeDB Backup") Then
                                If MessageBox.Show("There is already a backup folder for '" & CurrentDatabase.Name & "' in the seleted folder path of '" & fbdMain.SelectedPath & "\" & CurrentDatabase.Name & " - HomeDB Backup" & "'. In order to continue, the program will delete the existing folder before creating the new backup in place of the old one. Would you like to continue?", "Path exists", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.No Then
                                    Exit Sub
                                Else
                                    ' Deletes recursively, removing the old backup and everything
                                    ' in it before the new copy is made.
                                    Directory.Delete(fbdMain.SelectedPath & "\" & CurrentDatabase.Name & " - HomeDB Backup", True)
                                End If
                            End If
                            If CopyDirectory(CurrentDatabase.FolderPath, fbdMain.SelectedPath & "\" & CurrentDatabase.Name & " - HomeDB Backup", False) = True Then
                                ' Writes an empty file named after the database with a .hbak
                                ' extension inside the backup folder; Close releases the handle
                                ' File.Create opens.
                                File.Create(fbdMain.SelectedPath & "\" & CurrentDatabase.Name & " - HomeDB Backup\" & CurrentDatabase.Name & ".hbak").Close()
                                MessageBox.Show("Backup completed!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                MessageBox.Show("An error occured while backing up the database", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                        Else
                            MessageBox.Show("No path selected", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Case "Export to Microsoft Excel"
                        Dim _XLexport As New XLExport
                        _XLexport.ExportToExcel(CurrentDatabase)
                End Select
            End If
        Else
            MessageBox.Show("No database open", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub LoadDBRoot()
        Try
            ' Databases and Configuration are checked separately, so either one can be recreated
            ' on its own.
            If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\") = False Then
                Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\")
            End If
            If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Configuration\") = False Then
                Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Configuration\")
                ' A missing Configuration folder counts as a first run: the start-up dialog is
                ' shown and Launch.txt is created holding True.
                LaunchAbout = True

                Dim fs As FileStream = File.Create(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Configuration\Launch.txt")
                Dim info As Byte() = New System.Text.UTF8Encoding(True).GetBytes("True")
                fs.Write(info, 0, info.Length)
                fs.Close()
            Else

                ' Launch.txt is written only when the Configuration folder is created, so if the
                ' folder exists without the file this throws and the catch below shows the
                ' exception, leaving LaunchAbout False.
                Dim s = New StreamReader(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Configuration\Launch.txt")
                Dim input As String = s.ReadToEnd
                ' An empty file counts as True; any other content must parse as a Boolean, such as
                ' True or False.
                If input = "" Then
                    LaunchAbout = True
                Else
                    LaunchAbout = CBool(input)
                End If
                s.Close()
            End If
        Catch ex As Exception
            ' Any failure here is only shown to the user, and loading carries on afterward.
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub tsAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAbout.Click
        Dim AboutBox As New Form1()
        ' With Continue and Quit hidden, the dialog opened from the menu cannot end the program
        ' the way the start-up dialog can.
        AboutBox.btnContinue.Visible = False
        AboutBox.btnQuit.Visible = False
        AboutBox.Show()
    End Sub
End Class
End Namespace
