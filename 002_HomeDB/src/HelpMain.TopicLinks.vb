Namespace HomeDB
Partial Public Class HelpMain
    Inherits System.Windows.Forms.Form

    ''' <summary>Hyperlink to add new table</summary>
    Private Sub lnkNewTable5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkNewTable5.LinkClicked
        ' Links name their target node by string. Renaming a node in the topic tree means changing
        ' every string that refers to it.
        FindNode(TreeView1.Nodes, "nAddNewTable")
    End Sub

    ''' <summary>Hyperlink to adding rows</summary>
    Private Sub lnkToAddingRows_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) _
        Handles lnkToAddingRows.LinkClicked
        FindNode(TreeView1.Nodes, "nAddingRows")
    End Sub

    ''' <summary>Hyperlink to deleting rows</summary>
    Private Sub lnkToDeletingRows_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) _
        Handles lnkToDeletingRows.LinkClicked
        FindNode(TreeView1.Nodes, "nDeletingRows")
    End Sub

    ''' <summary>Hyperlink to adding row (count row)</summary>
    Private Sub lnkAddDataToTable_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        FindNode(TreeView1.Nodes, "nAddingRows")
    End Sub

    ''' <summary>Hyperlink to adding new row (count row)</summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        LinkLabel5.LinkClicked, LinkLabel6.LinkClicked, lnkToData.LinkClicked
        FindNode(TreeView1.Nodes, "nAddingRows")
    End Sub

    ''' <summary>Hyperlink to adding new columns</summary>
    Private Sub lnkAddNewColumns_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkAddNewColumns.LinkClicked, lnkToColumns.LinkClicked
        FindNode(TreeView1.Nodes, "nAddingColumns")
    End Sub

    ''' <summary>Hyperlink to deleting columns</summary>
    Private Sub lnkDeletingColumns_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkDeletingColumns.LinkClicked
        FindNode(TreeView1.Nodes, "nDeletingColumns")
    End Sub

    ''' <summary>Hyperlink to resizing columns</summary>
    Private Sub lnkResizingColumns_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkResizingColumns.LinkClicked
        FindNode(TreeView1.Nodes, "nResizingColumns")
    End Sub

    ''' <summary>Hyperlink to chaning column order</summary>
    Private Sub lnkChangingColumnOrder_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkChangingColumnOrder.LinkClicked
        FindNode(TreeView1.Nodes, "nColumnOrder")
    End Sub

    ''' <summary>Hyperlink to data types</summary>
    Private Sub lnkToDataTypes2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkToDataTypes2.LinkClicked
        FindNode(TreeView1.Nodes, "nDataTypes")
    End Sub

    ''' <summary>Hyperlink to data types</summary>
    Private Sub lnkToDataTypes_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkToDataTypes.LinkClicked
        FindNode(TreeView1.Nodes, "nDataTypes")
    End Sub

    ''' <summary>Hyperlink to opening filters</summary>
    Private Sub lnkOpeningFilter_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        FindNode(TreeView1.Nodes, "nOpeningFilter")
    End Sub

    ''' <summary>Hyperlink to saving filters</summary>
    Private Sub lnkSavingFilter_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        FindNode(TreeView1.Nodes, "nSavingFilter")
    End Sub

    ''' <summary>Hyperlink to deleting filters</summary>
    Private Sub lnkClearingFilter_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        FindNode(TreeView1.Nodes, "nClearingFilter")
    End Sub

    ''' <summary>Hyperlink to deleting database</summary>
    Private Sub lnkDeleteDatabase_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkDeleteDatabase.LinkClicked
        FindNode(TreeView1.Nodes, "nDeletingDatabase")
    End Sub

    ''' <summary>On load of form, delete nodes</summary>
    Private Sub HelpMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Remove nodes in treeview
        DeleteNode(TreeView1.Nodes, "nCloneDatabase")
        ' Topics removed here stay gone while this window is open, because nothing in this form
        ' adds them back.
        DeleteNode(TreeView1.Nodes, "nUsers")
    End Sub

    ''' <summary>Go back through history</summary>
    Private Sub lblBack_Click(sender As Object, e As EventArgs) Handles lblBack.Click
        ' Back works only when there is an earlier entry, because HistoryPos 1 is the oldest
        ' topic. RecordHistory is cleared while FindNode runs so that the back step itself is not
        ' added to the history. HistoryPos is decreased only after that jump.
        If HistoryPos > 1 Then
            'Prevent back history pos from recording
            RecordHistory = False
            'Find previous node
            FindNode(TreeView1.Nodes, History(HistoryPos - 1))
            'Record History
            RecordHistory = True
            'Decrease history pos
            HistoryPos -= 1
        End If
    End Sub

    ''' <summary>Go forward through history</summary>
    Private Sub lblForward_Click(sender As Object, e As EventArgs) Handles lblForward.Click
        ' Forward needs an entry after the current one. For example, with three entries and
        ' HistoryPos 1, only one step forward, to index 2, is possible.
        If HistoryPos < History.Length - 1 Then
            'Prevent forward history pos from recording
            RecordHistory = False
            'Find next node
            FindNode(TreeView1.Nodes, History(HistoryPos + 1))
            'Record history
            RecordHistory = True
            'Increase history pos
            HistoryPos += 1
        End If
    End Sub

    ''' <summary>Hyperlink to clone a database</summary>
    Private Sub lnkToClone_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkToClone.LinkClicked
        FindNode(TreeView1.Nodes, "nCloneDatabase")
    End Sub

    ''' <summary>Link to menu item "Modifying Rows"</summary>
    Private Sub lnkToModifyingRows_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles _
        lnkToModifyingRows.LinkClicked
        'Go to modifying rows item
        FindNode(TreeView1.Nodes, "nModifyRows")
    End Sub

End Class

End Namespace
