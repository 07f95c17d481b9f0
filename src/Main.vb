Public Class Main

    ''' <summary>
    ''' The sound device, and the buffer that is playing (Nothing while stopped).
    ''' </summary>
    Dim dev As New Device
    Dim snd As SecondaryBuffer

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pitch.SelectedIndex = 0
        mode.SelectedIndex = 0
        getwindow(Me)
    End Sub

    ''' <summary>
    ''' Gives the sound to frm, the window that has it.
    ''' </summary>
    Public Sub getwindow(ByVal frm As Form)
        dev.SetCooperativeLevel(frm, CooperativeLevel.Normal)
    End Sub

    ''' <summary>
    ''' Plays recording low1-low4 (at .G) or high1-high4 (at C), its number the mode's index,
    ''' tuned up to the pitch; while playing, a new pitch or mode plays through here again.
    ''' </summary>
    Public Sub play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles play.Click
        If pitch.SelectedIndex < 1 Then
            MsgBox("Please select the pitch")
            Exit Sub
        ElseIf mode.SelectedIndex < 1 Then
            MsgBox("Please select the mode")
            Exit Sub
        End If
        If snd IsNot Nothing Then snd.Stop()
        Dim low As Boolean = pitch.SelectedIndex < 6
        Dim desc As New BufferDescription
        desc.ControlVolume = True
        desc.ControlFrequency = True
        desc.GlobalFocus = True
        snd = New SecondaryBuffer(My.Resources.ResourceManager.GetStream(If(low, "low", "high") & mode.SelectedIndex), desc, dev)
        snd.Frequency = CInt(snd.Format.SamplesPerSecond * 2 ^ ((pitch.SelectedIndex - If(low, 1, 6)) / 12))
        snd.Volume = TrackBar1.Value
        snd.Play(0, BufferPlayFlags.Looping)
        play.Enabled = False
        stp.Enabled = True
        TrackBar1.Enabled = True
    End Sub

    Public Sub stp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stp.Click
        If snd IsNot Nothing Then snd.Stop()
        snd = Nothing
        stp.Enabled = False
        play.Enabled = True
        TrackBar1.Enabled = False
    End Sub

    Private Sub pitch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pitch.SelectedIndexChanged, mode.SelectedIndexChanged
        If snd IsNot Nothing Then play_Click(sender, e)
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        If snd IsNot Nothing Then snd.Volume = TrackBar1.Value
    End Sub

    Private Sub toolmode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolmode.Click
        Me.Hide()
        Toolbar.Show()
    End Sub
End Class
