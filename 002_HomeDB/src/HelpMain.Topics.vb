' Runs a help window in which a tree of topic nodes decides which content panel is shown. Any
' selection in the tree raises AfterSelect. AfterSelect passes the node name to OpenPanel, which
' hides every hp panel, maps the name to one panel, docks that panel to fill the container and
' appends the name to History. Link handlers jump to another topic by collapsing the tree and
' letting FindNode search it for a node name. The FoundNode flag is shared across the recursive
' search calls so that they stop once a match is selected.
Imports ComponentFactory.Krypton.Toolkit
Namespace HomeDB
Partial Public Class HelpMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FindNode sets this to True at the level that selects a match. Each enclosing loop reads it
    ''' after its recursive call returns and exits instead of collapsing its branch, so the
    ''' ancestors of the match stay expanded.
    ''' </summary>
    Dim FoundNode As Boolean = False

    ''' <summary>
    ''' Holds the names of visited topic nodes in visit order. OpenPanel writes only at index 1 and
    ''' above, so entry 0 is never filled here.
    ''' </summary>
    Dim History(0) As String
    ''' <summary>
    ''' Index in History of the topic shown now. OpenPanel drops everything after it before
    ''' appending a new name.
    ''' </summary>
    Dim HistoryPos As Integer = 0
    ''' <summary>
    ''' AfterSelect hands this to OpenPanel to decide whether a selection is added to History. It
    ''' starts True, so each selection is recorded unless it is changed.
    ''' </summary>
    Dim RecordHistory As Boolean = True

    ''' <summary>
    ''' _Node is matched against node Names without regard to case. An empty string opens the window
    ''' with no topic panel visible.
    ''' </summary>
    Sub New(ByVal _Node As String)
        InitializeComponent()
        If _Node <> "" Then
            ' A match becomes the tree's selected node, and its ancestors are left expanded.
            FindNode(TreeView1.Nodes, _Node)
            ' Clears the True that a successful search leaves behind.
            FoundNode = False
        Else
            HidePanels()
        End If
    End Sub

    ''' <summary>
    ''' Walks the tree like FindNode, but a Name match at this level is selected and then removed
    ''' from the tree's root collection. Descent into each child collection goes through FindNode,
    ''' so deeper matches are selected rather than removed. Any exception ends the walk silently.
    ''' </summary>
    Private Sub DeleteNode(ByVal nodes As TreeNodeCollection, ByVal Search As String)
        Try
            Dim i As Integer

            For i = 0 To nodes.Count - 1

                If nodes(i).Name.ToUpper = Search.ToUpper Then
                    TreeView1.SelectedNode = nodes(i)
                    TreeView1.Select()
                    TreeView1.Nodes.Remove(nodes(i))
                Else
                    FoundNode = False
                End If

                nodes(i).Expand()
                FindNode(nodes(i).Nodes, Search)

                If FoundNode = True Then
                    Exit Sub
                Else
                    nodes(i).Collapse()
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs a depth-first search by node Name that ignores case. Each node is expanded before its
    ''' children are searched and collapsed again if nothing under it matched. For example, when the
    ''' match sits under the second root, the first root is expanded, searched and collapsed, and
    ''' the second stays open. Exceptions are swallowed, leaving the tree as far as the search got.
    ''' </summary>
    Private Sub FindNode(ByVal nodes As TreeNodeCollection, ByVal Search As String)
        Try
            Dim i As Integer

            For i = 0 To nodes.Count - 1

                If nodes(i).Name.ToUpper = Search.ToUpper Then
                    TreeView1.SelectedNode = nodes(i)
                    TreeView1.Select()
                    FoundNode = True
                    Exit Sub
                Else
                    ' For a leaf, the recursive call below loops zero times and sets nothing. This
                    ' reset is what keeps a stale True from ending the walk early.
                    FoundNode = False

                End If

                nodes(i).Expand()
                FindNode(nodes(i).Nodes, Search)

                ' True here means the match was selected somewhere under this node. Exiting leaves
                ' this node expanded as part of the path to it.
                If FoundNode = True Then
                    Exit Sub
                Else
                    nodes(i).Collapse()
                End If
            Next


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the panel for a node name and, when the RecordHistory parameter is True, records the
    ''' name. That parameter shadows the field of the same name.
    ''' </summary>
    Private Sub OpenPanel(ByVal _Node As String, ByVal RecordHistory As Boolean)
        'Popuplate History Array
        If RecordHistory = True Then
            ' Drops the entries after HistoryPos and puts the new name last. For example, after two
            ' visits Length is 3, entries sit at 1 and 2, and HistoryPos is 2.
            ReDim Preserve History(HistoryPos + 1)
            History(History.Length - 1) = _Node
            HistoryPos = History.Length - 1
        End If

        'Show panel
        HidePanels()
        ' Names are compared with case here, unlike FindNode, so a name with no matching Case
        ' leaves every hp panel hidden.
        Select Case _Node
            Case "nCreatingNew"
                ShowPanel(hpCreateNew)
            Case "nOpeningDatabase"
                ShowPanel(hpOpeningDatabase)
            Case "nClosingDatabase"
                ShowPanel(hpClosingDatabase)
            Case "nDeletingDatabase"
                ShowPanel(hpDeletingDatabase)

            Case "nBackingUpExcel"
                ShowPanel(hpBackingUpExcel)
            Case "nBackingUpDisk"
                ShowPanel(hpBackingUpDisk)
            Case "nBackups"
                ShowPanel(hpBackups)
            Case "nRestore"
                ShowPanel(hpRestore)

            Case "nAddingUsers"
                ShowPanel(hpAddingUsers)
            Case "nUsers"
                ShowPanel(hpUsers)
            Case "nDeletingUsers"
                ShowPanel(hpDeletingUsers)
            Case "nChangingPassword"
                ShowPanel(hpChangingPassword)

            Case "nImage"
                ShowPanel(hpImage)
            Case "nConfiguration"
                ShowPanel(hpConfiguration)
            Case "nDatabases"
                ShowPanel(hpDatabases)

            Case "nTables"
                ShowPanel(hpTables)
            Case "nAddNewTable"
                ShowPanel(hpAddNewTable)
            Case "nDeleteTables"
                ShowPanel(hpDeleteTables)
            Case "nOpeningTables"
                ShowPanel(hpOpeningTables)

            Case "nTableFilters"
                ShowPanel(hpTableFilters)
            Case "nSorting"
                ShowPanel(hpSorting)
            Case "nAddFilterItems"
                ShowPanel(hpAddFilterItems)
            Case "nOpeningFilter"
                ShowPanel(hpOpeningFilter)
            Case "nSavingFilter"
                ShowPanel(hpSavingFilter)
            Case "nClearingFilter"
                ShowPanel(hpClearingFilter)

            Case "nColumns"
                ShowPanel(hpColumns)
            Case "nAddingColumns"
                ShowPanel(hpAddingColumns)
            Case "nDeletingColumns"
                ShowPanel(hpDeletingColumns)
            Case "nResizingColumns"
                ShowPanel(hpResizingColumns)
            Case "nColumnOrder"
                ShowPanel(hpColumnOrder)

            Case "nData"
                ShowPanel(hpData)
            Case "nAddingRows"
                ShowPanel(hpAddingRows)
            Case "nDeletingRows"
                ShowPanel(hpDeletingRows)
            Case "nSavingChanges"
                ShowPanel(hpSavingChanges)
            Case "nDataTypes"
                ShowPanel(hpDataTypes)
            Case "nCloneDatabase"
                ShowPanel(hpCloneDatabase)
            Case "nModifyRows"
                ShowPanel(hpModifyRows)
        End Select
    End Sub
    ''' <summary>
    ''' Makes the panel visible and docks it to fill its parent. It hides nothing itself, so it
    ''' depends on HidePanels having run first.
    ''' </summary>
    Private Sub ShowPanel(ByRef pnl As Panel)
        Dim dX As Integer = 179
        Dim dY As Integer = 45

        Dim w As Integer = 445
        Dim h As Integer = 351

        pnl.Visible = True
        pnl.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Fires for clicks and for selections made by FindNode or DeleteNode, so every navigation path
    ''' reaches OpenPanel through here.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        OpenPanel(e.Node.Name, RecordHistory)
    End Sub

    ''' <summary>
    ''' With separator "\" and a selected path of A\B, collapsing A tests the prefix A\ and is
    ''' cancelled. Collapsing a sibling branch, or the selected node itself, is allowed, because the
    ''' separator is appended before comparing. This also keeps FindNode from folding the branch
    ''' that holds the current page while it searches.
    ''' </summary>
    Private Sub TreeView1_BeforeCollapse(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles TreeView1.BeforeCollapse
        ' The branch holding the open page stays expanded: collapsing it would select the branch.
        e.Cancel = TreeView1.SelectedNode IsNot Nothing AndAlso TreeView1.SelectedNode.FullPath.StartsWith(e.Node.FullPath & TreeView1.PathSeparator)
    End Sub
    ''' <summary>
    ''' Hides only the direct children of pnlContainer that are Panels whose names start with hp in
    ''' any case. Nested panels and other controls keep their visibility.
    ''' </summary>
    Private Sub HidePanels()
        'Hide Panels
        Dim _ctm As Control
        For Each _ctm In pnlContainer.Controls
            If TypeOf _ctm Is Panel Then
                If _ctm.Name.ToLower.StartsWith("hp") = True Then
                    _ctm.Visible = False
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each link handler like this one collapses the whole tree first, so that after FindNode runs
    ''' only the path to the target topic is expanded. FindNode then selects that topic, which opens
    ''' its panel through AfterSelect.
    ''' </summary>
    Private Sub lnkBackupExcel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBackupExcel.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nBackingUpExcel")
    End Sub

    Private Sub lnkBackupDisk_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBackupDisk.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nBackingUpDisk")
    End Sub

    Private Sub lnkImage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImage.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nImage")
    End Sub

    Private Sub TreeView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.Click
    End Sub

    Private Sub lnkCreatingNew_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCreatingNew.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nCreatingNew")
    End Sub

    Private Sub lnkOpeningDatabase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOpeningDatabase.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nOpeningDatabase")
    End Sub

    Private Sub lnkClosingDatabase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkClosingDatabase.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nClosingDatabase")
    End Sub



    Private Sub hpUsers_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles hpUsers.Paint

    End Sub

    Private Sub lnkAddingUsers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddingUsers.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nAddingUsers")
    End Sub

    Private Sub lnkDeletingUsers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDeletingUsers.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nDeletingUsers")
    End Sub

    Private Sub lnkChangingPassword_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkChangingPassword.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nChangingPassword")
    End Sub

    Private Sub lnkAddNewTable_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddNewTable.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nAddNewTable")
    End Sub

    Private Sub lnkDeleteTable_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDeleteTable.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nDeleteTables")
    End Sub

    Private Sub lnkOpeningTables_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOpeningTables.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nOpeningTables")
    End Sub

    Private Sub lnkFilteringData_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFilteringData.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nTableFilters")
    End Sub

    Private Sub lnkSortingData_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSortingData.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nSorting")
    End Sub

    ''' <summary>
    ''' The four DataFilters links and lnkFilteringData all lead to the same nTableFilters topic.
    ''' </summary>
    Private Sub lnkDataFilters1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDataFilters1.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nTableFilters")
    End Sub

    Private Sub lnkDataFilters2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDataFilters2.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nTableFilters")
    End Sub

    Private Sub lnkDataFilters3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDataFilters3.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nTableFilters")
    End Sub

    Private Sub lnkDataFilters4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDataFilters4.LinkClicked
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nTableFilters")
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only when it is attached with AddHandler.
    ''' </summary>
    Private Sub lnkAddingFilterItems_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        TreeView1.CollapseAll()
        FindNode(TreeView1.Nodes, "nAddFilterItems")
    End Sub

    ''' <summary>
    ''' Unlike the other links, the three NewTable handlers skip CollapseAll. Branches that the
    ''' search does not pass through keep their current expanded state.
    ''' </summary>
    Private Sub lnkNewTable2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewTable2.LinkClicked
        FindNode(TreeView1.Nodes, "nAddNewTable")
    End Sub

    Private Sub lnkNewTable3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewTable3.LinkClicked
        FindNode(TreeView1.Nodes, "nAddNewTable")
    End Sub

    Private Sub lnkNewTable4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewTable4.LinkClicked
        FindNode(TreeView1.Nodes, "nAddNewTable")
    End Sub
End Class
End Namespace
