''' <summary>
''' A window that, on loading, plays a sound to the end, hides Form1 and Form2 and then raises
''' itself every second while the shared BringFront flag is set. It shares one SoundPlayer and the
''' Switched flag from Module1 with the other forms. Clicking Label1 sets Switched and hands over to
''' Form1, so the next Activated event plays a heartbeat and clears the flag. Closing plays an
''' electric sound and flips PictureBox2 through six frames, paced by Timer2 through frameDue.
''' Disposing the form ends the whole process.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Gates each closing-animation frame; it starts True so the first frame shows at once, and
    ''' Timer2 sets it back after each interval.
    ''' </summary>
    Private frameDue As Boolean = True
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Switched = True
        Form1.Visible = True
        Me.Visible = False
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        MsgBox("[DEUTSCH]" & vbNewLine & "Dies ist eine Demo Verison, um die volle Funktionen freizuschalten, senden Sie eine E-Mail an contact@vendor.example mit dem Betreff 'BELMEZA THEME FREI' für weitere Vorgehensweisen. Eine Freischaltung kostet in der Regel 10€" & vbNewLine & "[ENGLISH]" & vbNewLine & "This is a Demo version, in order to unlock some more funktions E-Mail to contact@vendor.example with Subjekt 'BELMEZA THEME FREE' to get more Information. The Unlock will kost 14$", MsgBoxStyle.Critical, "Demo")
    End Sub

    Private Sub Form3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Switched = True Then
            Sound.Stop()
            Sound.Stream = My.Resources.heart_one_beat
            Sound.Play()
        End If
        ' Cleared on every activation, so a plain refocus without a prior Label1 click stays
        ' silent.
        Switched = False
    End Sub

    Private Sub Form3_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Switched is left set here, so the following Activated event still plays the heartbeat.
        If Switched = True Then
            Sound.Stop()
            Sound.Stream = My.Resources.heart_one_beat
            Sound.Play()
        End If


    End Sub

    ''' <summary>
    ''' End stops the process, so disposing this form closes every form.
    ''' </summary>
    Private Sub Form3_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        End
    End Sub
    ''' <summary>
    ''' Even i shows Blitz1 and odd i shows Blitz2; any other value only repaints; returns 1 in all
    ''' cases.
    ''' </summary>
    Private Function ChangeImage(ByVal i As Integer) As Integer
        Select Case i
            Case 0
                PictureBox2.Image = My.Resources.Blitz1
            Case 1
                PictureBox2.Image = My.Resources.Blitz2
            Case 2
                PictureBox2.Image = My.Resources.Blitz1
            Case 3
                PictureBox2.Image = My.Resources.Blitz2
            Case 4
                PictureBox2.Image = My.Resources.Blitz1
            Case 5
                PictureBox2.Image = My.Resources.Blitz2
        End Select
        ' The closing handler holds the UI thread, so the repaint is forced and messages are
        ' pumped here.
        PictureBox2.Refresh()
        Application.DoEvents()
        Return 1
    End Function

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        PictureBox2.Visible = True
        Sound.Stop()
        Sound.Stream = My.Resources.electric2
        Sound.Play()

        ' Six frames alternate the two images three times; with Timer2 at 27 ms, the five waits
        ' after the first frame last about 5 × 27 = 135 ms.
        For i As Integer = 0 To 5
            ' Pumps messages so Timer2 can tick while this handler keeps running.
            Do While frameDue = False
                Application.DoEvents()
            Loop
            frameDue = False
            Timer2.Interval = 27
            Timer2.Enabled = True
            ChangeImage(i)
            Application.DoEvents()
        Next
        Me.Visible = False
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Sound.Stream = My.Resources.neon_light
        ' PlaySync blocks until the sound ends, so the rest of loading waits for it.
        Sound.PlaySync()
        Form1.Visible = False
        Form2.Visible = False
        Timer1.Interval = 1000
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If BringFront = True Then
            Me.BringToFront()
        End If
        Timer1.Enabled = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the default mail client through a mailto URI with a preset subject.
        System.Diagnostics.Process.Start("mailto:contact@vendor.example?subject=Mail from iPhone Theme Creator")
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        frameDue = True
    End Sub
End Class
