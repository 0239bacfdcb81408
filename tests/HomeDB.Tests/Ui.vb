''' <summary>
''' Drives the program as a person would: a timer, which ticks inside the message loop of
''' whatever dialog is open, answers the next form of a kind that opens (a dialog, message box or
''' input box). Timers for different kinds may wait at the same time.
''' </summary>
Public Module Ui
    Public Failure As Exception

    ' An exception in a window's message loop (a paint, say) ends the test through Check instead
    ' of showing a box that nobody answers.
    Sub New()
        AddHandler Application.ThreadException, Sub(s, e)
                                                    Failure = e.Exception
                                                    CloseAll()
                                                End Sub
    End Sub

    ' Throws what failed inside a dialog, if anything did.
    Public Sub Check()
        Dim ex As Exception = Failure
        Failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("A step inside a dialog failed", ex)
    End Sub

    Public Sub OnForm(ByVal match As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim found As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso Not known.Contains(f) AndAlso match(f))
                               If found Is Nothing Then Exit Sub
                               t.Stop()
                               t.Dispose()
                               Try
                                   act(found)
                               Catch ex As Exception
                                   ' A failed step closes every window, so that the test ends and
                                   ' reports it through Check.
                                   Failure = ex
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       f.Close()
                                   Next
                               End Try
                           End Sub
        t.Start()
    End Sub

    Public Sub OnForm(Of T As Form)(ByVal act As Action(Of T))
        OnForm(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T)))
    End Sub

    ''' <summary>Clicks the button of a message box or dialog whose text is Text.</summary>
    Public Sub ClickButton(ByVal f As Control, ByVal text As String)
        AllControls(f).OfType(Of Button)().First(Function(c) c.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>Answers the next message box with the button Text; gives back its message.</summary>
    Public Function AnswerMessage(ByVal text As String) As Func(Of String)
        Dim message As String = Nothing
        OnForm(Function(f) f.GetType().Name = "MessageBoxForm",
               Sub(f)
                   ' Mono's message box draws its text itself and keeps it in a field.
                   message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                   ClickButton(f, text)
               End Sub)
        Return Function() message
    End Function

    ''' <summary>Answers the next input box (a plain Form under Mono) with Value.</summary>
    Public Sub AnswerInput(ByVal value As String)
        OnForm(Function(f) f.GetType() Is GetType(Form),
               Sub(f)
                   AllControls(f).OfType(Of TextBox)().First().Text = value
                   ClickButton(f, "OK")
               End Sub)
    End Sub

    ''' <summary>Where the program keeps its data, under the home folder the tests run with.</summary>
    Public ReadOnly Root As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/HomeDB"

    ''' <summary>
    ''' The main window on an emptied data folder, started as the program starts once Launch.txt
    ''' says False (no welcome box).
    ''' </summary>
    Public Function StartMainWindow() As Global.HomeDB.HomeDB
        If IO.Directory.Exists(Root) Then IO.Directory.Delete(Root, True)
        IO.Directory.CreateDirectory(Root & "/Configuration")
        IO.File.WriteAllText(Root & "/Configuration/Launch.txt", "False")
        Dim main As New Global.HomeDB.HomeDB()
        main.Show()
        Return main
    End Function

    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    ''' <summary>File > New Database, answered with Name.</summary>
    Public Sub NewDatabase(ByVal main As Global.HomeDB.HomeDB, ByVal name As String)
        OnForm(Of Global.HomeDB.NewDatabase)(Sub(f)
                                                 f.tbName.Text = name
                                                 f.btnSave.PerformClick()
                                             End Sub)
        main.tsNewDatabase.PerformClick()
        Check()
    End Sub

    ''' <summary>Database > Add Table, answered with Name.</summary>
    Public Sub AddTable(ByVal main As Global.HomeDB.HomeDB, ByVal name As String)
        AnswerInput(name)
        main.tsNewTable.PerformClick()
    End Sub

    ''' <summary>File > Open Database, choosing Name.</summary>
    Public Sub OpenDatabase(ByVal main As Global.HomeDB.HomeDB, ByVal name As String)
        OnForm(Of Global.HomeDB.DatabaseSelector)(Sub(f)
                                                      f.cboDatabases.SelectedItem = name
                                                      f.btnOpen.PerformClick()
                                                  End Sub)
        main.tsOpenDatabase.PerformClick()
        Check()
    End Sub

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>Raises a protected event method of a control, such as OnMouseDoubleClick.</summary>
    Public Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub
End Module
