Imports HomeDB

' The help window opens at the topic the program asks for, and Back / Forward walk the pages seen.
Public Class HelpMainTests

    ' Name of the help page showing in the window, or "" when none is.
    Private Shared Function ShownPage(ByVal Help As HelpMain) As String
        For Each c As Control In Help.pnlContainer.Controls
            If c.Visible AndAlso c.Name.StartsWith("hp") Then Return c.Name
        Next
        Return ""
    End Function

    ' Raises a protected On... method of a control, as a click of the user would.
    Private Shared Sub Raise(ByVal Ctl As Control, ByVal Method As String, ByVal e As EventArgs)
        Ctl.GetType().GetMethod(Method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl, New Object() {e})
        Application.DoEvents()
    End Sub

    <Theory>
    <InlineData("", "")>
    <InlineData("nBackups", "hpBackups")>
    <InlineData("nOpeningDatabase", "hpOpeningDatabase")>
    <InlineData("nCreatingNew", "hpCreateNew")>
    <InlineData("nRestore", "hpRestore")>
    Public Sub OpensAtTheTopicAsked(ByVal Topic As String, ByVal Page As String)
        Using Help As New HelpMain(Topic)
            Help.Show()
            Application.DoEvents()
            Assert.Equal(Page, ShownPage(Help))
            If Topic <> "" Then Assert.Equal(Topic, Help.TreeView1.SelectedNode.Name)
        End Using
    End Sub

    <Fact>
    Public Sub BackAndForwardWalkTheHistory()
        Using Help As New HelpMain("nBackups")
            Help.Show()
            Application.DoEvents()
            Raise(Help.lnkBackupDisk, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Help.lnkBackupDisk.Links(0)))
            Assert.Equal("hpBackingUpDisk", ShownPage(Help))
            Raise(Help.lblBack, "OnClick", EventArgs.Empty)
            Assert.Equal("hpBackups", ShownPage(Help))
            Raise(Help.lblBack, "OnClick", EventArgs.Empty)
            Assert.Equal("hpBackups", ShownPage(Help))
            Raise(Help.lblForward, "OnClick", EventArgs.Empty)
            Assert.Equal("hpBackingUpDisk", ShownPage(Help))
            ' A page opened after going back is followed by Back to the page it was opened from.
            Raise(Help.lblBack, "OnClick", EventArgs.Empty)
            Raise(Help.lnkBackupExcel, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Help.lnkBackupExcel.Links(0)))
            Assert.Equal("hpBackingUpExcel", ShownPage(Help))
            Raise(Help.lblBack, "OnClick", EventArgs.Empty)
            Assert.Equal("hpBackups", ShownPage(Help))
        End Using
    End Sub
End Class
