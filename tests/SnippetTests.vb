Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports goscript

''' <summary>One test for each job of the snippet editor, then the rules that the jobs rest on.</summary>
Public Class SnippetTests
    Implements IDisposable
    ''' <summary>
    ''' Used to build expected box text from lines; for example, "one" &amp; NL &amp; "two" is two
    ''' comment lines, and the save writes each one on its own line with the marker in front.
    ''' </summary>
    Private ReadOnly NL As String = Environment.NewLine

    ''' <summary>Closes every editor that a test left open, even one that failed.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray takes a copy first, because Done closes forms and so removes them from
        ' Application.OpenForms while the loop is still walking it.
        For Each form In Application.OpenForms.OfType(Of Snippet)().ToArray()
            ' Done answers No to the save prompt, so text a test left unsaved cannot hold up the
            ' run with a modal box; forms that are already disposed are skipped.
            Done(form)
        Next
    End Sub

    <Fact>
    Public Sub StartOpensTheEditorAsMainFormWithTheStoredSettings()
        ' Settings are shared across tests, so they are reset here; the size is then set to a
        ' known value that the editor should take on when it starts.
        Global.goscript.My.Settings.Reset()
        Global.goscript.My.Settings.SnippetSize = New Drawing.Size(600, 500)
        Dim app As New Global.goscript.My.MyApplication
        Dim main As Form = Nothing
        Dim size As Drawing.Size, index As Integer, filters As String = ""
        ' The tick fires only once Run has started the message loop, so the main form exists by
        ' then; its values are read inside the tick because the form is gone once Run returns.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, _
            Sub()
                ' Stopped first so the tick runs once; closing the main form is what makes app.Run
                ' return.
                timer.Stop()
                Dim editor = CType(app.ApplicationContext.MainForm, Snippet)
                main = editor
                size = editor.Size
                index = editor.ComboBox1.SelectedIndex
                filters = editor.snOpen.Filter & editor.snSave.Filter
                editor.Close()
            End Sub
        timer.Start()
        app.Run(New String() {})
        timer.Dispose()
        Assert.IsType(Of Snippet)(main)
        Assert.Equal(New Drawing.Size(600, 500), size)
        ' After a reset the comment type starts at the first entry.
        Assert.Equal(0, index)
        ' Both the open and save dialogs carry the same filter.
        Assert.Equal(Snippet.filter & Snippet.filter, filters)
    End Sub

    <Fact>
    Public Sub SaveWritesEachMarkerAndTheCodeThenWritesStraightBack()
        Dim markers() As String = {"REM ", "// ", "; "}
        ' Each pass uses comment type index together with markers(index), so "REM ", "// " and ";
        ' " are each covered once.
        For index = 0 To 2
            Dim editor = Driver.Editor()
            ' Target also deletes any earlier copy in the snippets folder, so the comparison below
            ' reads the copy written by this run.
            Dim file = Driver.Target("save" & index & ".godos")
            editor.TextBox1.Text = "save" & index
            editor.ComboBox1.SelectedIndex = index
            editor.RichTextBox1.Text = "one" & NL & "two"
            editor.RichTextBox2.Text = "x=1"
            ' The reply is the path typed into the save dialog; seen holds what the dialog showed
            ' prefilled, which is the title from TextBox1.
            Dim seen = Answer(AddressOf editor.SaveToolStripMenuItem.PerformClick, file)
            Assert.Equal({"save" & index}, seen)
            ' Layout traced for index 1: a blank line, "// one", "// two", a blank line, then each
            ' code line with "!" in front, giving "!x=1".
            Assert.Equal({"", markers(index) & "one", markers(index) & "two", "", "!x=1"}, _
                IO.File.ReadAllLines(file))
            ' The first save also writes the same text under the same name in the snippets folder.
            Assert.Equal(IO.File.ReadAllText(file), _
                IO.File.ReadAllText(Path.Combine(Driver.Snippets, "save" & index & ".godos")))
            Assert.Equal(file, Global.goscript.My.Settings.SFile1)
            Assert.Equal("save" & index & ".godos- GO!Script 3.0", editor.Text)
            ' Tied to the file now: no dialog, and the copy in the snippets folder stays as it was.
            editor.RichTextBox2.Text = "x=2"
            ' No reply is given, so any box would be cancelled and recorded in seen; an empty list
            ' shows that no dialog opened.
            Assert.Empty(Answer(AddressOf editor.SaveToolStripMenuItem.PerformClick))
            Assert.EndsWith("!x=2", IO.File.ReadAllText(file))
            ' The second save goes only to the tied file, so the snippets copy still ends with the
            ' first code.
            Assert.EndsWith("!x=1", _
                IO.File.ReadAllText(Path.Combine(Driver.Snippets, "save" & index & ".godos")))
        Next
    End Sub

    <Fact>
    Public Sub SaveAsAsksForANameEvenWhenTiedToAFile()
        Dim editor = Driver.Editor()
        Dim first = Driver.Target("first.godos"), second = Driver.Target("second.godos")
        editor.TextBox1.Text = "title"
        editor.RichTextBox2.Text = "code"
        Answer(AddressOf editor.SaveToolStripMenuItem.PerformClick, first)
        ' Save As still opens the dialog, prefilled with the title, even though the editor is
        ' already tied to first.
        Assert.Equal({"title"}, Answer(AddressOf editor.SaveAsToolStripMenuItem.PerformClick, second))
        Assert.Equal(IO.File.ReadAllText(first), IO.File.ReadAllText(second))
        Assert.Equal("second.godos- GO!Script 3.0", editor.Text)
        Assert.Equal(second, Global.goscript.My.Settings.SFile1)
    End Sub

    <Fact>
    Public Sub OpenFillsTheBoxesAndTakesTheLastCommentType()
        Dim file = Driver.Target("opened.goreg")
        ' A mixed file: markers of all three kinds, a blank line, a "!" code line, a line with no
        ' marker, and a comment that comes after the code.
        IO.File.WriteAllLines(file, {"REM a", "; b", "", "!x=1", "plain", "// c"})
        Dim editor = Driver.Editor()
        ' The title is the file name without its extension, so "opened.goreg" gives "opened".
        Answer(AddressOf editor.OpenToolStripMenuItem.PerformClick, file)
        Assert.Equal("opened", editor.TextBox1.Text)
        ' Comment lines lose their markers and are kept in file order, even "// c", which comes
        ' after the code.
        Assert.Equal("a" & NL & "b" & NL & "c", editor.RichTextBox1.Text)
        ' "!" is stripped from code lines, and a line with no marker goes to the code unchanged.
        Assert.Equal("x=1" & NL & "plain", editor.RichTextBox2.Text)
        ' The last marker read is "//", so the comment type becomes index 1.
        Assert.Equal(1, editor.ComboBox1.SelectedIndex)
        Assert.Equal(file, Global.goscript.My.Settings.SFile1)
        ' Saved straight back, then opened and saved again: the file keeps its lines.
        Dim lines = {"", "// a", "// b", "// c", "", "!x=1", "!plain"}
        ' Opening tied the editor to the file, so Save writes with no dialog, using "// " for
        ' every comment line and "!" in front of "plain".
        editor.SaveToolStripMenuItem.PerformClick()
        Assert.Equal(lines, IO.File.ReadAllLines(file))
        Answer(AddressOf editor.OpenToolStripMenuItem.PerformClick, file)
        editor.SaveToolStripMenuItem.PerformClick()
        ' Opening and saving again leaves the lines as they were.
        Assert.Equal(lines, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub OpenWithChangesAsksFirstAndYesSavesUnderANewName()
        Dim source = Driver.Target("source.godos"), saved = Driver.Target("saved.godos")
        IO.File.WriteAllLines(source, {"!from file"})
        Dim editor = Driver.Editor()
        editor.RichTextBox2.Text = "typed"
        ' Cancel: nothing is saved or opened.
        Assert.Equal({Snippet.prompt}, Answer(AddressOf editor.OpenToolStripMenuItem.PerformClick, _
            DialogResult.Cancel))
        ' Cancel leaves the typed text in place, so the open did not run.
        Assert.Equal("typed", editor.RichTextBox2.Text)
        ' Yes: the snippet has no file yet, so a name is asked for, then the file to open.
        Dim seen = Answer(AddressOf editor.OpenToolStripMenuItem.PerformClick, DialogResult.Yes, _
            saved, source)
        ' Replies are used in order: Yes to the prompt, saved in the save dialog, then source in
        ' the open dialog, which makes three boxes.
        Assert.Equal(3, seen.Count)
        Assert.EndsWith("!typed", IO.File.ReadAllText(saved))
        Assert.Equal("from file", editor.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub RecentFilesListsTheNewestFirstAndOpensAnEntry()
        ' The reset clears the stored recent files, so only this test's two saves are listed.
        Global.goscript.My.Settings.Reset()
        Dim older = Driver.Target("older.godos"), newer = Driver.Target("newer.godos")
        Dim editor = Driver.Editor()
        editor.RichTextBox2.Text = "kept"
        Answer(AddressOf editor.SaveToolStripMenuItem.PerformClick, older)
        Answer(AddressOf editor.SaveAsToolStripMenuItem.PerformClick, newer)
        editor.RecentFilesToolStripMenuItem.ShowDropDown()
        ' Save As put newer above older.
        Assert.Equal({newer, older}, {editor.fil1.Text, editor.fil2.Text})
        ' Slots with no file are hidden through Available.
        Assert.Equal({True, True, False, False}, _
            {editor.fil1.Available, editor.fil2.Available, editor.fil3.Available, editor.fil4.Available})
        ' Clicked without Answer: the snippet was just saved, so no box is expected here, and one
        ' would block the test.
        editor.fil2.PerformClick()
        Assert.Equal("older", editor.TextBox1.Text)
        Assert.Equal(older, Global.goscript.My.Settings.SFile1)
        ' Unsaved changes are asked about first, and Cancel keeps them.
        editor.RichTextBox2.Text = "changed"
        Assert.Equal({Snippet.prompt}, Answer(AddressOf editor.fil2.PerformClick, DialogResult.Cancel))
        Assert.Equal("changed", editor.RichTextBox2.Text)
        ' A file that is gone is reported and the boxes stay as they are.
        IO.File.Delete(newer)
        ' Only the not-found message appears, with no save prompt, although changes are pending;
        ' the missing file is noticed before any question about changes.
        Assert.Equal({newer & " could not be found."}, Answer(AddressOf editor.fil1.PerformClick))
        Assert.Equal("changed", editor.RichTextBox2.Text)
    End Sub

    <Fact>
    Public Sub SaveWithNoCommentTypeWritesNothingAndKeepsTheChangesPending()
        Dim file = Driver.Target("untyped.godos")
        Dim editor = Driver.Editor()
        ' -1 leaves no comment type chosen.
        editor.ComboBox1.SelectedIndex = -1
        editor.RichTextBox2.Text = "code"
        ' The dialog showed an empty name because the title is empty; after the path was typed in,
        ' the comment-type message came up and nothing was written.
        Assert.Equal({"", "Choose Comments Type"}, _
            Answer(AddressOf editor.SaveToolStripMenuItem.PerformClick, file))
        Assert.False(IO.File.Exists(file))
        Assert.NotEqual(file, Global.goscript.My.Settings.SFile1)
        ' Closing asks again, and a Yes whose save does not happen keeps the window open.
        Assert.Equal({Snippet.prompt, "Choose Comments Type"}, _
            Answer(AddressOf editor.Close, DialogResult.Yes))
        ' Yes leads only to the comment-type message, with no file dialog, and the window stays
        ' open.
        Assert.False(editor.IsDisposed)
        ' Closing stores the comment type, and the next editor should start with the first one.
        editor.ComboBox1.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub NewClearsASavedSnippetButOpensASecondWindowOverChanges()
        Dim editor = Driver.Editor()
        editor.TextBox1.Text = "mine"
        editor.RichTextBox1.Text = "comment"
        editor.RichTextBox2.Text = "code"
        ' With changes pending, New leaves these boxes as they are and opens another editor.
        Answer(AddressOf editor.NewToolStripMenuItem.PerformClick)
        Assert.Equal({"mine", "comment", "code"}, _
            {editor.TextBox1.Text, editor.RichTextBox1.Text, editor.RichTextBox2.Text})
        Dim second = Application.OpenForms.OfType(Of Snippet)().Single(Function(f) f IsNot editor)
        ' The second window is closed here so the count at the end sees only this editor.
        Done(second)
        Answer(AddressOf editor.SaveToolStripMenuItem.PerformClick, Driver.Target("cleared.godos"))
        ' Once saved there are no pending changes, so New clears the boxes and opens no window.
        Answer(AddressOf editor.NewToolStripMenuItem.PerformClick)
        Assert.Equal({"", "", ""}, _
            {editor.TextBox1.Text, editor.RichTextBox1.Text, editor.RichTextBox2.Text})
        Assert.Single(Application.OpenForms.OfType(Of Snippet)())
    End Sub

    <Fact>
    Public Sub ClosingWithChangesCancelKeepsTheWindowNoDiscardsAndTheSettingsAreStored()
        Dim editor = Driver.Editor()
        editor.Size = New Drawing.Size(640, 480)
        editor.ComboBox1.SelectedIndex = 2
        editor.RichTextBox2.Text = "unsaved"
        ' Cancel keeps the window open, yet the size and comment type are stored anyway, as the
        ' next two checks show.
        Assert.Equal({Snippet.prompt}, Answer(AddressOf editor.Close, DialogResult.Cancel))
        Assert.True(editor.Visible)
        Assert.Equal(New Drawing.Size(640, 480), Global.goscript.My.Settings.SnippetSize)
        Assert.Equal(2, Global.goscript.My.Settings.comstate)
        ' No closes the window without saving.
        Assert.Equal({Snippet.prompt}, Answer(AddressOf editor.Close, DialogResult.No))
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitAnsweredYesAsksForANameSavesAndCloses()
        Dim placeholder = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "Untitled.txt"
        ' Deleted first, so the check below reflects only this run.
        IO.File.Delete(placeholder)
        Dim file = Driver.Target("exit.godos")
        Dim editor = Driver.Editor()
        editor.RichTextBox2.Text = "code"
        Dim seen = Answer(AddressOf editor.ExitToolStripMenuItem.PerformClick, DialogResult.Yes, file)
        ' Two boxes are seen: the save prompt, then the save dialog that takes the path.
        Assert.Equal(2, seen.Count)
        Assert.EndsWith("!code", IO.File.ReadAllText(file))
        Assert.False(IO.File.Exists(placeholder))
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoClosesWithoutAskingAgain()
        Dim editor = Driver.Editor()
        editor.RichTextBox2.Text = "dropped"
        ' Only one prompt is seen, so closing after the No does not ask a second time.
        Assert.Equal({Snippet.prompt}, _
            Answer(AddressOf editor.ExitToolStripMenuItem.PerformClick, DialogResult.No))
        Assert.True(editor.IsDisposed)
    End Sub

    <Fact>
    Public Sub EditMenuOfTheFocusedBoxActsOnThatBox()
        Dim editor = Driver.Editor()
        editor.RichTextBox1.Text = "comment"
        editor.RichTextBox2.Text = "code"
        ' Focus decides which Edit menu shows: edit2 for the code box, Edit for the comment box.
        editor.RichTextBox2.Focus()
        Assert.Equal({False, True}, {editor.Edit.Visible, editor.edit2.Visible})
        editor.edit2.PerformClick()
        Assert.True(editor.copyStripMenuItem2.Enabled)
        editor.selectallStripMenuItem2.PerformClick()
        ' Select all and then copy leaves the whole code text selected and on the clipboard.
        editor.copyStripMenuItem2.PerformClick()
        Assert.Equal("code", editor.RichTextBox2.SelectedText)
        editor.RichTextBox1.Focus()
        Assert.Equal({True, False}, {editor.Edit.Visible, editor.edit2.Visible})
        editor.Edit.PerformClick()
        Assert.True(editor.PasteToolStripMenuItem.Enabled)
        editor.PasteToolStripMenuItem.PerformClick()
        ' The pasted code lands ahead of the existing comment text.
        Assert.StartsWith("codecomment", editor.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub TransparencySetsTheOpacityAndTicksOnlyTheChosenItem()
        Dim editor = Driver.Editor()
        Dim items = {editor.Opaq, editor.tran, editor.hitran}
        Dim opacities = {1.0, 0.75, 0.5}
        ' The order 1, 2, 0 means each click moves away from a different item, and ending on 0
        ' shows that the other two get unticked.
        For Each index In {1, 2, 0}
            items(index).PerformClick()
            Assert.Equal(opacities(index), editor.Opacity)
            Assert.Equal({index = 0, index = 1, index = 2}, _
                items.Select(Function(i) i.Checked).ToArray())
        Next
    End Sub

    <Fact>
    Public Sub HelpAndAboutShowInformationBoxes()
        Dim editor = Driver.Editor()
        ' Single requires exactly one box; its text is checked only for the part it contains.
        Assert.Contains("http://snippets.example", _
            Answer(AddressOf editor.SearchToolStripMenuItem.PerformClick).Single())
        ' About shows one box whose text is the same name the window title ends with.
        Assert.Equal({"GO!Script 3.0"}, Answer(AddressOf editor.AboutToolStripMenuItem.PerformClick))
    End Sub
End Class
