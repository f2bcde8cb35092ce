''' <summary>
''' Implements a snippet editor form that keeps a comment block in RichTextBox1 and a code block in
''' RichTextBox2, and saves the two together in one text file. On save, code() and one of rem1,
''' slash or colon (chosen by ComboBox1's index) add a marker to the start of each line by way of
''' temp files. savefile then joins the two results and writes them to oldpath, and openfile
''' reverses this by stripping the markers back into the two boxes. The shared fields oldpath and
''' oldfile decide whether Save writes directly or first shows snSave, whose FileOk handler sets
''' oldpath and calls savefile again. startchanges records a baseline, writechanges records the
''' current text on each selection change, and comparechanges sets changes from the two, so that
''' New, Open, Exit, closing and the recent-file items can ask before discarding edits. storpath
''' shifts oldpath into a four-slot recent-files list kept in settings and sets the window title.
''' </summary>
Public Class Snippet
    ''' <summary>
    ''' Folder for every scratch file used below. Each path is temp plus a backslash and a fixed
    ''' name, so every editor window opened through New uses the same scratch files.
    ''' </summary>
    Public temp As String = My.Computer.FileSystem.SpecialDirectories.Temp
    ''' <summary>
    ''' Filter for the open and save dialogs, given as display text then pattern in each pair; the
    ''' first entry is shown as "Batch Snippet(*.godos)" and matches *.godos. It is assigned on load
    ''' and again after Save As resets snSave.
    ''' </summary>
    Public Const filter As String = "Batch Snippet(*.godos)|*.godos|JS\Greasemonkey" + _
        " Snippet(*.gogmjs)|*.gogmjs|PHP Snippet(*.gophp)|*.gophp|HTML Snippet(*.gohtml)|*.go" + _
        "html|XML Snippet(*.goxml)|*.goxml|Registry Snippet(*.goreg)|*.goreg|INI/Installer " + _
        "Snippet(*.goini)|*.goini|All Files|*.*"
    ''' <summary>
    ''' Deletes the scratch files in the order listed inside a single Try. A missing file raises
    ''' FileNotFoundException, which is an IOException, so it is caught here and ends the remaining
    ''' deletes for this call.
    ''' </summary>
    Public Sub emptycache()
        Try
            My.Computer.FileSystem.DeleteFile(temp + "\tmp2.gotmp")
            My.Computer.FileSystem.DeleteFile(temp + "\tmp3.gotmp")
            My.Computer.FileSystem.DeleteFile(temp + "\tmp4.gotmp")
            My.Computer.FileSystem.DeleteFile(temp + "\stmp1.stm")
            My.Computer.FileSystem.DeleteFile(temp + "\stmp2.stm")
            My.Computer.FileSystem.DeleteFile(temp + "\stmp3.stm")
            My.Computer.FileSystem.DeleteFile(temp + "\tmpc.gotmp")
        Catch ioe As IO.IOException
        End Try
    End Sub
    ''' <summary>
    ''' Current snippet path. This My Documents "Untitled.txt" value marks an unsaved document and
    ''' is tested for in storpath and savefile. The field is declared without a type, so it holds an
    ''' Object.
    ''' </summary>
    Public oldpath = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "Untitled.txt"
    ''' <summary>
    ''' Pushes oldpath onto the recent list: SFile1 to SFile3 move down one slot, the old SFile4 is
    ''' dropped, and oldpath becomes SFile1. The placeholder path is stored as an empty string,
    ''' which the recent menu hides.
    ''' </summary>
    Public Sub storpath()
        If oldpath = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "Untitled.txt" Then
            oldpath = ""
        End If
        My.Settings.SFile4 = My.Settings.SFile3
        My.Settings.SFile3 = My.Settings.SFile2
        My.Settings.SFile2 = My.Settings.SFile1
        My.Settings.SFile1 = oldpath
        My.Settings.Save()
        ' oldpath = "" = False is read as (oldpath = "") = False, so any non-empty path makes the
        ' title the file name with its extension followed by the fixed suffix.
        If oldpath = "" = False Then
            Dim snippetfile As New IO.FileInfo(oldpath)
            Me.Text = snippetfile.Name + "- GO!Script 3.0"
        Else
            Me.Text = "GO!Script 3.0"
        End If
    End Sub
    ''' <summary>
    ''' Runs on load. A NullReferenceException while reading is ignored, so any value not yet
    ''' assigned keeps its designer default.
    ''' </summary>
    Public Sub loadset()
        Try
            Me.Size = My.Settings.SnippetSize
            Me.ComboBox1.SelectedIndex = My.Settings.comstate
        Catch er As NullReferenceException
        End Try
    End Sub
    ''' <summary>
    ''' Called from FormClosing even when the close is cancelled, so the size and comment type are
    ''' saved on every close attempt.
    ''' </summary>
    Public Sub writeset()
        My.Settings.SnippetSize = Me.Size
        My.Settings.comstate = Me.ComboBox1.SelectedIndex
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Scratch strings shared by the marker functions and savefile; tempstring holds the result of
    ''' the most recent marker function.
    ''' </summary>
    Public colontext, slashtext, remtext, codetext, filetext, tempstring As String
    ''' <summary>
    ''' Builds the ";" comment block. The temp file is deleted first because each line is appended
    ''' with WriteAllText(..., True), and without the delete the previous save's lines would remain.
    ''' Every line, empty ones included, becomes a newline plus "; " plus the line, so lines "a" and
    ''' "b" give "\r\n; a\r\n; b". If the box has no lines nothing is written, the read fails, and
    ''' the result is Nothing.
    ''' </summary>
    Function colon()
        Try
            My.Computer.FileSystem.DeleteFile(temp + "\tmpc.gotmp")
        Catch err As IO.FileNotFoundException
        End Try
        For Each line In RichTextBox1.Lines
            My.Computer.FileSystem.WriteAllText(temp + "\tmpc.gotmp", Environment.NewLine + _
            "; " + line, True)
        Next
        Try
            tempstring = IO.File.ReadAllText(temp + "\tmpc.gotmp")
        Catch tfer As Exception
            tempstring = Nothing
        End Try
        Return tempstring
    End Function
    ''' <summary>
    ''' Same steps as colon, using the marker "REM " and its own temp file; used for comment type
    ''' index 0.
    ''' </summary>
    Function rem1()
        Try
            My.Computer.FileSystem.DeleteFile(temp + "\tmp3.gotmp")
        Catch err As IO.FileNotFoundException
        End Try
        For Each line In RichTextBox1.Lines
            My.Computer.FileSystem.WriteAllText(temp + "\tmp3.gotmp", Environment.NewLine + _
            "REM " + line, True)
        Next
        Try
            tempstring = IO.File.ReadAllText(temp + "\tmp3.gotmp")
        Catch tfer As Exception
            tempstring = Nothing
        End Try
        Return tempstring
    End Function
    ''' <summary>
    ''' Same steps as colon, using the marker "// "; used for comment type index 1.
    ''' </summary>
    Function slash()
        Try
            My.Computer.FileSystem.DeleteFile(temp + "\tmp2.gotmp")
        Catch err As IO.FileNotFoundException
        End Try
        For Each line In RichTextBox1.Lines
            My.Computer.FileSystem.WriteAllText(temp + "\tmp2.gotmp", Environment.NewLine + _
            "// " + line, True)
        Next
        Try
            tempstring = IO.File.ReadAllText(temp + "\tmp2.gotmp")
        Catch tfer As Exception
            tempstring = Nothing
        End Try
        Return tempstring
    End Function
    ''' <summary>
    ''' The code section uses "!" with no space, so Remove(0, 1) in openfile gives each line back
    ''' unchanged.
    ''' </summary>
    Function code()
        Try
            My.Computer.FileSystem.DeleteFile(temp + "\tmp4.gotmp")
        Catch err As IO.FileNotFoundException
        End Try
        ' Reads RichTextBox2, the code box; the three comment builders read RichTextBox1.
        For Each line In RichTextBox2.Lines
            My.Computer.FileSystem.WriteAllText(temp + "\tmp4.gotmp", Environment.NewLine + _
            "!" + line, True)
        Next
        Try
            tempstring = IO.File.ReadAllText(temp + "\tmp4.gotmp")
        Catch tfer As Exception
            tempstring = Nothing
        End Try
        Return tempstring
    End Function
    ''' <summary>
    ''' Writes the snippet to oldpath. After a successful write it copies the file into the snippets
    ''' folder under the startup path, resets the change baseline and records the path as the most
    ''' recent.
    ''' </summary>
    Public Sub savefile()
        ' With no path yet (none, or the placeholder), snSave_FileOk sets oldpath and calls this
        ' method again, which stores the path.
        If oldpath = Nothing Or oldpath = My.Computer.FileSystem.SpecialDirectories.MyDocuments + _
        "Untitled.txt" Then
            ' ShowDialog returns only after FileOk has run, so by then the save has either
            ' happened or been cancelled.
            snSave.ShowDialog()
        Else
            ' The file is the comment block followed by the code block. For example, with index 1,
            ' comment "hi" and code "x=1", it is "\r\n// hi" + "\r\n\r\n!x=1". openfile skips the
            ' blank lines this leaves when the file is reloaded.
            codetext = code()
            ' The code block is written first so that each branch below can append it after its
            ' own comment block.
            IO.File.WriteAllText(temp + "\stmp3.stm", Environment.NewLine + codetext)
            ' With no comment type chosen (SelectedIndex -1) there is no marker to write, so
            ' nothing is saved and the changes stay pending.
            If ComboBox1.SelectedIndex = 0 Then
                remtext = rem1()
                IO.File.WriteAllText(temp + "\stmp2.stm", remtext)
                filetext = IO.File.ReadAllText(temp + "\stmp2.stm") + IO.File.ReadAllText(temp + _
                "\stmp3.stm")
                ' The comment text is written to and read back from stmp2.stm before it is joined
                ' with the code, and the joined text replaces any existing file at oldpath.
                IO.File.WriteAllText(oldpath, filetext)
            ElseIf ComboBox1.SelectedIndex = 1 Then
                slashtext = slash()
                IO.File.WriteAllText(temp + "\stmp1.stm", slashtext)
                filetext = IO.File.ReadAllText(temp + "\stmp1.stm") + IO.File.ReadAllText(temp + _
                "\stmp3.stm")
                IO.File.WriteAllText(oldpath, filetext)
            ElseIf ComboBox1.SelectedIndex = 2 Then
                colontext = colon()
                IO.File.WriteAllText(temp + "\stmp0.stm", colontext)
                filetext = IO.File.ReadAllText(temp + "\stmp0.stm") + IO.File.ReadAllText(temp + _
                "\stmp3.stm")
                IO.File.WriteAllText(oldpath, filetext)
            Else
                MsgBox("Choose Comments Type", MsgBoxStyle.Exclamation, "Snippet Editor")
                ' Leaving here skips the copy, startchanges and storpath. changes therefore stays
                ' True, and callers that run comparechanges afterwards treat the save as not done.
                Exit Sub
            End If
            Dim snippetfile As New IO.FileInfo(oldpath)
            Try
                ' CopyTo without overwrite raises an IOException when the snippets folder already
                ' holds a file of that name. That exception is ignored, so an older copy already
                ' in the folder is kept.
                snippetfile.CopyTo(Application.StartupPath + "\snippets\" + snippetfile.Name)
            Catch olerr As IO.IOException
            End Try
            ' The baseline is reset only after the file is written, which is how FormClosing, Open
            ' and askopen tell that the save went through.
            startchanges()
            storpath()
        End If
    End Sub
    ''' <summary>
    ''' Splits a saved file back into the two boxes and sets ComboBox1 to the marker type it finds.
    ''' If markers are mixed, the last one read wins, and blank lines are skipped.
    ''' </summary>
    Public Sub openfile(ByRef filepath As String)
        TextBox1.Clear()
        RichTextBox1.Clear()
        RichTextBox2.Clear()
        Dim stline() As String = IO.File.ReadAllLines(filepath)
        For Each line In stline
            ' Code lines are saved with a "!" prefix, so they never match the comment markers
            ' tested here. The marker is removed with the space written after it, so "// hi" loads
            ' as "hi".
            If line.StartsWith("//") Then
                ' Each line is appended after a newline, and the empty line this leaves at the top of
                ' the box is dropped after the loop.
                RichTextBox1.Text = RichTextBox1.Text + Environment.NewLine + _
                line.Remove(0, If(line.StartsWith("// "), 3, 2))
                Me.ComboBox1.SelectedIndex = 1
            ElseIf line.StartsWith("REM") Then
                RichTextBox1.Text = RichTextBox1.Text + Environment.NewLine + _
                line.Remove(0, If(line.StartsWith("REM "), 4, 3))
                Me.ComboBox1.SelectedIndex = 0
            ElseIf line.StartsWith("!") Then
                RichTextBox2.Text = RichTextBox2.Text + Environment.NewLine + line.Remove(0, 1)
            ElseIf line.StartsWith(";") Then
                RichTextBox1.Text = RichTextBox1.Text + Environment.NewLine + _
                line.Remove(0, If(line.StartsWith("; "), 2, 1))
                Me.ComboBox1.SelectedIndex = 2
            ElseIf line = "" Then
            Else
                ' Non-empty lines with no known marker, for example from a plain text file, are
                ' kept as code unchanged.
                RichTextBox2.Text = RichTextBox2.Text + Environment.NewLine + line
            End If
        Next
        ' If a box received no lines, Lines is empty and Skip(1) leaves it empty.
        RichTextBox1.Lines = RichTextBox1.Lines.Skip(1).ToArray()
        RichTextBox2.Lines = RichTextBox2.Lines.Skip(1).ToArray()
        Dim snippetfile As New IO.FileInfo(filepath)
        ' The name box gets the file name without its extension. For example, "hello.godos" has
        ' length 11 and extension ".godos" has length 6, so Remove(5, 6) gives "hello". With no
        ' extension the length is 0 and the name is kept whole.
        Dim namelength As Integer = snippetfile.Name.Length
        Dim extlength As Integer = snippetfile.Extension.Length
        Dim title As String = snippetfile.Name.Remove(namelength - extlength, extlength)
        Me.TextBox1.Text = title
    End Sub
    ''' <summary>
    ''' Result of the last comparechanges call; every handler reads it right after calling
    ''' comparechanges.
    ''' </summary>
    Public changes As Boolean = False
    ''' <summary>
    ''' And binds tighter than Or, so the test comes down to either box's recorded text differing
    ''' from its baseline. VB string comparison treats Nothing and "" as equal, so a fresh form with
    ''' no edits counts as unchanged.
    ''' </summary>
    Public Sub comparechanges()
        If cText1 <> ntext1 Or cText2 <> ntext2 Or cText1 = ntext1 And cText2 <> ntext2 Then
            changes = True
        Else
            changes = False
        End If
    End Sub
    ''' <summary>
    ''' Called from both boxes' SelectionChanged, which fires as the caret moves while typing, so
    ''' ntext1 and ntext2 follow the boxes' text.
    ''' </summary>
    Public Sub writechanges()
        ntext1 = RichTextBox1.Text
        ntext2 = RichTextBox2.Text
    End Sub
    ''' <summary>
    ''' cText1 and cText2 are the baseline taken by startchanges after an open or save; ntext1 and
    ''' ntext2 are the latest text recorded by writechanges.
    ''' </summary>
    Public cText1, cText2, ntext1, ntext2 As String
    ''' <summary>
    ''' Taking the baseline makes the current text count as unchanged. ExitToolStripMenuItem_Click
    ''' uses this to discard edits without a second prompt.
    ''' </summary>
    Public Sub startchanges()
        cText1 = RichTextBox1.Text
        cText2 = RichTextBox2.Text
    End Sub
    Public Const prompt As String = "Would you like to save your changes to this file?"
    ''' <summary>
    ''' Asks only when comparechanges reports edits. Cancel keeps the form open, No closes it
    ''' without saving, and writeset runs however the close goes.
    ''' </summary>
    Private Sub Snippet_FormClosing(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim mainmsgbox As MsgBoxResult
        comparechanges()
        If changes = True Then
            mainmsgbox = MsgBox(prompt, MsgBoxStyle.YesNoCancel, "Snippet Editor")
            If mainmsgbox = MsgBoxResult.Yes Then
                savefile()
                ' A save that did not happen (no name given, no comment type) keeps the window open.
                comparechanges()
                e.Cancel = changes
            ElseIf mainmsgbox = MsgBoxResult.No Then
            ElseIf mainmsgbox = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If
        writeset()
    End Sub
    ''' <summary>
    ''' Set to True once the document has a file on disk from opening or saving. Save then writes
    ''' straight to oldpath instead of showing the dialog.
    ''' </summary>
    Public oldfile As Boolean = False
    ''' <summary>
    ''' Clears scratch files left by earlier use, restores the saved settings and sets both dialog
    ''' filters.
    ''' </summary>
    Private Sub Snippet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        emptycache()
        loadset()
        snOpen.Filter = filter
        snSave.Filter = filter
    End Sub
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles NewToolStripMenuItem.Click
        ' With changes pending, a second editor window opens instead of clearing this one.
        comparechanges()
        If changes = False Then
            TextBox1.Clear()
            RichTextBox1.Clear()
            RichTextBox2.Clear()
            Me.Text = "GO!Script 3.0"
            ' Resetting to the placeholder makes storpath push an empty entry into the recent list
            ' and set the plain title.
            oldpath = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "Untitled.txt"
            storpath()
        Else
            Dim NewSnippet As New Snippet
            NewSnippet.Show()
        End If
    End Sub
    ''' <summary>
    ''' Offers to save pending edits first. After Yes, the open dialog appears only if the save
    ''' completed; the file itself is loaded in snOpen_FileOk.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles OpenToolStripMenuItem.Click
        emptycache()
        Dim mainmsgbox As MsgBoxResult
        comparechanges()
        If changes = True Then
            mainmsgbox = MsgBox(prompt, MsgBoxStyle.YesNoCancel, "Snippet Editor")
            If mainmsgbox = MsgBoxResult.Yes Then
                savefile()
                comparechanges()
                If changes = False Then snOpen.ShowDialog()
            ElseIf mainmsgbox = MsgBoxResult.No Then
                snOpen.ShowDialog()
            ElseIf mainmsgbox = MsgBoxResult.Cancel Then
            End If
        ElseIf changes = False Then
            snOpen.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Loads the chosen file, makes it the current path, takes its text as the unchanged baseline
    ''' and puts it at the top of the recent list. Setting oldfile lets Save write back to it
    ''' directly.
    ''' </summary>
    Private Sub snOpen_FileOk(ByVal sender As System.Object, ByVal e As _
    System.ComponentModel.CancelEventArgs) Handles snOpen.FileOk
        emptycache()
        openfile(snOpen.FileName)
        oldfile = True
        oldpath = snOpen.FileName
        startchanges()
        storpath()
    End Sub
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles SaveToolStripMenuItem.Click
        ' For a document never saved, the save dialog is pre-filled with the text of the name box.
        If oldfile = True Then
            emptycache()
            savefile()
        ElseIf oldfile = False Then
            snSave.FileName = TextBox1.Text
            snSave.ShowDialog()
        End If
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e _
    As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' Reset clears the filter along with the other dialog properties, so the filter is
        ' assigned again.
        snSave.Reset()
        snSave.Filter = filter
        snSave.FileName = TextBox1.Text
        snSave.ShowDialog()
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim mainmsgbox As MsgBoxResult
        emptycache()
        comparechanges()
        If changes = True Then
            mainmsgbox = MsgBox(prompt, MsgBoxStyle.YesNoCancel, "Snippet Editor")
            If mainmsgbox = MsgBoxResult.Yes Then
                savefile()
                ' If the save did not complete, FormClosing compares again and asks a second time.
                Me.Close()
            ElseIf mainmsgbox = MsgBoxResult.No Then
                ' The changes are dropped, so FormClosing does not ask a second time.
                startchanges()
                Me.Close()
            ElseIf mainmsgbox = MsgBoxResult.Cancel Then
            End If
        ElseIf changes = False Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' oldpath is set before savefile so that savefile takes the write branch instead of reopening
    ''' the dialog; oldfile is set only after the write.
    ''' </summary>
    Private Sub snSave_FileOk(ByVal sender As System.Object, ByVal e As _
    System.ComponentModel.CancelEventArgs) Handles snSave.FileOk
        emptycache()
        oldpath = snSave.FileName
        savefile()
        oldfile = True
    End Sub
    ''' <summary>
    ''' Only the menu for the focused box is shown and enabled. The other box's menu is disabled
    ''' here and hidden by its own LostFocus.
    ''' </summary>
    Private Sub RichTextBox1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles RichTextBox1.GotFocus
        Edit.Visible = True
        Edit.Enabled = True
        edit2.Enabled = False
    End Sub
    Private Sub RichTextBox1_LostFocus(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles RichTextBox1.LostFocus
        Edit.Visible = False
        Edit.Enabled = False
    End Sub
    Private Sub RichTextBox1_SelectionChanged(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles RichTextBox1.SelectionChanged
        writechanges()
    End Sub
    Private Sub RichTextBox2_GotFocus(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles RichTextBox2.GotFocus
        edit2.Enabled = True
        edit2.Visible = True
        Edit.Enabled = False
    End Sub
    Private Sub RichTextBox2_LostFocus(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles RichTextBox2.LostFocus
        edit2.Enabled = False
        edit2.Visible = False
    End Sub
    Private Sub RichTextBox2_SelectionChanged(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles RichTextBox2.SelectionChanged
        writechanges()
    End Sub
    Private Sub UndoStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles undoStripMenuItem2.Click
        RichTextBox2.Undo()
    End Sub
    Private Sub RedoStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles redoStripMenuItem2.Click
        RichTextBox2.Redo()
    End Sub
    Private Sub CutStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles cutStripMenuItem2.Click
        RichTextBox2.Cut()
    End Sub
    Private Sub CopyStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles copyStripMenuItem2.Click
        RichTextBox2.Copy()
    End Sub
    Private Sub PasteStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles pasteStripMenuItem2.Click
        RichTextBox2.Paste()
    End Sub
    Private Sub SelectAllStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles selectallStripMenuItem2.Click
        RichTextBox2.SelectAll()
    End Sub
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles UndoToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles RedoToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles CutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
    System.EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e _
    As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub
    ''' <summary>
    ''' Refreshes the comment box menu each time it is clicked: undo and redo follow CanUndo and
    ''' CanRedo, and paste needs non-empty clipboard text.
    ''' </summary>
    Private Sub Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Edit.Click
        If RichTextBox1.CanUndo = True Then
            UndoToolStripMenuItem.Enabled = True
        Else
            UndoToolStripMenuItem.Enabled = False
        End If
        If RichTextBox1.CanRedo = True Then
            RedoToolStripMenuItem.Enabled = True
        Else
            RedoToolStripMenuItem.Enabled = False
        End If
        If RichTextBox1.CanSelect = True Then
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
        Else
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
        End If
        If Clipboard.GetText <> "" Then
            PasteToolStripMenuItem.Enabled = True
        Else
            PasteToolStripMenuItem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Same refresh for the code box menu, except that paste is tested with Clipboard.ContainsText.
    ''' </summary>
    Private Sub edit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles edit2.Click
        If RichTextBox2.CanUndo = True Then
            undoStripMenuItem2.Enabled = True
        Else
            undoStripMenuItem2.Enabled = False
        End If
        If RichTextBox2.CanRedo = True Then
            redoStripMenuItem2.Enabled = True
        Else
            redoStripMenuItem2.Enabled = False
        End If
        If RichTextBox2.CanSelect = True Then
            copyStripMenuItem2.Enabled = True
            cutStripMenuItem2.Enabled = True
            selectallStripMenuItem2.Enabled = True
        Else
            copyStripMenuItem2.Enabled = False
            cutStripMenuItem2.Enabled = False
            selectallStripMenuItem2.Enabled = False
        End If
        If Clipboard.ContainsText = True Then
            pasteStripMenuItem2.Enabled = True
        Else
            pasteStripMenuItem2.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Makes the form fully opaque and keeps exactly one of the three opacity items checked; tran
    ''' and hitran do the same at 0.75 and 0.5.
    ''' </summary>
    Private Sub Opaq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opaq.Click
        Me.Opacity = 1
        tran.Checked = False
        Opaq.Checked = True
        hitran.Checked = False
    End Sub
    Private Sub tran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tran.Click
        Me.Opacity = 0.75
        tran.Checked = True
        Opaq.Checked = False
        hitran.Checked = False
    End Sub
    Private Sub hitran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hitran.Click
        Me.Opacity = 0.5
        tran.Checked = False
        Opaq.Checked = False
        hitran.Checked = True
    End Sub
    
    ''' <summary>
    ''' Fills the recent items before the drop-down opens, the same way as when the mouse enters the
    ''' menu.
    ''' </summary>
    Private Sub RecentFilesToolStripMenuItem_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentFilesToolStripMenuItem.DropDownOpening
        RecentFilesToolStripMenuItem_MouseEnter(sender, e)
    End Sub

    ''' <summary>
    ''' A recent file that is gone is reported, and pending changes are asked about as Open does.
    ''' Returns False when the file is not to be opened: it is gone, Cancel was chosen, or the save
    ''' that Yes asked for did not happen.
    ''' </summary>
    Public Function askopen(ByVal filepath As String) As Boolean
        If IO.File.Exists(filepath) = False Then
            MsgBox(filepath + " could not be found.", MsgBoxStyle.Exclamation, "Snippet Editor")
            Return False
        End If
        Dim mainmsgbox As MsgBoxResult
        comparechanges()
        If changes = True Then
            mainmsgbox = MsgBox(prompt, MsgBoxStyle.YesNoCancel, "Snippet Editor")
            If mainmsgbox = MsgBoxResult.Yes Then
                savefile()
                comparechanges()
                Return changes = False
            ElseIf mainmsgbox = MsgBoxResult.Cancel Then
                Return False
            End If
        End If
        Return True
    End Function
    ''' <summary>
    ''' Same steps as snOpen_FileOk, once askopen allows it.
    ''' </summary>
    Private Sub fil1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fil1.Click
        If askopen(fil1.Text) = False Then Exit Sub
        emptycache()
        openfile(fil1.Text)
        oldfile = True
        oldpath = fil1.Text
        startchanges()
        storpath()
    End Sub

    ''' <summary>
    ''' fil2_Click, fil3_Click and fil4_Click repeat fil1_Click for their own recent slots.
    ''' </summary>
    Private Sub fil2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fil2.Click
        If askopen(fil2.Text) = False Then Exit Sub
        emptycache()
        openfile(fil2.Text)
        oldfile = True
        oldpath = fil2.Text
        startchanges()
        storpath()
    End Sub

    Private Sub fil3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fil3.Click
        If askopen(fil3.Text) = False Then Exit Sub
        emptycache()
        openfile(fil3.Text)
        oldfile = True
        oldpath = fil3.Text
        startchanges()
        storpath()
    End Sub

    Private Sub fil4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fil4.Click
        If askopen(fil4.Text) = False Then Exit Sub
        emptycache()
        openfile(fil4.Text)
        oldfile = True
        oldpath = fil4.Text
        startchanges()
        storpath()
    End Sub

    ''' <summary>
    ''' Copies the four stored paths into the items and hides each item whose text is empty or equal
    ''' to the constr setting. The comparison reads as (fil1.Text = constr) = True. Empty slots come
    ''' from storpath saving the placeholder as "".
    ''' </summary>
    Private Sub RecentFilesToolStripMenuItem_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentFilesToolStripMenuItem.MouseEnter
        fil1.Text = My.Settings.SFile1
        fil2.Text = My.Settings.SFile2
        fil3.Text = My.Settings.SFile3
        fil4.Text = My.Settings.SFile4
        If fil1.Text = My.Settings.constr = True Or fil1.Text = "" = True Then
            fil1.Visible = False
        Else
            fil1.Visible = True
        End If
        If fil2.Text = My.Settings.constr = True Or fil2.Text = "" = True Then
            fil2.Visible = False
        Else
            fil2.Visible = True
        End If
        If fil3.Text = My.Settings.constr = True Or fil3.Text = "" = True Then
            fil3.Visible = False
        Else
            fil3.Visible = True
        End If
        If fil4.Text = My.Settings.constr = True Or fil4.Text = "" = True Then
            fil4.Visible = False
        Else
            fil4.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Shows a fixed information message and does nothing else.
    ''' </summary>
    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
               System.EventArgs) Handles SearchToolStripMenuItem.Click
        MsgBox("Visit the Website http://snippets.example for more Info.", MsgBoxStyle.Information)
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As _
               System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("GO!Script 3.0", MsgBoxStyle.Information)
    End Sub
End Class
