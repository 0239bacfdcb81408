Imports HomeDB

''' <summary>The clone dialog of the earlier main window, opened as it opens it.</summary>
Public Class CloneDatabaseTests
    <Fact>
    Public Sub CopyIsMadeAndAnExistingNameIsRefused()
        ' A fresh folder under the temp path, named with a GUID, stands in for the databases
        ' folder, so separate runs do not share files; each subfolder of it is one database.
        Dim roots As String = IO.Path.Combine(IO.Path.GetTempPath(), "homedb-clone-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(roots & "/Library/Books")
        IO.File.WriteAllText(roots & "/Library/Books/Books.xml", "<Library />")
        IO.Directory.CreateDirectory(roots & "/Recipes")
        ' Declared outside the callback because it is filled in while the dialog is open and only
        ' read by the assertion after ShowDialog has returned.
        Dim refused As Func(Of String) = Nothing
        Ui.OnForm(Of CloneDatabase)(Sub(f)
                                        f.cboDatabases.SelectedItem = "Library"
                                        refused = Ui.AnswerMessage("OK")
                                        ' The first name tried already exists as a folder, so this
                                        ' click is expected to be refused with the message checked
                                        ' below; only the second click, with a new name, should
                                        ' make the copy.
                                        Ui.AnswerInput("Recipes")
                                        f.btnClone.PerformClick()
                                        Ui.AnswerInput("Library Copy")
                                        f.btnClone.PerformClick()
                                    End Sub)
        Dim result As DialogResult = New CloneDatabase(roots).ShowDialog()
        Ui.Check()
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal("This database already exists. Please enter a different name", refused())
        Assert.Equal("<Library />", IO.File.ReadAllText(roots & "/Library Copy/Books/Books.xml"))
        ' Recipes was the refused name, so it must still be empty: nothing was copied into the
        ' existing database.
        Assert.Empty(IO.Directory.GetFileSystemEntries(roots & "/Recipes"))
    End Sub
End Class
