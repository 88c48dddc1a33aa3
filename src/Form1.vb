' Builds an image theme folder from five fixed-name PNG slots and a list of app icons, each
' previewed in a picture box. Each slot's chosen file path is kept in the text box beside it. An
' empty text box means the built-in resource image is shown, and Save then leaves the folder's
' file as it is. ListBox1 holds icon source paths and ListBox2 the matching names, paired by
' index; every handler that adds, clears or removes entries touches both lists together. The Load
' menu fills the slots and lists from a folder, and the Create/Save menu copies them back under
' fixed names, using a .bak rename per file.
Imports System.Media

Public Class Form1

    ''' <summary>
    ''' Startup folder, given a trailing backslash in Form1_Load. LoadToolStripMenuItem_Click
    ''' declares its own local strPath, so it does not read this field.
    ''' </summary>
    Dim strPath = Application.StartupPath

    ''' <summary>
    ''' ExitToolStripMenuItem_Click calls Dispose(), which raises this event, so leaving through the
    ''' Exit menu makes Form3 visible.
    ''' </summary>
    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form3.Visible = True
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Sound.Dispose()
        ' The wallpaper slot starts on the built-in image, matching its empty path box.
        PictureBox1.Image = My.Resources.Wallpaper
        ' Mid(s, Len(s), 1) is the last character. "C:\Apps" becomes "C:\Apps\", and a root such
        ' as "C:\" stays unchanged, so file names can be appended directly.
        If Mid(strPath, Len(strPath), 1) <> "\" Then
            strPath = strPath & "\"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OFD.Title = "Open a PNG 320*480"
        ' Clearing FileName means a cancelled dialog leaves it "", and File.Exists("") is False,
        ' so the handler exits and leaves the slot untouched. The size in the title is only shown;
        ' no size is checked.
        OFD.FileName = ""
        OFD.Filter = "Only PNG (*.png)|*.png"
        Call OFD.ShowDialog()
        If IO.File.Exists(OFD.FileName) = False Then Exit Sub
        Call PictureBox1.Load(OFD.FileName)
        txtWallPaper.Text = OFD.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The empty path tells Save to keep the folder's Wallpaper.png and not to count the slot
        ' as failed.
        PictureBox1.Image = My.Resources.Wallpaper
        txtWallPaper.Text = ""
    End Sub

    ''' <summary>
    ''' Same steps as Button1, for PictureBox2 and txtLockbackground.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OFD.Title = "Open a PNG 320*480"
        OFD.FileName = ""
        OFD.Filter = "Only PNG (*.png)|*.png"
        Call OFD.ShowDialog()
        If IO.File.Exists(OFD.FileName) = False Then Exit Sub
        Call PictureBox2.Load(OFD.FileName)
        txtLockbackground.Text = OFD.FileName
    End Sub

    ''' <summary>
    ''' Same steps as Button1, for PictureBox3 and txtDock.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        OFD.Title = "Open a PNG 320*92"
        OFD.FileName = ""
        OFD.Filter = "Only PNG (*.png)|*.png"
        Call OFD.ShowDialog()
        If IO.File.Exists(OFD.FileName) = False Then Exit Sub
        Call PictureBox3.Load(OFD.FileName)
        txtDock.Text = OFD.FileName
    End Sub

    ''' <summary>
    ''' Same steps as Button1, for PictureBox4 and txtStatusbar.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        OFD.Title = "Open a PNG 320*92"
        OFD.FileName = ""
        OFD.Filter = "Only PNG (*.png)|*.png"
        Call OFD.ShowDialog()
        If IO.File.Exists(OFD.FileName) = False Then Exit Sub
        Call PictureBox4.Load(OFD.FileName)
        txtStatusbar.Text = OFD.FileName
    End Sub

    ''' <summary>
    ''' Same steps as Button1, for PictureBox5 and txtSMSBackground.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        OFD.Title = "Open a PNG 320*480"
        OFD.FileName = ""
        OFD.Filter = "Only PNG (*.png)|*.png"
        Call OFD.ShowDialog()
        If IO.File.Exists(OFD.FileName) = False Then Exit Sub
        Call PictureBox5.Load(OFD.FileName)
        txtSMSBackground.Text = OFD.FileName
    End Sub


    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        On Error Resume Next
        Sound.Stop()
        ' Cleared so that cancelling the dialog leaves "" and the next line exits before anything
        ' is changed.
        FBD.SelectedPath = ""
        FBD.ShowDialog()
        If FBD.SelectedPath = "" Then Exit Sub
        Sound.Stream = My.Resources.whip2()
        Sound.Play()
        ' Both lists are cleared together so that the pairing by index starts fresh. Slots whose
        ' file is missing below keep their previous picture and path.
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Dim strPath = FBD.SelectedPath
        If Mid(strPath, Len(strPath), 1) <> "\" Then
            strPath = strPath & "\"
        End If
        ' The progress values only mark steps. They are set back to 0 at the end.
        pb.Value = 10
        If IO.File.Exists(strPath & "Wallpaper.png") = True Then
            Call PictureBox1.Load(strPath & "Wallpaper.png")
            txtWallPaper.Text = strPath & "Wallpaper.png"
        End If
        pb.Value = 20
        If IO.File.Exists(strPath & "LockBackground.png") = True Then
            Call PictureBox2.Load(strPath & "LockBackground.png")
            txtLockbackground.Text = strPath & "LockBackground.png"
        End If
        pb.Value = 40
        If IO.File.Exists(strPath & "SMSBackground.png") = True Then
            Call PictureBox5.Load(strPath & "SMSBackground.png")
            txtSMSBackground.Text = strPath & "SMSBackground.png"
        End If
        pb.Value = 60
        If IO.File.Exists(strPath & "StatusBar.png") = True Then
            Call PictureBox4.Load(strPath & "StatusBar.png")
            txtStatusbar.Text = strPath & "StatusBar.png"
        End If
        pb.Value = 80
        If IO.File.Exists(strPath & "Dock.png") = True Then
            Call PictureBox3.Load(strPath & "Dock.png")
            txtDock.Text = strPath & "Dock.png"
        End If
        pb.Value = 100
        If IO.Directory.Exists(strPath & "Icons") = True Then
            ' GetFiles lists every file in the folder; the .png test below picks the icons.
            Dim files As String() = IO.Directory.GetFiles(strPath & "Icons")
            Dim intcounter As Integer
            Dim rest As String
            For intcounter = 0 To files.Length - 1
                ' Named as Save names it, whichever separator GetFiles joined the name with.
                files(intcounter) = strPath & "Icons\" & IO.Path.GetFileName(files(intcounter))
                rest = files(intcounter)
                ' The match is case-insensitive and may sit anywhere in the name, so "Mail.PNG"
                ' and also "a.png.old" pass.
                If InStr(rest, ".png", CompareMethod.Text) > 0 Then
                    ListBox1.Items.Add(files(intcounter))
                    ' Each pass cuts through the next backslash. For example,
                    ' "D:\T\Icons\Mail.png" becomes "T\Icons\Mail.png", then "Icons\Mail.png",
                    ' then "Mail.png". With no backslash left, the text before ".png", "Mail", is
                    ' added. The rebuilt path always contains "Icons\", so each ListBox1 entry
                    ' gets its name.
                    Do Until InStr(rest, "\", CompareMethod.Text) = 0
                        rest = Mid(rest, InStr(rest, "\", CompareMethod.Text) + 1)
                        If InStr(rest, "\", CompareMethod.Text) = 0 Then
                            ListBox2.Items.Add(Mid(rest, 1, InStr(rest, ".png", CompareMethod.Text) - 1))
                            Exit Do
                        End If
                    Loop
                End If
            Next
        End If
        pb.Value = 0
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Raises Disposed, which shows Form3.
        Dispose()
    End Sub

    Private Sub DonationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DonationToolStripMenuItem.Click
        ' Shows a fixed thank-you text in German and English.
        MsgBox("Wir bedanken uns für JEDE Spende und hoffen unsere Programme sind weiterhin so beliebt zum Download" & vbNewLine & _
               "Wie are thankfull for every Donation and hope our Programs stay loved and downloaded" & vbNewLine & _
               "BLZ: 00000000 Konto: 0000000 KontoInhaber: Max Mustermann Bank: Musterbank")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub


    Private Sub CreateSaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateSaveToolStripMenuItem.Click
        ' Any failing step is skipped and the next one runs. A chosen image that could not be
        ' copied sets failed, and the closing message then says so.
        On Error Resume Next
        Sound.Stop()
        FBD.SelectedPath = ""
        FBD.ShowDialog()
        If FBD.SelectedPath = "" Then Exit Sub
        Sound.Stream = My.Resources.whip2()
        Sound.Play()

        ' Target folder. It gets a trailing backslash below before any file names are appended.
        Dim Pfad = FBD.SelectedPath
        Dim failed As Boolean

        If Mid(Pfad, Len(Pfad), 1) <> "\" Then
            Pfad = Pfad & "\"
        End If

        ' CreateDirectory does nothing for a folder that already exists. Icons must exist before
        ' the icon copies further down.
        IO.Directory.CreateDirectory(Pfad & "Icons")
        IO.Directory.CreateDirectory(Pfad & "Orig")

        pb.Value = 10
        ' The existing file is renamed to .bak first, so that copying the chosen image does not
        ' collide with it. Each image below follows the same three steps. With On Error Resume
        ' Next, a missing target only makes this Move fail, and the next line runs anyway. The
        ' .bak is deleted only once the copy is in place; else it is moved back, so a slot with
        ' no image, or whose copy fails, keeps the folder's file.
        IO.File.Move(Pfad & "Wallpaper.png", Pfad & "Wallpaper.png.bak")
        ' When the slot's path is already this folder's file, as after loading from the same
        ' folder, copying it onto itself is skipped and the .bak is renamed back.
        If txtWallPaper.Text <> Pfad & "Wallpaper.png" Then
            IO.File.Copy(txtWallPaper.Text, Pfad & "Wallpaper.png")
            ' In a one-line If, every statement after Else, including the failed update, runs only
            ' when the copy left no file. An empty path adds nothing to failed.
            If IO.File.Exists(Pfad & "Wallpaper.png") Then IO.File.Delete(Pfad & "Wallpaper.png.bak") Else IO.File.Move(Pfad & "Wallpaper.png.bak", Pfad & "Wallpaper.png") : failed = failed Or txtWallPaper.Text <> ""
        Else
            IO.File.Move(Pfad & "Wallpaper.png.bak", Pfad & "Wallpaper.png")
        End If
        pb.Value = 20
        IO.File.Move(Pfad & "LockBackground.png", Pfad & "LockBackground.png.bak")
        If txtLockbackground.Text <> Pfad & "LockBackground.png" Then
            IO.File.Copy(txtLockbackground.Text, Pfad & "LockBackground.png")
            If IO.File.Exists(Pfad & "LockBackground.png") Then IO.File.Delete(Pfad & "LockBackground.png.bak") Else IO.File.Move(Pfad & "LockBackground.png.bak", Pfad & "LockBackground.png") : failed = failed Or txtLockbackground.Text <> ""
        Else
            IO.File.Move(Pfad & "LockBackground.png.bak", Pfad & "LockBackground.png")
        End If
        pb.Value = 30
        IO.File.Move(Pfad & "SMSBackground.png", Pfad & "SMSBackground.png.bak")
        ' Same test as above, with the operands swapped.
        If Pfad & "SMSBackground.png" <> txtSMSBackground.Text Then
            IO.File.Copy(txtSMSBackground.Text, Pfad & "SMSBackground.png")
            If IO.File.Exists(Pfad & "SMSBackground.png") Then IO.File.Delete(Pfad & "SMSBackground.png.bak") Else IO.File.Move(Pfad & "SMSBackground.png.bak", Pfad & "SMSBackground.png") : failed = failed Or txtSMSBackground.Text <> ""
        Else
            IO.File.Move(Pfad & "SMSBackground.png.bak", Pfad & "SMSBackground.png")
        End If
        pb.Value = 50
        IO.File.Move(Pfad & "Dock.png", Pfad & "Dock.png.bak")
        If Pfad & "Dock.png" <> txtDock.Text Then
            IO.File.Copy(txtDock.Text, Pfad & "Dock.png")
            If IO.File.Exists(Pfad & "Dock.png") Then IO.File.Delete(Pfad & "Dock.png.bak") Else IO.File.Move(Pfad & "Dock.png.bak", Pfad & "Dock.png") : failed = failed Or txtDock.Text <> ""
        Else
            IO.File.Move(Pfad & "Dock.png.bak", Pfad & "Dock.png")
        End If
        pb.Value = 60
        IO.File.Move(Pfad & "StatusBar.png", Pfad & "StatusBar.png.bak")
        If Pfad & "StatusBar.png" <> txtStatusbar.Text Then
            IO.File.Copy(txtStatusbar.Text, Pfad & "StatusBar.png")
            If IO.File.Exists(Pfad & "StatusBar.png") Then IO.File.Delete(Pfad & "StatusBar.png.bak") Else IO.File.Move(Pfad & "StatusBar.png.bak", Pfad & "StatusBar.png") : failed = failed Or txtStatusbar.Text <> ""
        Else
            IO.File.Move(Pfad & "StatusBar.png.bak", Pfad & "StatusBar.png")
        End If
        pb.Value = 70
        Dim y As Integer
        ' Runs over ListBox1's count and indexes ListBox2 alike, so it relies on both lists having
        ' the same length.
        For y = 0 To ListBox1.Items.Count - 1
            ' The target is the name plus ".png"; for example, "Mail" gives Icons\Mail.png.
            IO.File.Move(Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png", Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png" & ".bak")
            ' StrComp with Text ignores case, so an entry loaded from this folder as
            ' "...\mail.PNG" still counts as the target.
            If StrComp(ListBox1.Items(y), Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png", CompareMethod.Text) <> 0 Then
                IO.File.Copy(ListBox1.Items(y), Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png")
                ' Here any copy that left no file sets failed. If two entries share a name, each
                ' overwrites the file in turn, and the later index's image remains.
                If IO.File.Exists(Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png") Then IO.File.Delete(Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png" & ".bak") Else IO.File.Move(Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png" & ".bak", Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png") : failed = True
            Else
                ' In this branch ListBox1.Items(y) names the target file, case aside, so the backup
                ' returns to its own name.
                IO.File.Move(Pfad & "Icons\" & ListBox2.Items.Item(y) & ".png" & ".bak", ListBox1.Items(y))
            End If
        Next
        pb.Value = 100
        ' failed is set only by a slot with a non-empty path or by an icon whose copy left no
        ' file.
        If failed Then MsgBox("Not every image could be copied to '" & Pfad & "'", MsgBoxStyle.Exclamation) Else MsgBox("Your Theme has been created to '" & Pfad & "'", MsgBoxStyle.Information)
        pb.Value = 0
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        OFD.Title = "Open a PNG 64 * 64"
        OFD.FileName = ""
        OFD.Filter = "Only PNG (*.png)|*.png"
        Call OFD.ShowDialog()
        If IO.File.Exists(OFD.FileName) = False Then Exit Sub
        ' InputBox returns "" on Cancel or on an empty entry, and then nothing is added. On Save
        ' the name becomes the file name Icons\<name>.png.
        Dim meinName As String = InputBox("Enter APP name for Icon.", "APP Screen Name")
        If meinName <> "" Then
            ' Both lists are added to together, so the path and its name share an index.
            Call ListBox2.Items.Add(meinName)
            Call ListBox1.Items.Add(OFD.FileName)
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' With nothing selected, SelectedItem is Nothing, which VB's = treats as equal to "" here.
        If ListBox2.SelectedItem = "" Then MsgBox("Select Item in the List.")
        If ListBox2.SelectedItem = "" Then Exit Sub
        ' ListBox1 is trimmed first, while ListBox2.SelectedIndex still points at the entry.
        ' Removing the selected ListBox2 item first would change that index before ListBox1 is
        ' trimmed.
        Call ListBox1.Items.RemoveAt(ListBox2.SelectedIndex)
        Call ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dialog1.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Like Button2: built-in image, and an empty path so Save keeps the folder's file.
        PictureBox2.Image = My.Resources.Lockbackground
        txtLockbackground.Text = ""
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PictureBox3.Image = My.Resources.Dock
        txtDock.Text = ""
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        PictureBox4.Image = My.Resources.Statusbar
        txtStatusbar.Text = ""
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PictureBox5.Image = My.Resources.SMSBackground
        txtSMSBackground.Text = ""
    End Sub
End Class
