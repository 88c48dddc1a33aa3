Imports dw_Theme_iPhone
Imports dw_Theme_iPhone.My

''' <summary>Form1, opened through the launcher's "Standard Images" link and closed with Exit.</summary>
Public Class StandardImagesTests
    Implements IDisposable

    ''' <summary>
    ''' The Form1 that the launcher's link opens; every test here drives it, and Dispose closes it.
    ''' </summary>
    Private ReadOnly f As Form1
    ''' <summary>
    ''' The file names that Save writes for the five slots, in slot order.
    ''' </summary>
    Private ReadOnly Names As String() = {"Wallpaper.png", "LockBackground.png", "Dock.png", "StatusBar.png", "SMSBackground.png"}

    Public Sub New()
        ' Clicking the label on the UI thread opens Form1 as a user would; the form is read
        ' afterwards.
        Run(Sub() Click(Launcher.Label1))
        f = Read(Function() MyProject.Forms.Form1)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() f.ExitToolStripMenuItem.PerformClick())
    End Sub

    Private Function Slots() As (Change As Button, NoImage As Button, Picture As PictureBox, Path As TextBox)()
        ' The index order matches Names; Wallpaper's change button is Button1, while the later
        ' slots change with the even-numbered button.
        Return {(f.Button1, f.Button2, f.PictureBox1, f.txtWallPaper), (f.Button4, f.Button3, f.PictureBox2, f.txtLockbackground),
                (f.Button6, f.Button5, f.PictureBox3, f.txtDock), (f.Button8, f.Button7, f.PictureBox4, f.txtStatusbar),
                (f.Button10, f.Button9, f.PictureBox5, f.txtSMSBackground)}
    End Function

    Private Sub AddIcon(path As String, name As String)
        ' Begin leaves the test thread free to answer the file dialog and then the name prompt;
        ' Done waits for the click to finish.
        Dim r = Begin(Sub() f.Button11.PerformClick())
        Answer(path, "Open")
        Answer(name, "OK")
        Done(r)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductAndVersionThatTheBuildGives()
        Run(Sub() f.AboutToolStripMenuItem.PerformClick())
        ' The About box is taken from the default forms on the UI thread.
        Dim about = Read(Function() MyProject.Forms.AboutBox1)
        Dim build = GetType(Form1).Assembly
        Assert.True(Read(Function() about.Visible))
        ' The product label must equal the build's AssemblyProduct attribute exactly.
        Assert.Equal(build.GetCustomAttributes(GetType(Reflection.AssemblyProductAttribute), False).Cast(Of Reflection.AssemblyProductAttribute)().Single().Product, Read(Function() about.LabelProductName.Text))
        ' Contains is used because the label puts "Version " before the version.
        Assert.Contains(build.GetName().Version.ToString(), Read(Function() about.LabelVersion.Text))
        Run(Sub() about.OKButton.PerformClick())
        Assert.False(Read(Function() about.Visible))
    End Sub

    <Fact>
    Public Sub HelpShowsTheReadme()
        Run(Sub() f.HelpToolStripMenuItem.PerformClick())
        Dim help = Read(Function() MyProject.Forms.Dialog1)
        Assert.True(Read(Function() help.Visible))
        ' The readme must mention SMSBackground.png and match the README resource in full.
        Assert.Contains("SMSBackground.png", Read(Function() help.TextBox1.Text))
        Assert.Equal(Resources.README, Read(Function() help.TextBox1.Text))
        Run(Sub() help.OK_Button.PerformClick())
        Assert.False(Read(Function() help.Visible))
    End Sub

    <Fact>
    Public Sub CreateSaveWritesTheThemeAndSavingAgainKeepsIt()
        ' Slot i gets a PNG of width 10+i and height 20, so Wallpaper is 10x20 and SMSBackground
        ' is 14x20.
        Dim chosen = Slots().Select(Function(s, i) Png(10 + i, 20)).ToArray()
        Dim icons = {Png(64, 64), Png(32, 32)}
        For i = 0 To 4
            ChooseFile(Slots()(i).Change, chosen(i))
        Next
        AddIcon(icons(0), "Mail")
        AddIcon(icons(1), "Phone")
        Dim target = NewFolder()
        For pass = 1 To 2
            ' Two passes: the second save into the same folder must leave identical files and no
            ' .bak file in any subfolder.
            ChooseFolder(f.CreateSaveToolStripMenuItem, target, closingMessage:=True)
            For i = 0 To 4
                Assert.Equal(IO.File.ReadAllBytes(chosen(i)), IO.File.ReadAllBytes(IO.Path.Combine(target, Names(i))))
            Next
            ' Icons are written as Icons\<name>.png, so the icon named Mail goes to
            ' Icons\Mail.png.
            Assert.Equal(IO.File.ReadAllBytes(icons(0)), IO.File.ReadAllBytes(IO.Path.Combine(target, "Icons", "Mail.png")))
            Assert.Equal(IO.File.ReadAllBytes(icons(1)), IO.File.ReadAllBytes(IO.Path.Combine(target, "Icons", "Phone.png")))
            Assert.Empty(IO.Directory.GetFiles(target, "*.bak", IO.SearchOption.AllDirectories))
        Next
    End Sub

    <Fact>
    Public Sub CreateSaveKeepsTheImagesItCannotReplaceAndSaysSo()
        Dim theme = NewFolder()
        IO.Directory.CreateDirectory(IO.Path.Combine(theme, "Icons"))
        ' Wallpaper, Dock and the Mail icon exist beforehand with distinct sizes, and the save
        ' must keep each.
        IO.File.Copy(Png(10, 20), IO.Path.Combine(theme, "Wallpaper.png"))
        IO.File.Copy(Png(11, 20), IO.Path.Combine(theme, "Dock.png"))
        IO.File.Copy(Png(64, 64), IO.Path.Combine(theme, "Icons", "Mail.png"))
        Dim dock = Png(12, 20)
        Dim icon = Png(32, 32)
        ' The action picks a Dock picture and a Mail icon, then deletes both sources, so neither
        ' can be copied.
        CheckSaveKeepsWhatItCannotReplace(f.CreateSaveToolStripMenuItem, theme, Sub()
                                                                                     ChooseFile(f.Button6, dock)
                                                                                     AddIcon(icon, "Mail")
                                                                                     IO.File.Delete(dock)
                                                                                     IO.File.Delete(icon)
                                                                                 End Sub)
    End Sub

    <Fact>
    Public Sub LoadReadsASavedThemeBackWhole()
        Dim theme = NewFolder()
        IO.Directory.CreateDirectory(IO.Path.Combine(theme, "Icons"))
        For i = 0 To 4
            IO.File.Copy(Png(10 + i, 20), IO.Path.Combine(theme, Names(i)))
        Next
        IO.File.Copy(Png(64, 64), IO.Path.Combine(theme, "Icons", "Mail.png"))
        IO.File.Copy(Png(32, 32), IO.Path.Combine(theme, "Icons", "Phone.png"))
        ' A snapshot of every file, subfolders included, to compare against after saving.
        Dim original = IO.Directory.GetFiles(theme, "*", IO.SearchOption.AllDirectories).ToDictionary(Function(p) p, Function(p) IO.File.ReadAllBytes(p))

        ChooseFolder(f.LoadToolStripMenuItem, theme)
        For i = 0 To 4
            ' Each path box gets the folder joined to its file name with a backslash, such as
            ' theme\Wallpaper.png.
            Assert.Equal(theme & "\" & Names(i), Read(Function() Slots()(i).Path.Text))
        Next
        Assert.Equal({"Mail", "Phone"}, Items(f.ListBox2).OrderBy(Function(n) n))
        ' The icon paths in ListBox1 line up index for index with the names in ListBox2.
        Assert.Equal(Items(f.ListBox2).Select(Function(n) theme & "\Icons\" & n & ".png"), Items(f.ListBox1))

        CheckSaveAfterLoad(f.CreateSaveToolStripMenuItem, theme, original)

        ' A cancelled folder dialog changes nothing.
        Dim r = Begin(Sub() f.LoadToolStripMenuItem.PerformClick())
        ' Cancelling the folder dialog must leave the loaded paths and the two icons as they were.
        Answer(Nothing, "Cancel")
        Done(r)
        Assert.Equal(theme & "\Dock.png", Read(Function() f.txtDock.Text))
        Assert.Equal(2, Items(f.ListBox1).Length)
    End Sub

    <Fact>
    Public Sub ChangeImageShowsTheChosenPictureAndKeepsItsPath()
        CheckChangeImage(Slots())
    End Sub

    <Fact>
    Public Sub NoImagePutsTheBuiltInPictureBackAndEmptiesThePath()
        ' The built-in pictures are in slot order; only their sizes are compared with the picture
        ' shown.
        CheckNoImage(Slots(), {Resources.Wallpaper, Resources.Lockbackground, Resources.Dock, Resources.Statusbar, Resources.SMSBackground})
    End Sub

    <Fact>
    Public Sub AddIconAddsTheNameAndThePathInStep()
        Dim icon = Png(64, 64)
        AddIcon(icon, "Mail")
        ' An empty name must add nothing, which keeps the two lists the same length.
        AddIcon(icon, "")
        Assert.Equal({icon}, Items(f.ListBox1))
        Assert.Equal({"Mail"}, Items(f.ListBox2))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedIconOrAsksForOne()
        AddIcon(Png(64, 64), "Mail")
        Dim phone = Png(32, 32)
        AddIcon(phone, "Phone")
        ' With nothing selected, Delete only shows its message and both icons stay.
        Assert.Contains("Select Item in the List.", Message(Sub() f.Button12.PerformClick()))
        Assert.Equal(2, Items(f.ListBox1).Length)
        ' Selecting Mail and deleting it removes its name and its path together.
        Run(Sub() f.ListBox2.SelectedIndex = 0)
        Run(Sub() f.Button12.PerformClick())
        Assert.Equal({phone}, Items(f.ListBox1))
        Assert.Equal({"Phone"}, Items(f.ListBox2))
    End Sub

    <Fact>
    Public Sub DonationShowsItsMessage()
        ' Contains is used because the texts of all the box's string fields come joined by bars.
        Assert.Contains("thankfull for every Donation", Message(Sub() f.DonationToolStripMenuItem.PerformClick()))
    End Sub
End Class
