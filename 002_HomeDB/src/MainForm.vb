' MainForm is the main window of a desktop database program that keeps each database as a folder
' of XML tables plus a plain-text config file. On startup, LoadDBRoot makes sure the root folders
' under the user's Documents exist and reads a launch flag that decides whether the intro dialog
' appears. The open database is described by shared fields such as DBPath and FullDBFile:
' GetConfig reads the "|||"-separated config into DBConfig, SaveLogo writes it back, and
' CloseDatabase clears the fields and the UI together. An access-level string hides menu items in
' stages through ResetLog, Log3 and Log2, and the remaining menu handlers hand off to backup,
' user, clone, help and schedule-validation logic.
Imports ComponentFactory.Krypton.Toolkit
Imports System.IO
Imports HomeDB.GlobalVars
Imports HomeDB.StringProcessor
Imports System.IO.Compression
Imports HomeDBControls

Namespace HomeDB
Public Class MainForm
    ''' <summary>
    ''' Name of the open database; an empty string means no database is open, which the backup
    ''' handler checks before doing anything.
    ''' </summary>
    Public CurrentDatabase As String = ""
    Public DBFileName As String = ""
    ''' <summary>
    ''' Folder of the open database; file names are appended to it directly (DBPath &amp; Name &amp;
    ''' ".xml"), so it has to end with a path separator.
    ''' </summary>
    Public DBPath As String = ""
    ''' <summary>
    ''' Path of the config file that GetConfig reads and SaveLogo rewrites.
    ''' </summary>
    Public FullDBFile As String = ""
    ''' <summary>
    ''' Config fields split on "|||": index 0 and 1 are shown as the created and last-updated
    ''' labels, index 2 is the logo image path, and index 3 is the logo size-mode text.
    ''' </summary>
    Public DBConfig() As String

    ''' <summary>
    ''' ChangeHeaderMode flips this value; while it is Small the next call docks the title panel to
    ''' fill the form and stores Large, so the first call in MainForm_Load gives the full-size
    ''' title.
    ''' </summary>
    Public _HeaderMode As HeaderMode = HeaderMode.Small
    Public SelectedColumn As String = ""
    Public DeletingFilter As Boolean = False
    Public DeletingSchedule As Boolean = False
    Public DateFormat As String = ""
    Public AccessLevel As String = ""
    ''' <summary>
    ''' Cleared by Log3 and set again by ResetLog, alongside the matching menu items.
    ''' </summary>
    Private AllowManageUsers As Boolean = True
    Private AllowDeleteDatabase As Boolean = True
    Public DBRoots As String = ""
    ''' <summary>
    ''' Set by LoadDBRoot and read once in MainForm_Load to decide whether the intro dialog opens.
    ''' </summary>
    Public LaunchAbout As Boolean = False
    ''' <summary>
    ''' Set by the grid edit, add-row and delete-row handlers; reset on open and on close.
    ''' </summary>
    Public ChangesMade As Boolean = False
    ''' <summary>
    ''' Turned off for access levels 2 and 1 by Log2 and restored by ResetLog and CloseDatabase.
    ''' </summary>
    Public AllowColumnDelete As Boolean = True
    Public Enum HeaderMode
        Small
        Large
    End Enum
    ''' <summary>
    ''' Zero until the first tutorial is accepted, which sets it to 1.
    ''' </summary>
    Public CurrentTutorial As Integer = 0

#Region "Startup"
    ''' <summary>
    ''' Creates the database root and the configuration folder when they are missing. A missing
    ''' configuration folder counts as a first run, so a Launch.txt containing "True" is written and
    ''' LaunchAbout is set.
    ''' </summary>
    Private Sub LoadDBRoot()
        Try
            If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\") Then Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases\")
            ' DBRoots is stored without a trailing separator, unlike the folder path created just
            ' above.
            DBRoots = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\Databases"
            If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB Configuration") Then
                Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB Configuration")
                LaunchAbout = True
                'Create settings file
                Dim fs As FileStream = File.Create(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB Configuration\Launch.txt")
                ' GetBytes does not emit a byte-order mark, so the file holds exactly the text
                ' True, which CBool can parse on later runs.
                Dim info As Byte() = New System.Text.UTF8Encoding(True).GetBytes("True")
                fs.Write(info, 0, info.Length)
                fs.Close()
            Else
                ' If the folder exists but Launch.txt does not, this constructor throws, the catch
                ' below shows the error, and LaunchAbout stays False.
                Dim sr As New StreamReader(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB Configuration\Launch.txt")
                Dim ContentsString As String = sr.ReadToEnd()
                If ContentsString = "" Then
                    LaunchAbout = True
                Else
                    ' CBool accepts text such as "True" or "False"; any other content throws
                    ' InvalidCastException, which is reported by the catch and leaves LaunchAbout
                    ' False.
                    LaunchAbout = CBool(ContentsString)
                End If
                sr.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' LoadDBRoot runs first because the LaunchAbout value it sets is tested at the end of this
    ''' handler.
    ''' </summary>
    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadDBRoot()
            pnlTitle.BringToFront()
            ChangeHeaderMode()
            If LaunchAbout = True Then
                Dim f1 As New Form1
                ' Cancelling the intro dialog at startup ends the whole application through End,
                ' not just this form.
                If f1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                    End
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub ChangeHeaderMode()
        Select Case _HeaderMode
            Case HeaderMode.Small
                pnlTitle.Dock = DockStyle.Fill
                _HeaderMode = HeaderMode.Large
            Case HeaderMode.Large
                pnlTitle.Dock = DockStyle.Top
                _HeaderMode = HeaderMode.Small
        End Select
    End Sub

    ''' <summary>
    ''' Reads the whole config file and shows its fields. For "A|||B|||C:\x\logo.png|||Stretch
    ''' Image", Split gives four parts: the labels show A and B, the logo loads from the path, and
    ''' the picture is stretched.
    ''' </summary>
    Private Sub GetConfig()
        Try
            Dim ContentString As String = ""
            Dim sr As New StreamReader(FullDBFile)
            ContentString = sr.ReadToEnd
            sr.Close()
            DBConfig = Split(ContentString, "|||")
            ' Indexes 0 and 1 are read without a length check, so a file with no "|||" throws here
            ' and the catch reports it.
            lblDateCreated.Text = DBConfig(0)
            lblLastUpdated.Text = DBConfig(1)
            If DBConfig.Length > 2 Then
                If DBConfig(2) <> "" Then
                    Dim OldLogo As Image = pbLogo.Image
                    ' Loading through a stream and copying into a new Bitmap means the image file
                    ' is no longer held open once the Using block ends.
                    Using fs As New FileStream(DBConfig(2), FileMode.Open, FileAccess.Read), img As Image = Image.FromStream(fs)
                        pbLogo.Image = New Bitmap(img)
                    End Using
                    ' The previous logo is disposed only after its replacement is assigned, which
                    ' frees its resources without leaving the box showing a disposed image.
                    If OldLogo IsNot Nothing Then OldLogo.Dispose()
                    ShowImage()
                    ' Any text other than the two known modes leaves SizeMode as it is.
                    Select Case DBConfig(3)
                        Case "Stretch Image"
                            pbLogo.SizeMode = PictureBoxSizeMode.StretchImage
                        Case "Centre Image"
                            pbLogo.SizeMode = PictureBoxSizeMode.CenterImage
                    End Select
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a database folder recursively only after two checks. The path must contain "homedb"
    ''' in any letter case, and the folder's own name must not be exactly "homedb". For example,
    ''' D:\HomeDB is refused by the second check, while D:\HomeDB\Databases\Books passes both and is
    ''' deleted.
    ''' </summary>
    Private Sub DeleteDatabase(ByVal PathToDelete As String)
        Try
            If PathToDelete.ToLower.Contains("homedb") = False Then
                MessageBox.Show("Failed to delete database due to invalid database path. Try changing the Database Path setting in the Settings menu. Click Options on the main menu, then Settings.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Dim Folder As New DirectoryInfo(PathToDelete)
                If Folder.Name.ToLower = "homedb" Then
                    MessageBox.Show("Cannot delete root HomeDB directory")
                Else
                    Directory.Delete(PathToDelete, True)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns every per-database field and control to the no-database state.
    ''' tsDeleteDatabase_Click relies on this clearing DBPath, so it copies the path first.
    ''' </summary>
    Public Sub CloseDatabase()
        Try
            CurrentDatabase = ""
            DBFileName = ""
            DBPath = ""
            FullDBFile = ""
            _HeaderMode = HeaderMode.Small
            SelectedColumn = ""
            ChangesMade = False
            AllowColumnDelete = True
            HideImage()
            ' Disposing before setting Nothing releases the image's resources, including any file
            ' lock that Image.FromFile left on the logo.
            If pbLogo.Image IsNot Nothing Then pbLogo.Image.Dispose()
            pbLogo.Image = Nothing
            tsImage_Show.Enabled = False

            ' Removes the table link labels that TableOpen and HighlightSelectedTable work with.
            grpMenu.Panel.Controls.Clear()
            lblDateCreated.Text = ""
            lblLastUpdated.Text = ""
            lblCurrentUser.Text = ""
            lblDatabase.Text = "{No database selected}"
            tsCloseDatabase.Visible = False
            tsRestore.Visible = True
            tsDeleteDatabase.Visible = False
            tsUsers.Visible = False
            tsChangePassword.Visible = False

            pnlTitle.Dock = DockStyle.Fill
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
#End Region

#Region "Database Manipulation & Viewing"
    Private Sub OpenDatabaseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenDatabaseToolStripMenuItem.Click
        ChangesMade = False
    End Sub

    ''' <summary>
    ''' Handler for table link labels, attached without a Handles clause; the sender must be a
    ''' KryptonLinkLabel, or the cast throws and the catch reports it.
    ''' </summary>
    Private Sub TableOpen(sender As Object, e As EventArgs)
        Try
            GetConfig()
            Dim tName As String = ""
            tName = CType(sender, ComponentFactory.Krypton.Toolkit.KryptonLinkLabel).Text
            HighlightSelectedTable(tName)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Overload that takes a table name, used by CreateNewTable once the table files have been
    ''' written.
    ''' </summary>
    Public Sub TableOpen(_TableName As String)
        Try
            GetConfig()
            HighlightSelectedTable(_TableName)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Colours red every link label whose text equals the name exactly, with letter case counting.
    ''' Labels coloured earlier are not reset here.
    ''' </summary>
    Private Sub HighlightSelectedTable(ByVal TableName As String)
        Dim c As Control
        For Each c In grpMenu.Panel.Controls
            If TypeOf c Is KryptonLinkLabel Then
                If CType(c, Global.ComponentFactory.Krypton.Toolkit.KryptonLinkLabel).Text = TableName Then
                    CType(c, ComponentFactory.Krypton.Toolkit.KryptonLinkLabel).ForeColor = Color.Red
                End If
            End If
        Next
    End Sub

    Private Sub dgvTable_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub dgvTable_CellLeave(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub dgvTable_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
        ChangesMade = True
    End Sub

    Private Sub dgvTable_ColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)

    End Sub

    Private Sub dgvTable_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        ' The replacement is case-sensitive, so only a lowercase "null" in the message becomes
        ' "blank".
        MessageBox.Show(e.Exception.Message.Replace("null", "blank"), "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' An empty name does nothing. Otherwise it writes a DataSet holding an empty table named after
    ''' the input, plus a "DropDowns" table with Column, Table and ColLink columns, as Name.xml and
    ''' Name.xsd in DBPath, and then opens the table. Existing files with those names are replaced.
    ''' </summary>
    Private Sub CreateNewTable(ByVal Name As String)
        Select Case Name
            Case ""
            Case Else
                Dim ds As New DataSet
                Dim TempDT As New DataTable
                Dim DDT As New DataTable
                TempDT.TableName = Name
                DDT.TableName = "DropDowns"
                ds.Tables.Add(TempDT)
                Dim dc5 As New DataColumn
                dc5.ColumnName = "Column"
                Dim dc6 As New DataColumn
                dc6.ColumnName = "Table"
                Dim dc7 As New DataColumn
                dc7.ColumnName = "ColLink"
                DDT.Columns.Add(dc5)
                DDT.Columns.Add(dc6)
                DDT.Columns.Add(dc7)
                ds.Tables.Add(DDT)
                ds.WriteXml(DBPath & Name & ".xml")
                ds.WriteXmlSchema(DBPath & Name & ".xsd")
                TableOpen(Name)
        End Select
    End Sub

    Private Sub tsNewTable_Click(sender As Object, e As EventArgs)
        ' InputBox returns an empty string on Cancel, which CreateNewTable treats as nothing to
        ' create.
        CreateNewTable(InputBox("Enter a name for the table"))
    End Sub

    Private Sub DeleteTable(ByVal WithPrompt As Boolean)
        Dim Proceed As Boolean = False
        If WithPrompt = True Then
            Dim uResponse As MsgBoxResult = MessageBox.Show("Are you sure you want to delete this table?", "", MessageBoxButtons.YesNo)
            If uResponse = Windows.Forms.DialogResult.Yes Then
                Proceed = True
            End If
        Else
            Proceed = True
        End If
    End Sub

    Private Sub tsDeleteTable_Click(sender As Object, e As EventArgs)
        DeleteTable(True)
    End Sub

    Private Sub tsUsers_Click(sender As Object, e As EventArgs) Handles tsUsers.Click
        ' The Users dialog gets the database folder, which is where Logins.xml lives.
        Dim f2 As New Users(DBPath)
        f2.ShowDialog()
    End Sub

    Private Sub txExit_Click(sender As Object, e As EventArgs) Handles txExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ResetLog re-enables everything first, so restrictions never carry over from an earlier
    ''' login. Lower levels then add restrictions in stages. For example, "2 - Add / Alter Data"
    ''' runs Log3 and Log2, which hides users, restore, delete-database and new-table, and turns off
    ''' column delete. Level 4, or any string that matches no case exactly, keeps full access.
    ''' </summary>
    Private Sub PrepareLogin(ByVal AccessType As String)
        ResetLog()
        Select Case AccessType
            Case "4 - FullAccess"
            Case "3 - Add / Alter Tables"
                Log3()
            Case "2 - Add / Alter Data"
                Log3()
                Log2()
            Case "1 - View Data"
                Log3()
                Log2()
                Log1()
        End Select
    End Sub

    Private Sub Log3()
        tsUsers.Visible = False
        AllowManageUsers = False
        tsRestore.Visible = False
        tsDeleteDatabase.Visible = False
        AllowDeleteDatabase = False
    End Sub

    Private Sub Log2()
        tsNewTable.Visible = False
        AllowColumnDelete = False
    End Sub

    Private Sub Log1()

    End Sub

    ''' <summary>
    ''' Must turn back on everything that Log3 and Log2 turn off, or a later login at a higher level
    ''' would keep a restriction.
    ''' </summary>
    Private Sub ResetLog()
        tsUsers.Visible = True
        AllowManageUsers = True
        tsRestore.Visible = True
        tsDeleteDatabase.Visible = True
        AllowDeleteDatabase = True
        tsNewTable.Visible = True
        AllowColumnDelete = True
    End Sub

    Private Sub dgvTable_UserAddedRow(sender As Object, e As DataGridViewRowEventArgs)
        ChangesMade = True
    End Sub

    Private Sub dgvTable_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs)
        ChangesMade = True
    End Sub

    ''' <summary>
    ''' Loads Logins.xml from the database folder and finds the row whose first column matches the
    ''' current user label, ignoring letter case. WriteXml saves the DataSet that holds that row, so
    ''' the dialog's edits to the row are what get written. Nothing happens when Logins.xml does not
    ''' exist.
    ''' </summary>
    Private Sub tsChangePassword_Click(sender As Object, e As EventArgs) Handles tsChangePassword.Click
        Dim DT As New DataSet
        If File.Exists(DBPath & "Logins.xml") = False Then

        Else
            DT.ReadXml(DBPath & "Logins.xml")
            DT.ReadXmlSchema(DBPath & "Logins.xsd")
            'Check if the user already exists
            For i = 0 To DT.Tables(0).Rows.Count - 1
                If DT.Tables(0).Rows(i)(0).ToString.ToUpper = lblCurrentUser.Text.ToUpper Then
                    Dim CPW As New ChangePassword(DT.Tables(0).Rows(i))
                    CPW.ShowDialog()
                    ' If the dialog is not confirmed, the loop goes on, so another row with the
                    ' same user name would open the dialog again.
                    If CPW.DialogResult = Windows.Forms.DialogResult.OK Then
                        DT.WriteXml(DBPath & "Logins.xml")
                        MessageBox.Show("New password saved successfully", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit For
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub Filter_LostFocus(sender As Object, e As EventArgs)

    End Sub

    Private Sub tsDataExport_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Needs an open database. For "Copy Database", the backup goes to a folder named
    ''' "&lt;database&gt; - HomeDB Backup" inside the chosen folder; after confirmation, an existing
    ''' folder of that name is deleted and rebuilt.
    ''' </summary>
    Private Sub tsBackup_Click(sender As Object, e As EventArgs) Handles tsBackup.Click
        If CurrentDatabase <> "" Then
            Dim bu As New Backup
            If bu.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Select Case bu.cboBackupType.Text
                    Case "Copy Database"
                        Dim fbd As New FolderBrowserDialog
                        fbd.ShowDialog()
                        ' A cancelled folder dialog leaves SelectedPath empty, which ends in the
                        ' "No path selected" message.
                        If fbd.SelectedPath <> "" Then
                            If Directory.Exists(fbd.SelectedPath & "\" & CurrentDatabase & " - HomeDB Backup") = True Then
                                If MessageBox.Show("There is already a backup folder for '" & CurrentDatabase & "' in the seleted folder path of '" & fbd.SelectedPath & "\" & CurrentDatabase & " - HomeDB Backup'." & " In order to continue, the program will delete the existing folder before creating the new backup in place of the old one." & " Would you like to continue?", "Path exists", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                                    Exit Sub
                                End If
                                Directory.Delete(fbd.SelectedPath & "\" & CurrentDatabase & " - HomeDB Backup", True)
                            End If
                            ' CopyDirectory comes from the imported modules; only its Boolean
                            ' result decides which message is shown.
                            If CopyDirectory(DBPath, fbd.SelectedPath & "\" & CurrentDatabase & " - HomeDB Backup", False) = True Then
                                MessageBox.Show("Backup completed!", "Done", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Else
                                MessageBox.Show("An error occured while backing up the database", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            End If
                        Else
                            MessageBox.Show("No path selected", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Case "Export to Microsoft Excel"
                        Dim xl As New XLExport
                End Select
            End If
        Else
            MessageBox.Show("No database open", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub tsCloseDatabase_Click(sender As Object, e As EventArgs) Handles tsCloseDatabase.Click
        CloseDatabase()
    End Sub

    ''' <summary>
    ''' Rereads the config file and pads a one- or two-part config to four slots (ReDim to index 3).
    ''' When SavePath is True, it copies the chosen image into the database folder and stores the
    ''' copied path in slot 2. Slot 3 always gets the current size mode, and the file is rewritten.
    ''' </summary>
    Private Sub SaveLogo(ByVal FileName As String, ByVal SavePath As Boolean)
        Dim ContentString As String = ""
        Dim sr As New StreamReader(FullDBFile)
        ContentString = sr.ReadToEnd
        sr.Close()
        DBConfig = Split(ContentString, "|||")
        If DBConfig.Length <= 2 Then
            ReDim Preserve DBConfig(3)
        End If
        If SavePath = True Then
            'Save new image path to database config
            DBConfig(2) = FileName
            'Copy the image into the database folder
            Dim tbFileName() As String = Split(FileName, "\")
            ' The file name is the last segment after a backslash; for C:\x\logo.png it is
            ' logo.png, so the copy goes to DBPath & "logo.png".
            Dim NewFileName As String = tbFileName(tbFileName.Length - 1)
            ' An image with the same file name already in DBPath is replaced, unless it is the
            ' chosen file itself.
            If String.Compare(Path.GetFullPath(FileName), Path.GetFullPath(DBPath & NewFileName), True) <> 0 Then
                ' File.Copy throws when source and destination are the same file, even with
                ' overwrite set, which is why the check above skips that case.
                File.Copy(FileName, DBPath & NewFileName, True)
            End If
            DBConfig(2) = DBPath & NewFileName
        End If
        ' Size modes other than these two leave slot 3 as it was read, or Nothing if it was just
        ' padded; Nothing joins as an empty string.
        Select Case pbLogo.SizeMode
            Case PictureBoxSizeMode.StretchImage
                DBConfig(3) = "Stretch Image"
            Case PictureBoxSizeMode.CenterImage
                DBConfig(3) = "Centre Image"
        End Select

        ContentString = ""
        For i = 0 To DBConfig.Length - 1
            ContentString = ContentString & DBConfig(i) & "|||"
        Next
        ' Every element gets "|||" appended, so the last three characters are trimmed. For
        ' example, A,B,C,D becomes "A|||B|||C|||D|||" and then "A|||B|||C|||D".
        ContentString = ContentString.Substring(0, ContentString.Length - 3)
        Dim sw1 As New StreamWriter(FullDBFile)
        sw1.Write(ContentString)
        sw1.Close()
    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves FileName empty and nothing changes. Any failure while loading the
    ''' image or saving the config is reported as an unrecognised file type.
    ''' </summary>
    Private Sub pbLogo_Click(sender As Object, e As EventArgs) Handles pbLogo.Click
        Dim dlgOpenFile As New OpenFileDialog
        dlgOpenFile.ShowDialog()
        If dlgOpenFile.FileName <> "" Then
            Try
                pbLogo.Image = Image.FromFile(dlgOpenFile.FileName)
                ShowImage()
                SaveLogo(dlgOpenFile.FileName, True)
            Catch ex As Exception
                MessageBox.Show("This file type is not recognised by the program.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub ts_ImageOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ts_ImageOption.SelectedIndexChanged
        Select Case ts_ImageOption.Text
            Case "Stretch Image"
                pbLogo.SizeMode = PictureBoxSizeMode.StretchImage
            Case "Centre Image"
                pbLogo.SizeMode = PictureBoxSizeMode.CenterImage
        End Select
        ' With SavePath False, the first argument is ignored, so only the size-mode slot of the
        ' config changes.
        SaveLogo(pbLogo.ImageLocation, False)
        ctxLogoOption.Close()
    End Sub

    Private Sub tsImage_Show_Click(sender As Object, e As EventArgs) Handles tsImage_Show.Click
        ShowImage()
    End Sub

    ''' <summary>
    ''' ShowImage and HideImage keep the single show item and the two hide items enabled in opposite
    ''' states to the logo's visibility.
    ''' </summary>
    Private Sub ShowImage()
        pbLogo.Visible = True
        tsImage_Hide.Enabled = True
        tsImageHide.Enabled = True
        tsImage_Show.Enabled = False
    End Sub

    Private Sub HideImage()
        pbLogo.Visible = False
        tsImage_Hide.Enabled = False
        tsImageHide.Enabled = False
        tsImage_Show.Enabled = True
    End Sub

    Private Sub tsImage_Hide_Click(sender As Object, e As EventArgs) Handles tsImage_Hide.Click, tsImageHide.Click
        HideImage()
    End Sub

    Private Sub RunTestToolStripMenuItem_Click(sender As Object, e As EventArgs)
        LoadDBRoot()
    End Sub

    Private Sub tsHelpPage_Click(sender As Object, e As EventArgs) Handles tsHelpPage.Click
        ' HelpMain takes a topic key; the other help handlers pass "nTables" and "nTableFilters".
        Dim hm As New HelpMain("")
        hm.Show()
    End Sub

    Private Sub tsRestore_Click(sender As Object, e As EventArgs) Handles tsRestore.Click
    End Sub

    Private Sub tsDeleteDatabase_Click(sender As Object, e As EventArgs) Handles tsDeleteDatabase.Click
        If DBPath <> "" Then
            Dim response As MsgBoxResult = MessageBox.Show("Are you sure you want to delete this database?", "Delete database: " & CurrentDatabase, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = Windows.Forms.DialogResult.Yes Then
                ' The path is captured before CloseDatabase clears DBPath. Closing first also
                ' disposes the logo image, which can hold a file inside the folder being deleted.
                Dim PathToDelete As String = DBPath
                CloseDatabase()
                DeleteDatabase(PathToDelete)
            End If
        End If
    End Sub

    Private Sub tsTableHelp_Click(sender As Object, e As EventArgs)
        Dim hm As New HelpMain("nTables")
        hm.Show()
    End Sub

    Private Sub tsFilterHelp_Click(sender As Object, e As EventArgs)
        Dim hm As New HelpMain("nTableFilters")
        hm.Show()
    End Sub
#End Region

#Region "Schedules"

    ''' <summary>
    ''' Fails when the schedule has no column set and colours its column box red. The message
    ''' appears only when ShowError is True and the schedule is not being deleted. IsValidated is
    ''' set on success and never cleared here.
    ''' </summary>
    Private Function ValidateSchedule(ByRef s As Schedule, ByVal ShowError As Boolean) As Boolean
        'Validate Schedule column
        If s.Column = Nothing Then
            If ShowError = True Then
                If s.IsDeleting = False Then
                    MessageBox.Show("You must select a column", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
            s.tbColumn.StateNormal.Back.Color1 = Color.Red
            Return False
        End If
        s.IsValidated = True
        Return True
    End Function

    ''' <summary>
    ''' Checks only Schedule controls placed directly in the panel and stops at the first invalid
    ''' one with a single general message. Per-schedule messages are suppressed, but the red
    ''' highlight is still applied. An empty panel returns True.
    ''' </summary>
    Private Function ValidateAllSchedules(ByRef ParentObj As Panel) As Boolean
        Dim c As Control
        For Each c In ParentObj.Controls
            If TypeOf c Is Schedule Then
                If ValidateSchedule(c, False) = False Then
                    MessageBox.Show("Please fill in all fields", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    Private Sub Schedule_LostFocus(sender As Object, e As EventArgs)
        ' Validation on losing focus shows the specific error message, unlike the bulk check.
        ValidateSchedule(CType(sender, Schedule), True)
    End Sub

    Private Sub Schedule_ValidatingDate(sender As Object, e As EventArgs, ByVal Deleting As Boolean)
        MessageBox.Show("Invalid date format", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub MenuStrip4_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    Private Sub btnAddNewSchItem_Click(sender As Object, e As EventArgs)

    End Sub
#End Region

    Private Sub tsFilters_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub

    Private Sub tsCloneDatabase_Click(sender As Object, e As EventArgs) Handles tsCloneDatabase.Click
        ' The clone dialog gets the databases root folder rather than the open database's path.
        Dim cd As New CloneDatabase(DBRoots)
        cd.ShowDialog()
    End Sub

    Private Sub tutCreatingYourFirstDatabase_Click(sender As Object, e As EventArgs)
        If MessageBox.Show("This tutorial will guide you through the process of creating your first database. Follow the orange highlighting", "TUTORIAL 1 - Creating your first database", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            CurrentTutorial = 1
            tsFileMenu.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Form1 is reused as a modeless About box with its Continue and Quit buttons hidden; at
    ''' startup the same form is modal, and cancelling it ends the program.
    ''' </summary>
    Private Sub tsAbout_Click(sender As Object, e As EventArgs) Handles tsAbout.Click
        Dim f1 As New Form1
        f1.btnContinue.Visible = False
        f1.btnQuit.Visible = False
        f1.Show()
    End Sub
End Class
End Namespace
