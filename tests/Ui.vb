Imports System.Threading

''' <summary>
''' Starts the program the way its own Main does, on one UI thread kept for the whole run, and
''' lets the tests act on its forms and answer its dialogs as a user would.
''' </summary>
Public Module Ui
    Private Started As dw_Theme_iPhone.Form3

    ''' <summary>The sound that the player held when the launcher first showed.</summary>
    Public StartSound As Byte()

    ''' <summary>
    ''' The launcher, started on first use: not in a type initializer, which the UI thread would
    ''' wait on.
    ''' </summary>
    Public ReadOnly Property Launcher As dw_Theme_iPhone.Form3
        Get
            If Started Is Nothing Then Started = Start()
            Return Started
        End Get
    End Property

    Private Function Start() As dw_Theme_iPhone.Form3
        Dim t As New Thread(Sub() dw_Theme_iPhone.My.MyApplication.Main(New String() {}))
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Dim f As dw_Theme_iPhone.Form3 = Nothing
        Dim deadline = Date.Now.AddSeconds(60)
        ' InvokeRequired turns True once the window's creation, Load included, has ended.
        Do While f Is Nothing OrElse Not f.Visible OrElse Not f.InvokeRequired
            If Date.Now > deadline Then Throw New TimeoutException("the launcher did not show")
            Thread.Sleep(100)
            f = Application.OpenForms.OfType(Of dw_Theme_iPhone.Form3)().FirstOrDefault()
        Loop
        f.Invoke(Sub() StartSound = Bytes(dw_Theme_iPhone.Sound.Stream))
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             f.Invoke(Sub() Quit(f))
                                                             t.Join(10000)
                                                         End Sub
        Return f
    End Function

    ''' <summary>
    ''' Closes every window and ends the UI thread before the test domain unloads, without the
    ''' launcher's End, which would stop the test runner too.
    ''' </summary>
    Private Sub Quit(f As dw_Theme_iPhone.Form3)
        RemoveHandler f.Disposed, CType([Delegate].CreateDelegate(GetType(EventHandler), f, "Form3_Disposed"), EventHandler)
        Application.ExitThread()
    End Sub

    Public Function Bytes(s As IO.Stream) As Byte()
        Dim m As New IO.MemoryStream()
        s.Position = 0
        s.CopyTo(m)
        Return m.ToArray()
    End Function

    ''' <summary>Runs an action on the UI thread and waits for it.</summary>
    Public Sub Run(action As Action)
        Launcher.Invoke(action)
    End Sub

    Public Function Read(Of T)(f As Func(Of T)) As T
        Return CType(Launcher.Invoke(f), T)
    End Function

    ''' <summary>What a list box holds.</summary>
    Public Function Items(list As ListBox) As String()
        Return Read(Function() list.Items.Cast(Of Object)().Select(Function(i) CStr(i)).ToArray())
    End Function

    ''' <summary>Starts an action that opens dialogs; Done waits for it to end.</summary>
    Public Function Begin(action As Action) As IAsyncResult
        Return Launcher.BeginInvoke(action)
    End Function

    Public Sub Done(r As IAsyncResult)
        If Not r.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException("the action did not end")
        Launcher.EndInvoke(r)
    End Sub

    ''' <summary>Clicks a control as the mouse does: buttons through PerformClick, others through OnClick.</summary>
    Public Sub Click(c As Control)
        If TypeOf c Is Button Then CType(c, Button).PerformClick() Else GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks on the UI thread, then answers the open-file dialog with the path, or Cancel for Nothing.</summary>
    Public Sub ChooseFile(c As Control, path As String)
        Dim r = Begin(Sub() Click(c))
        If path Is Nothing Then Answer(Nothing, "Cancel") Else Answer(path, "Open")
        Done(r)
    End Sub

    ''' <summary>Clicks the menu item, then answers the folder dialog and the closing message box, whose texts it returns.</summary>
    Public Function ChooseFolder(item As ToolStripMenuItem, path As String, Optional closingMessage As Boolean = False) As String
        Dim r = Begin(Sub() item.PerformClick())
        AnswerFolder(path)
        Dim text As String = Nothing
        If closingMessage Then text = Acknowledge()
        Done(r)
        Return text
    End Function

    Private Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "dwThemeiPhone.Tests." & Process.GetCurrentProcess().Id)

    ''' <summary>A new empty folder under this run's temporary folder.</summary>
    Public Function NewFolder() As String
        Dim f = IO.Path.Combine(Folder, Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(f)
        Return f
    End Function

    ''' <summary>A PNG of the given size in a new folder; the size tells the pictures apart.</summary>
    Public Function Png(width As Integer, height As Integer) As String
        Dim path = IO.Path.Combine(NewFolder(), width & "x" & height & ".png")
        Using b As New Drawing.Bitmap(width, height)
            b.Save(path, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    ''' <summary>The modal window now on top, waited for.</summary>
    Public Function Dialog() As Form
        Dim deadline = Date.Now.AddSeconds(30)
        Do
            Dim d = Read(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal))
            If d IsNot Nothing Then Return d
            If Date.Now > deadline Then Throw New TimeoutException("no dialog showed")
            Thread.Sleep(100)
        Loop
    End Function

    Private Function Controls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Controls(x)))
    End Function

    ''' <summary>Types the text into the dialog's entry field (if any) and clicks the button.</summary>
    Public Sub Answer(text As String, button As String)
        Dim d = Dialog()
        Run(Sub()
                If text IsNot Nothing Then Controls(d).First(Function(c) TypeOf c Is TextBox OrElse TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = text
                Controls(d).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
            End Sub)
        Closed(d)
    End Sub

    ''' <summary>Waits until the dialog has gone, so that the next one is not taken for it.</summary>
    Private Sub Closed(d As Form)
        Dim deadline = Date.Now.AddSeconds(30)
        Do While Read(Function() d.Visible)
            If Date.Now > deadline Then Throw New TimeoutException("the dialog did not close")
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Opens the folder tree down to the path, selects it and clicks OK.</summary>
    Public Sub AnswerFolder(path As String)
        Dim d = Dialog()
        Run(Sub()
                Dim tree = Controls(d).OfType(Of TreeView)().First()
                tree.SelectedNode = FindFolder(tree.Nodes, path)
                Controls(d).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub)
        Closed(d)
    End Sub

    Private Function FindFolder(nodes As TreeNodeCollection, path As String) As TreeNode
        For Each n As TreeNode In nodes
            Dim tag = CStr(n.Tag)
            If tag = path Then Return n
            If n.Text = "Desktop" OrElse n.Text = "My Computer" OrElse path.StartsWith(tag.TrimEnd("/"c) & "/") Then
                n.Expand()
                Dim found = FindFolder(n.Nodes, path)
                If found IsNot Nothing Then Return found
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' After a Load from the theme folder: saving into that folder keeps every file as it was,
    ''' and saving into another folder copies them all.
    ''' </summary>
    Public Sub CheckSaveAfterLoad(save As ToolStripMenuItem, theme As String, original As Dictionary(Of String, Byte()))
        ChooseFolder(save, theme, closingMessage:=True)
        For Each file In original
            Assert.Equal(file.Value, IO.File.ReadAllBytes(file.Key))
        Next
        Dim copy = NewFolder()
        ChooseFolder(save, copy, closingMessage:=True)
        For Each file In original
            Assert.Equal(file.Value, IO.File.ReadAllBytes(file.Key.Replace(theme, copy)))
        Next
    End Sub

    ''' <summary>
    ''' Saving into a theme folder keeps the folder's images that it cannot replace: with no image
    ''' chosen, which it reports as created, and with chosen images that are gone before the
    ''' save (choose picks them and deletes them), which it reports as not all copied.
    ''' </summary>
    Public Sub CheckSaveKeepsWhatItCannotReplace(save As ToolStripMenuItem, theme As String, choose As Action)
        Dim original = IO.Directory.GetFiles(theme, "*", IO.SearchOption.AllDirectories).ToDictionary(Function(p) p, Function(p) IO.File.ReadAllBytes(p))
        For Each pass In {"no image", "gone"}
            If pass = "gone" Then choose()
            Dim text = ChooseFolder(save, theme, closingMessage:=True)
            If pass = "gone" Then Assert.DoesNotContain("has been created", text) Else Assert.Contains("has been created", text)
            For Each file In original
                Assert.Equal(file.Value, IO.File.ReadAllBytes(file.Key))
            Next
            Assert.Empty(IO.Directory.GetFiles(theme, "*.bak", IO.SearchOption.AllDirectories))
        Next
    End Sub

    ''' <summary>Runs an action that shows a message box, clicks its OK and returns the texts the box held.</summary>
    Public Function Message(action As Action) As String
        Dim r = Begin(action)
        Dim text = Acknowledge()
        Done(r)
        Return text
    End Function

    ''' <summary>Clicks OK on the message box now showing and returns the texts it held.</summary>
    Private Function Acknowledge() As String
        Dim d = Dialog()
        Dim text = Read(Function() String.Join("|", d.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(d)))))
        Answer(Nothing, "OK")
        Return text
    End Function

    ''' <summary>
    ''' Change Image on each slot shows the chosen picture and keeps its path; a cancelled dialog
    ''' then changes neither.
    ''' </summary>
    Public Sub CheckChangeImage(slots As (Change As Button, NoImage As Button, Picture As PictureBox, Path As TextBox)())
        For i = 0 To slots.Length - 1
            Dim slot = slots(i)
            Dim chosen = Png(10 + i, 30)
            ChooseFile(slot.Change, chosen)
            Assert.Equal(New Drawing.Size(10 + i, 30), Read(Function() slot.Picture.Image.Size))
            Assert.Equal(chosen, Read(Function() slot.Path.Text))
            ChooseFile(slot.Change, Nothing)
            Assert.Equal(New Drawing.Size(10 + i, 30), Read(Function() slot.Picture.Image.Size))
            Assert.Equal(chosen, Read(Function() slot.Path.Text))
        Next
    End Sub

    ''' <summary>no Image on each slot, after a chosen picture, shows the built-in one and empties the path.</summary>
    Public Sub CheckNoImage(slots As (Change As Button, NoImage As Button, Picture As PictureBox, Path As TextBox)(), builtIn As Drawing.Image())
        For i = 0 To slots.Length - 1
            Dim slot = slots(i)
            ChooseFile(slot.Change, Png(10 + i, 30))
            Run(Sub() slot.NoImage.PerformClick())
            Assert.Equal(builtIn(i).Size, Read(Function() slot.Picture.Image.Size))
            Assert.Equal("", Read(Function() slot.Path.Text))
        Next
    End Sub
End Module
