Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens Snippet editors as the program does and answers the boxes that they open, the way a
''' user would.
''' </summary>
Friend Module Driver
    ''' <summary>A new folder for each run, for the snippets that the tests write.</summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "snippet-tests-" & _
        Guid.NewGuid().ToString("N"))
    ''' <summary>The snippets folder beside the running program.</summary>
    Public ReadOnly Snippets As String = Path.Combine(Application.StartupPath, "snippets")

    Public Function Editor() As goscript.Snippet
        Directory.CreateDirectory(Snippets)
        Dim form As New goscript.Snippet
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' A path in the test folder, with no copy of its name left in the snippets folder by an
    ''' earlier run.
    ''' </summary>
    Public Function Target(ByVal name As String) As String
        Directory.CreateDirectory(Folder)
        File.Delete(Path.Combine(Snippets, name))
        Return Path.Combine(Folder, name)
    End Function

    ''' <summary>
    ''' Runs act while a timer answers the topmost modal box, in turn, with the next reply: a
    ''' DialogResult for a message box, a path for a file dialog (Nothing cancels it). A box with
    ''' no reply left is cancelled. Returns what each box showed: a message box's text, a file
    ''' dialog's prefilled name.
    ''' </summary>
    Public Function Answer(ByVal act As Action, ByVal ParamArray replies() As Object) As List(Of String)
        Dim seen As New List(Of String)
        Dim left As New Queue(Of Object)(replies)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, _
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault( _
                    Function(f) f.Modal AndAlso f.Visible)
                If box Is Nothing Then Return
                Dim reply As Object = If(left.Count > 0, left.Dequeue(), Nothing)
                Dim buttons = box.Controls.OfType(Of Button)()
                If box.GetType().Name = "MessageBoxForm" Then
                    seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic _
                        Or BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = If(TypeOf reply Is DialogResult, reply, DialogResult.Cancel)
                Else
                    seen.Add(box.ActiveControl.Text)
                    Dim button = buttons.First(Function(b) b.Text = "Cancel")
                    If TypeOf reply Is String Then
                        box.ActiveControl.Text = CStr(reply)
                        button = buttons.First(Function(b) b.Text = "Save" OrElse b.Text = "Open")
                    End If
                    ' Clicked once this tick is over, so that a box which the click opens is answered too.
                    box.BeginInvoke(New MethodInvoker(AddressOf button.PerformClick))
                End If
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Closes the editor, answering No if it asks to save.</summary>
    Public Sub Done(ByVal form As goscript.Snippet)
        If Not form.IsDisposed Then Answer(AddressOf form.Close, DialogResult.No)
    End Sub
End Module
