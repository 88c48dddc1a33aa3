Imports dw_Theme_iPhone
Imports dw_Theme_iPhone.My

''' <summary>Form2, opened directly (the launcher's link shows only the demo notice) and closed with Exit.</summary>
Public Class BundlesImagesTests
    Implements IDisposable

    ''' <summary>
    ''' The one Form2 that every test in this class drives; the constructor reads and shows it, and
    ''' Dispose closes it.
    ''' </summary>
    Private ReadOnly f As Form2
    ''' <summary>
    ''' File names for slots 4 to 7, which Targets indexes by slot minus 4.
    ''' </summary>
    Private ReadOnly Names As String() = {"ring.png", "mute.png", "silent.png", "speaker.png"}

    Public Sub New()
        ' Read makes the form on the launcher's UI thread, not on the test thread.
        f = Read(Function() MyProject.Forms.Form2)
        Run(Sub() f.Show())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() f.ExitToolStripMenuItem.PerformClick())
    End Sub

    ''' <summary>Wi-Fi 1 to 4, then ring, mute, silent and speaker.</summary>
    Private Function Slots() As (Change As Button, NoImage As Button, Picture As PictureBox, Path As TextBox)()
        ' The array index is the slot number that Targets and the image arrays use.
        Return {(f.Button1, f.Button2, f.PictureBox1, f.txtWIFI1), (f.butwifi2, f.Button3, f.PictureBox2, f.txtWIFI2),
                (f.butwifi3, f.Button5, f.PictureBox3, f.txtWIFI3), (f.butwifi4, f.Button7, f.PictureBox4, f.txtWIFI4),
                (f.butring, f.Button9, f.PictureBox5, f.txtRing), (f.butmute, f.Button11, f.PictureBox6, f.txtMute),
                (f.butsilent, f.Button13, f.PictureBox7, f.txtSilent), (f.buttspeaker, f.Button15, f.PictureBox8, f.txtSpeaker)}
    End Function

    ''' <summary>Add Image with the given number, or the one the prompt suggests, which it returns.</summary>
    Private Function AddImage(path As String, Optional number As String = Nothing) As String
        ' Begin does not wait, since the click opens modal dialogs that the test thread answers:
        ' the file dialog, then the number prompt.
        Dim r = Begin(Sub() f.Button18.PerformClick())
        Answer(path, "Open")
        Dim d = Dialog()
        ' The prompt's single text box is read before anything is typed, so this is the number the
        ' form suggests.
        Dim suggested = Read(Function() d.Controls.OfType(Of TextBox)().Single().Text)
        ' With number Nothing, Answer types nothing and the suggested number is kept.
        Answer(number, "OK")
        Done(r)
        Return suggested
    End Function

    ''' <summary>Where Save writes each slot's file (Wi-Fi image N+1 goes to Default_N and FSO_N).</summary>
    Private Function Targets(slot As Integer) As String()
        ' For example, slot 2 (Wi-Fi 3) gives Default_2_AirPort.png and FSO_2_AirPort.png, while
        ' slot 5 gives Names(1), mute.png.
        If slot < 4 Then Return {"Default_" & slot & "_AirPort.png", "FSO_" & slot & "_AirPort.png"}
        Return {Names(slot - 4)}
    End Function

    <Fact>
    Public Sub CreateSaveWritesEachImageWhereItBelongsAndSavingAgainKeepsIt()
        ' Width 10 plus the slot index makes each file's bytes differ: slot 0 gets 10x20 and slot
        ' 7 gets 17x20.
        Dim chosen = Slots().Select(Function(s, i) Png(10 + i, 20)).ToArray()
        Dim batteries = {Png(264, 129), Png(200, 100)}
        For i = 0 To 7
            ChooseFile(Slots()(i).Change, chosen(i))
        Next
        AddImage(batteries(0))
        AddImage(batteries(1))
        Dim target = NewFolder()
        Dim springboard = IO.Path.Combine(target, "Bundles", "com.apple.springboard")
        ' The second save, into the same folder, must leave the same bytes and no .bak file.
        For pass = 1 To 2
            ChooseFolder(f.CreateSaveToolStripMenuItem, target, closingMessage:=True)
            For i = 0 To 7
                For Each name In Targets(i)
                    Assert.Equal(IO.File.ReadAllBytes(chosen(i)), IO.File.ReadAllBytes(IO.Path.Combine(springboard, name)))
                Next
            Next
            ' Battery images take the numbers they were added with, so the first becomes
            ' BatteryBG_1.png.
            Assert.Equal(IO.File.ReadAllBytes(batteries(0)), IO.File.ReadAllBytes(IO.Path.Combine(springboard, "BatteryBG_1.png")))
            Assert.Equal(IO.File.ReadAllBytes(batteries(1)), IO.File.ReadAllBytes(IO.Path.Combine(springboard, "BatteryBG_2.png")))
            Assert.Empty(IO.Directory.GetFiles(springboard, "*.bak"))
        Next
    End Sub

    <Fact>
    Public Sub CreateSaveKeepsTheImagesItCannotReplaceAndSaysSo()
        Dim theme = NewFolder()
        Dim springboard = IO.Path.Combine(theme, "Bundles", "com.apple.springboard")
        IO.Directory.CreateDirectory(springboard)
        ' The folder starts with the Wi-Fi 1, ring, mute and first battery files, all one 10x20
        ' picture.
        For Each name In Targets(0).Concat({"ring.png", "mute.png", "BatteryBG_1.png"})
            IO.File.Copy(Png(10, 20), IO.Path.Combine(springboard, name))
        Next
        Dim mute = Png(12, 20)
        Dim battery = Png(264, 129)
        ' The action picks mute and battery pictures and deletes their sources, so the save cannot
        ' copy them.
        CheckSaveKeepsWhatItCannotReplace(f.CreateSaveToolStripMenuItem, theme, Sub()
                                                                                     ChooseFile(f.butmute, mute)
                                                                                     AddImage(battery)
                                                                                     IO.File.Delete(mute)
                                                                                     IO.File.Delete(battery)
                                                                                 End Sub)
    End Sub

    <Fact>
    Public Sub LoadReadsASavedThemeBackWhole()
        Dim theme = NewFolder()
        Dim springboard = IO.Path.Combine(theme, "Bundles", "com.apple.springboard")
        IO.Directory.CreateDirectory(springboard)
        For i = 0 To 7
            ' Ui.Png is qualified because the local png hides the module function of the same
            ' name.
            Dim png = Ui.Png(10 + i, 20)
            For Each name In Targets(i)
                IO.File.Copy(png, IO.Path.Combine(springboard, name))
            Next
        Next
        IO.File.Copy(Png(264, 129), IO.Path.Combine(springboard, "BatteryBG_1.png"))
        ' Numbers 1 and 3 with no 2 check that Load takes battery names as the files give them.
        IO.File.Copy(Png(200, 100), IO.Path.Combine(springboard, "BatteryBG_3.png"))
        Dim original = IO.Directory.GetFiles(springboard).ToDictionary(Function(p) p, Function(p) IO.File.ReadAllBytes(p))

        ChooseFolder(f.LoadToolStripMenuItem, theme)
        For i = 0 To 7
            ' Each path box gets the slot's first target, so the Wi-Fi boxes show Default_N, not
            ' FSO_N.
            Assert.Equal(theme & "\Bundles\com.apple.springboard\" & Targets(i)(0), Read(Function() Slots()(i).Path.Text))
        Next
        ' The names are sorted before comparing, so the order in which Load finds the files does
        ' not matter.
        Assert.Equal({"BatteryBG_1", "BatteryBG_3"}, Items(f.ListBox2).OrderBy(Function(n) n))
        ' The paths in ListBox1 must line up index for index with the names in ListBox2.
        Assert.Equal(Items(f.ListBox2).Select(Function(n) theme & "\Bundles\com.apple.springboard\" & n & ".png"), Items(f.ListBox1))

        CheckSaveAfterLoad(f.CreateSaveToolStripMenuItem, theme, original)
    End Sub

    <Fact>
    Public Sub ChangeImageShowsTheChosenPictureAndKeepsItsPath()
        CheckChangeImage(Slots())
    End Sub

    <Fact>
    Public Sub NoImagePutsTheBuiltInPictureBackAndEmptiesThePath()
        ' The built-in pictures are listed in slot order, so Wi-Fi 1 is compared by size with
        ' WIFI4.
        CheckNoImage(Slots(), {Resources.WIFI4, Resources.WIFI1, Resources.WIFI2, Resources.WIFI3, Resources.Ring, Resources.Mute, Resources.Silent, Resources.Speaker})
    End Sub

    <Fact>
    Public Sub AddImageAddsThePathAndTheNumberedNameSuggestingTheCount()
        Dim first = Png(264, 129)
        Dim second = Png(200, 100)
        ' With none listed the prompt suggests 1, and with one listed it suggests 2.
        Assert.Equal("1", AddImage(first))
        Assert.Equal("2", AddImage(second))
        Assert.Equal({first, second}, Items(f.ListBox1))
        Assert.Equal({"BatteryBG_1", "BatteryBG_2"}, Items(f.ListBox2))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedImageOrAsksForOne()
        AddImage(Png(264, 129))
        Dim second = Png(200, 100)
        AddImage(second)
        ' With no entry selected, Delete only shows its message and both lists keep their two
        ' entries.
        Assert.Contains("Select Item in the List.", Message(Sub() f.Button17.PerformClick()))
        Assert.Equal(2, Items(f.ListBox1).Length)
        ' The selected entry goes, not an earlier one of the same name.
        AddImage(Png(100, 50), "1")
        ' The third entry, numbered 1 by hand, is a second BatteryBG_1 at index 2; deleting it
        ' must keep the earlier one.
        Run(Sub() f.ListBox2.SelectedIndex = 2)
        Run(Sub() f.Button17.PerformClick())
        Assert.Equal({"BatteryBG_1", "BatteryBG_2"}, Items(f.ListBox2))
        Assert.Equal(second, Items(f.ListBox1)(1))
        Run(Sub() f.ListBox2.SelectedIndex = 0)
        Run(Sub() f.Button17.PerformClick())
        Assert.Equal({second}, Items(f.ListBox1))
        Assert.Equal({"BatteryBG_2"}, Items(f.ListBox2))
    End Sub

    <Fact>
    Public Sub DonationShowsItsMessage()
        Assert.Contains("thankfull for every Donation", Message(Sub() f.DonationToolStripMenuItem.PerformClick()))
    End Sub
End Class
