''' <summary>
''' A compact remote for the Main form that forwards every play, stop, pitch, mode and slider action
''' to Main's own handlers or controls. On load it copies Main's pitch and mode selections, then
''' starts a timer that hands this form to Main.getwindow on each tick. Dragging anywhere on the
''' form moves it, the full-view button swaps back to Main, and closing the toolbar closes Main too.
''' </summary>
Public Class Toolbar

    Private Sub Toolbar_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Main.Close()
    End Sub

    Private Sub Toolbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning SelectedIndex here raises SelectedIndexChanged, which writes the same index
        ' straight back to Main.
        tbpitch.SelectedIndex = Main.pitch.SelectedIndex
        tbmode.SelectedIndex = Main.mode.SelectedIndex
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Where the cursor holds the form, from its corner; dragging keeps it there.
    ''' </summary>
    Dim grab As System.Drawing.Point

    Private Sub Toolbar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Offset example: with Left at 100 and the cursor X at 130, grab.X is 30, so moving the
        ' cursor to 200 puts Left at 170.
        grab = New System.Drawing.Point(MousePosition.X - Me.Left, MousePosition.Y - Me.Top)
    End Sub

    Private Sub Toolbar_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Plain hovering also raises MouseMove, so the form moves only while a button is held.
        If e.Button = System.Windows.Forms.MouseButtons.None Then Exit Sub
        Me.Top = MousePosition.Y - grab.Y
        Me.Left = MousePosition.X - grab.X
    End Sub

    Private Sub tbfull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbfull.Click
        Me.Hide()
        Main.Show()
        Main.Focus()
    End Sub

    Private Sub tbplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbplay.Click
        Main.play_Click(tbplay, System.EventArgs.Empty)
        ' Play stays disabled until stop is pressed, and the slider is usable only while playing.
        tbplay.Enabled = False
        tbstop.Enabled = True
        TrackBar1.Enabled = True
    End Sub


    Private Sub tbstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbstop.Click
        Main.stp_Click(tbplay, System.EventArgs.Empty)
        tbstop.Enabled = False
        tbplay.Enabled = True
        TrackBar1.Enabled = False
    End Sub

    Private Sub tbpitch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbpitch.SelectedIndexChanged
        ' Sync runs one way: later changes to Main's lists are not copied back here.
        Main.pitch.SelectedIndex = tbpitch.SelectedIndex
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Main.getwindow(Me)
    End Sub

    Private Sub tbmode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbmode.SelectedIndexChanged
        Main.mode.SelectedIndex = tbmode.SelectedIndex
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Setting Value in code does not raise Main's Scroll event.
        Main.TrackBar1.Value = TrackBar1.Value
    End Sub
End Class
