' Lets the user pick replacement PNG images for eight fixed status slots and for any number of
' numbered battery images, previews them, and writes them into a Bundles\com.apple.springboard
' folder under a chosen directory, or reads such a folder back. Each fixed slot pairs a picker
' button, a PictureBox and a text box whose text is the source path. The save handler reads only
' those text boxes, so a picker must set the preview and the path together. Battery images live in
' two parallel list boxes: ListBox1 holds source paths and ListBox2 holds target base names at the
' same index, so every add or remove touches both. Load fills the same controls that Save reads,
' so the two handlers work as a round trip.
Imports System.IO
Imports System.Media
Public Class Form2
    ''' <summary>
    ''' Startup folder, given a trailing backslash in Form2_Load; it is declared without a type, so
    ''' it is an Object holding that string.
    ''' </summary>
    Dim strPath = Application.StartupPath

    Private Sub Form2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Disposing this form, as the Exit item does, brings Form3 back into view.
        Form3.Visible = True
    End Sub

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Appends the separator only when the last character is not already one, so a bare file
        ' name can be joined on directly.
        If Mid(strPath, Len(strPath), 1) <> "\" Then
            strPath = strPath & "\"
        End If
        ' Disposes Sound when the form loads; the create and load handlers later set its Stream
        ' and call Play on the same object.
        Sound.Dispose()
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        With OFD
            .Title = "Open a PNG 64 * 64"
            ' Clearing FileName first means a cancelled dialog leaves it empty, and the
            ' File.Exists check then exits with both lists untouched.
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            ListBox1.Items.Add(.FileName)
            ' The prompt's default is ListBox1's count after the add, so the third image picked
            ' offers 3. Whatever is typed, or an empty string if the box is cancelled, is appended
            ' to BatteryBG_ and becomes the target base name at the same index as the path just
            ' added.
            ListBox2.Items.Add("BatteryBG_" & InputBox("Enter the Number of Image (1-17)", "Images Battery", ListBox1.Items.Count))

            Exit Sub
        End With
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        With OFD
            ' Same picking pattern as the battery button; the title names a size, but the image is
            ' loaded whatever its dimensions.
            .Title = "Open a PNG 320*480"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox1.Load(.FileName)
            ' txtWIFI1 holds the path that Save copies into both Default_0_AirPort.png and
            ' FSO_0_AirPort.png.
            txtWIFI1.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub butwifi2_Click(sender As System.Object, e As System.EventArgs) Handles butwifi2.Click
        With OFD
            .Title = "Open a PNG 320*480"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox2.Load(.FileName)
            ' txtWIFI2 feeds Default_1 and FSO_1 on save.
            txtWIFI2.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub butwifi3_Click(sender As System.Object, e As System.EventArgs) Handles butwifi3.Click
        With OFD
            .Title = "Open a PNG 320*92"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox3.Load(.FileName)
            ' txtWIFI3 feeds Default_2 and FSO_2 on save.
            txtWIFI3.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub butwifi4_Click(sender As System.Object, e As System.EventArgs) Handles butwifi4.Click
        With OFD
            .Title = "Open a PNG 320*92"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox4.Load(.FileName)
            ' txtWIFI4 feeds Default_3 and FSO_3 on save.
            txtWIFI4.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub butring_Click(sender As System.Object, e As System.EventArgs) Handles butring.Click
        With OFD
            .Title = "Open a PNG 320*92"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox5.Load(.FileName)
            ' Save copies this path to ring.png.
            txtRing.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub butmute_Click(sender As System.Object, e As System.EventArgs) Handles butmute.Click
        With OFD
            .Title = "Open a PNG 320*92"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox6.Load(.FileName)
            ' Save copies this path to mute.png.
            txtMute.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub butsilent_Click(sender As System.Object, e As System.EventArgs) Handles butsilent.Click
        With OFD
            .Title = "Open a PNG 320*92"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox7.Load(.FileName)
            ' Save copies this path to silent.png.
            txtSilent.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub buttspeaker_Click(sender As System.Object, e As System.EventArgs) Handles buttspeaker.Click
        With OFD
            .Title = "Open a PNG 320*92"
            .FileName = ""
            .Filter = "Only PNG (*.png)|*.png"
            .ShowDialog()
            If Not File.Exists(.FileName) Then Exit Sub
            PictureBox8.Load(.FileName)
            ' Save copies this path to speaker.png.
            txtSpeaker.Text = .FileName
            Exit Sub
        End With
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        ' SelectedItem is Nothing when no row is chosen, and Nothing compares equal to an empty
        ' string here, so the message shows and the next line exits.
        If ListBox2.SelectedItem = "" Then MsgBox("Select Item in the List.")
        If ListBox2.SelectedItem = "" Then Exit Sub
        ' ListBox1 is trimmed first, while ListBox2.SelectedIndex still points at the chosen row;
        ' removing from ListBox2 first would clear that selection before ListBox1 used it. Only a
        ' selection in ListBox2 counts.
        ListBox1.Items.RemoveAt(ListBox2.SelectedIndex)
        ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
    End Sub

    Private Sub CreateSaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CreateSaveToolStripMenuItem.Click
        Dim fPath As String
        Dim failed As Boolean
        ' From here on, a failing statement is skipped and execution goes on with the next one, so
        ' missing files, failed copies and failed moves surface only through failed.
        On Error Resume Next
        Sound.Stop()
        With FBD
            ' Reset so that a cancelled dialog yields an empty path and the handler stops before
            ' touching any file.
            .SelectedPath = ""
            .ShowDialog()
            If .SelectedPath = "" Then Exit Sub

            Sound.Stream = My.Resources.whip2
            Sound.Play()
            fPath = .SelectedPath
            ' Example: C:\Themes becomes C:\Themes\, so the joins below give
            ' C:\Themes\Bundles\com.apple.springboard\ring.png.
            If Mid(fPath, Len(fPath), 1) <> "\" Then fPath = fPath & "\"
            'Bundles
            Directory.CreateDirectory(fPath & "Bundles")
            'com.apple.springboard
            Directory.CreateDirectory(fPath & "Bundles\com.apple.springboard")

            'Create Theme


            'WIFI 1 2 3 4
            PB.Value = 5
            ' Each slot follows the same order. The current file is renamed to .bak. The new file
            ' is copied in only when the chosen path differs from the target, and the .bak is
            ' deleted once the copy is in place. Otherwise the .bak is moved back, and a chosen
            ' image that could not be copied sets failed for the closing message. After a Load,
            ' the text box holds the target path itself. The rename makes that path vanish, so
            ' the copy is skipped and the original is restored.
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png.bak")
            ' Example with txtWIFI1 empty: the paths differ, File.Copy of an empty path fails and
            ' is skipped, and the target is still missing. Then failed Or ("" <> "") stays False,
            ' so the earlier image comes back from .bak and no failure is reported. With a real
            ' source path the copy lands and the .bak is removed.
            If txtWIFI1.Text <> fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png" Then
                File.Copy(txtWIFI1.Text, fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png.bak") Else failed = failed Or txtWIFI1.Text <> ""
            End If
            ' When the .bak was deleted, this move finds nothing and its error is skipped. In a
            ' fresh folder with no earlier file, the first Move and this one both fail and only
            ' the copy has any effect.
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "Default_0_AirPort.png")
            ' Progress steps are fixed per slot, not measured from any file sizes.
            PB.Value = 10
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png.bak")
            If txtWIFI2.Text <> fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png" Then
                File.Copy(txtWIFI2.Text, fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png.bak") Else failed = failed Or txtWIFI2.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "Default_1_AirPort.png")
            PB.Value = 15
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png.bak")
            If txtWIFI3.Text <> fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png" Then
                File.Copy(txtWIFI3.Text, fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png.bak") Else failed = failed Or txtWIFI3.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "Default_2_AirPort.png")
            PB.Value = 20
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png.bak")
            If txtWIFI4.Text <> fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png" Then
                File.Copy(txtWIFI4.Text, fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png.bak") Else failed = failed Or txtWIFI4.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "Default_3_AirPort.png")
            PB.Value = 25

            'Touch WIFI 1 2 3 4
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png.bak")
            ' After a Load, txtWIFI1 holds the Default_0 path, which differs from this FSO_0
            ' target, so the Default_0 image is copied over FSO_0 here.
            If txtWIFI1.Text <> fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png" Then
                File.Copy(txtWIFI1.Text, fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png.bak") Else failed = failed Or txtWIFI1.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "FSO_0_AirPort.png")
            PB.Value = 29
            ' FSO_N takes Wi-Fi image N+1, like Default_N: FSO_1 the second, FSO_2 the third
            ' and FSO_3 the fourth.
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png.bak")
            If txtWIFI2.Text <> fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png" Then
                File.Copy(txtWIFI2.Text, fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png.bak") Else failed = failed Or txtWIFI2.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "FSO_1_AirPort.png")
            PB.Value = 30
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png.bak")
            If txtWIFI3.Text <> fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png" Then
                File.Copy(txtWIFI3.Text, fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png.bak") Else failed = failed Or txtWIFI3.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "FSO_2_AirPort.png")
            PB.Value = 40
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png", fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png.bak")
            If txtWIFI4.Text <> fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png" Then
                File.Copy(txtWIFI4.Text, fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png.bak") Else failed = failed Or txtWIFI4.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png.bak", fPath & "Bundles\com.apple.springboard\" & "FSO_3_AirPort.png")
            PB.Value = 50

            'ring
            File.Move(fPath & "Bundles\com.apple.springboard\" & "ring.png", fPath & "Bundles\com.apple.springboard\" & "ring.png.bak")
            ' Same slot pattern for ring.png; a cleared txtRing keeps the existing ring.png
            ' without reporting a failure.
            If txtRing.Text <> fPath & "Bundles\com.apple.springboard\" & "ring.png" Then
                File.Copy(txtRing.Text, fPath & "Bundles\com.apple.springboard\" & "ring.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "ring.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "ring.png.bak") Else failed = failed Or txtRing.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "ring.png.bak", fPath & "Bundles\com.apple.springboard\" & "ring.png")
            PB.Value = 60

            'mute
            File.Move(fPath & "Bundles\com.apple.springboard\" & "mute.png", fPath & "Bundles\com.apple.springboard\" & "mute.png.bak")
            If txtMute.Text <> fPath & "Bundles\com.apple.springboard\" & "mute.png" Then
                File.Copy(txtMute.Text, fPath & "Bundles\com.apple.springboard\" & "mute.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "mute.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "mute.png.bak") Else failed = failed Or txtMute.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "mute.png.bak", fPath & "Bundles\com.apple.springboard\" & "mute.png")
            PB.Value = 70

            'silent
            File.Move(fPath & "Bundles\com.apple.springboard\" & "silent.png", fPath & "Bundles\com.apple.springboard\" & "silent.png.bak")
            If txtSilent.Text <> fPath & "Bundles\com.apple.springboard\" & "silent.png" Then
                File.Copy(txtSilent.Text, fPath & "Bundles\com.apple.springboard\" & "silent.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "silent.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "silent.png.bak") Else failed = failed Or txtSilent.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "silent.png.bak", fPath & "Bundles\com.apple.springboard\" & "silent.png")
            PB.Value = 80

            'speaker
            File.Move(fPath & "Bundles\com.apple.springboard\" & "speaker.png", fPath & "Bundles\com.apple.springboard\" & "speaker.png.bak")
            ' The last fixed slot; progress stands at 90 until the whole battery loop below has
            ' finished.
            If txtSpeaker.Text <> fPath & "Bundles\com.apple.springboard\" & "speaker.png" Then
                File.Copy(txtSpeaker.Text, fPath & "Bundles\com.apple.springboard\" & "speaker.png")
                If File.Exists(fPath & "Bundles\com.apple.springboard\" & "speaker.png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & "speaker.png.bak") Else failed = failed Or txtSpeaker.Text <> ""
            End If
            File.Move(fPath & "Bundles\com.apple.springboard\" & "speaker.png.bak", fPath & "Bundles\com.apple.springboard\" & "speaker.png")
            PB.Value = 90

            ' Walks both list boxes by the same index, bounded by ListBox1's count; ListBox2 item
            ' i names the target and ListBox1 item i is the source. Example: entry BatteryBG_3
            ' with source D:\b.png moves BatteryBG_3.png aside, copies D:\b.png in, then drops the
            ' .bak.
            For i As Integer = 0 To ListBox1.Items.Count - 1
                File.Move(fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png", fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png.bak")
                ' Unlike the fixed slots, this comparison ignores letter case, so a source that is
                ' the target in different case still counts as the target itself and the copy is
                ' skipped.
                If StrComp(fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png", ListBox1.Items(i), CompareMethod.Text) <> 0 Then
                    File.Copy(ListBox1.Items(i), fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png")
                    ' A failed battery copy always sets failed, because every list entry is a path
                    ' added by the picker or by Load, never an empty one like a cleared text box.
                    If File.Exists(fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png") Then File.Delete(fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png.bak") Else failed = True
                End If
                File.Move(fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png.bak", fPath & "Bundles\com.apple.springboard\" & ListBox2.Items(i) & ".png")
            Next
            PB.Value = 100
            ' The message reports only whether failed was set; skipped moves and deletes do not
            ' change it.
            If failed Then MsgBox("Not every image could be copied to '" & fPath & "'", MsgBoxStyle.Exclamation) Else MsgBox("Your Theme has been created to '" & fPath & "'", MsgBoxStyle.Information)
            ' Resets the bar for the next run.
            PB.Value = 0
        End With
    End Sub

    Private Sub LoadToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        Dim fPath As String
        ' Errors are skipped here too, so an unreadable image leaves its control as it was and the
        ' handler carries on.
        On Error Resume Next
        Sound.Stop()
        With FBD
            .SelectedPath = ""
            .ShowDialog()
            If .SelectedPath = "" Then Exit Sub

            Sound.Stream = My.Resources.whip2
            Sound.Play()
            ' Both battery lists are emptied before reading, but the eight fixed slots are not: a
            ' slot whose file is absent keeps its earlier path and preview.
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()
            Dim files() As String
            fPath = .SelectedPath
            PB.Value = 20
            If Mid(fPath, Len(fPath), 1) <> "\" Then fPath = fPath & "\"
            ' Only the Default_N files are read and the FSO_N files are never loaded, so on the
            ' next save the FSO files receive whatever the Wi-Fi text boxes hold.
            If File.Exists(fPath & "Bundles\com.apple.springboard\Default_0_AirPort.png") Then
                PictureBox1.Load(fPath & "Bundles\com.apple.springboard\Default_0_AirPort.png")
                txtWIFI1.Text = fPath & "Bundles\com.apple.springboard\Default_0_AirPort.png"
            End If
            PB.Value = 30
            If File.Exists(fPath & "Bundles\com.apple.springboard\Default_1_AirPort.png") Then
                PictureBox2.Load(fPath & "Bundles\com.apple.springboard\Default_1_AirPort.png")
                txtWIFI2.Text = fPath & "Bundles\com.apple.springboard\Default_1_AirPort.png"
            End If
            PB.Value = 40
            If File.Exists(fPath & "Bundles\com.apple.springboard\Default_2_AirPort.png") Then
                PictureBox3.Load(fPath & "Bundles\com.apple.springboard\Default_2_AirPort.png")
                txtWIFI3.Text = fPath & "Bundles\com.apple.springboard\Default_2_AirPort.png"
            End If
            PB.Value = 50
            If File.Exists(fPath & "Bundles\com.apple.springboard\Default_3_AirPort.png") Then
                PictureBox4.Load(fPath & "Bundles\com.apple.springboard\Default_3_AirPort.png")
                txtWIFI4.Text = fPath & "Bundles\com.apple.springboard\Default_3_AirPort.png"
            End If
            PB.Value = 60
            If File.Exists(fPath & "Bundles\com.apple.springboard\ring.png") Then
                PictureBox5.Load(fPath & "Bundles\com.apple.springboard\ring.png")
                txtRing.Text = fPath & "Bundles\com.apple.springboard\ring.png"
            End If
            PB.Value = 70
            If File.Exists(fPath & "Bundles\com.apple.springboard\mute.png") Then
                PictureBox6.Load(fPath & "Bundles\com.apple.springboard\mute.png")
                txtMute.Text = fPath & "Bundles\com.apple.springboard\mute.png"
            End If
            PB.Value = 80
            If File.Exists(fPath & "Bundles\com.apple.springboard\silent.png") Then
                PictureBox7.Load(fPath & "Bundles\com.apple.springboard\silent.png")
                txtSilent.Text = fPath & "Bundles\com.apple.springboard\silent.png"
            End If
            PB.Value = 90
            If File.Exists(fPath & "Bundles\com.apple.springboard\speaker.png") Then
                PictureBox8.Load(fPath & "Bundles\com.apple.springboard\speaker.png")
                txtSpeaker.Text = fPath & "Bundles\com.apple.springboard\speaker.png"
            End If
            PB.Value = 100
            ' Lists every file in the bundle folder in whatever order GetFiles returns, and that
            ' order becomes the order of the battery lists.
            files = Directory.GetFiles(fPath & "Bundles\com.apple.springboard")
            For i As Integer = 0 To files.Length - 1
                ' Named as Save names it, whichever separator GetFiles joined the name with.
                files(i) = fPath & "Bundles\com.apple.springboard\" & Path.GetFileName(files(i))
                ' The match ignores letter case and is made against the whole rebuilt path, not
                ' only the file name.
                If InStr(files(i), "BatteryBG", CompareMethod.Text) > 0 Then
                    Dim rest As String = files(i)
                    If InStr(rest, ".png", CompareMethod.Text) > 0 Then
                        ' The source path is added here and its name in the loop below, which adds
                        ' exactly one entry, so both lists stay index-aligned.
                        ListBox1.Items.Add(files(i))
                        ' Strips everything up to each backslash in turn until none is left,
                        ' leaving the bare file name. The rebuilt path always contains
                        ' backslashes, so at least one pass runs.
                        While (InStr(rest, "\", CompareMethod.Text) > 0)
                            rest = Mid(rest, InStr(rest, "\", CompareMethod.Text) + 1)
                            If InStr(rest, "\", CompareMethod.Text) = 0 Then
                                ' Keeps the text before the first .png. Example:
                                ' C:\T\Bundles\com.apple.springboard\BatteryBG_3.png yields
                                ' BatteryBG_3, which Save turns back into BatteryBG_3.png.
                                ListBox2.Items.Add(Mid(rest, 1, InStr(rest, ".png", CompareMethod.Text) - 1))
                                Exit While
                            End If
                        End While


                    End If

                End If
            Next
            ' Clears the bar once the folder has been read.
            PB.Value = 0
        End With
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Show, not ShowDialog, so this form stays usable while the help dialog is open.
        Dialog1.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Opens the about box without blocking this form.
        AboutBox1.Show()
    End Sub

    Private Sub DonationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DonationToolStripMenuItem.Click
        ' Shows a fixed bilingual message; nothing is read or stored.
        MsgBox("Wir bedanken uns für JEDE Spende und hoffen unsere Programme sind weiterhin so beliebt zum Download" & vbNewLine & _
               "Wie are thankfull for every Donation and hope our Programs stay loved and downloaded" & vbNewLine & _
               "BLZ: 00000000 Konto: 0000000 KontoInhaber: Max Beispielmann Bank: Beispielbank", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' With the text cleared, Save leaves Default_0 and FSO_0 untouched in the target folder
        ' and reports no failure; the preview returns to a bundled resource image.
        txtWIFI1.Text = ""
        PictureBox1.Image = My.Resources.WIFI4
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Clears the second Wi-Fi slot the same way, so Default_1 and FSO_1 are kept on save.
        txtWIFI2.Text = ""
        PictureBox2.Image = My.Resources.WIFI1
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' Clears the third Wi-Fi slot, so Default_2 and FSO_2 are kept on save.
        txtWIFI3.Text = ""
        PictureBox3.Image = My.Resources.WIFI2
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Clears the fourth Wi-Fi slot, so Default_3 and FSO_3 are kept on save.
        txtWIFI4.Text = ""
        PictureBox4.Image = My.Resources.WIFI3
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        ' An empty txtRing makes Save keep the existing ring.png.
        txtRing.Text = ""
        PictureBox5.Image = My.Resources.Ring
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' An empty txtMute makes Save keep the existing mute.png.
        txtMute.Text = ""
        PictureBox6.Image = My.Resources.Mute
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ' An empty txtSilent makes Save keep the existing silent.png.
        txtSilent.Text = ""
        PictureBox7.Image = My.Resources.Silent
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        ' An empty txtSpeaker makes Save keep the existing speaker.png.
        txtSpeaker.Text = ""
        PictureBox8.Image = My.Resources.Speaker
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Disposing raises Form2_Disposed, which shows Form3 again.
        Me.Dispose()
    End Sub
End Class
