''' <summary>
''' Drives Main and Toolbar as the program joins them, through its own default instances, and
''' reads what Main hands the DirectSound stand-in from the lines that it prints.
''' </summary>
Public Class Jobs
    Implements IDisposable
    ''' <summary>
    ''' Collects every line written to the console from construction on; heard reads it and empties
    ''' it.
    ''' </summary>
    Private ReadOnly printed As New IO.StringWriter
    Private Const playing As String = "DirectSound stand-in: playing "
    ''' <summary>
    ''' The trailing | matches how heard marks each line end, so this can be joined straight onto
    ''' the next expected line.
    ''' </summary>
    Private Const stopped As String = "DirectSound stand-in: stopped|"

    Public Sub New()
        ' Redirects console output for the whole process, so each Play, Stop and Report line from
        ' SecondaryBuffer lands in printed.
        Console.SetOut(printed)
    End Sub

    ''' <summary>
    ''' Closes whatever the test left open; closing the toolbar closes Main too.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        f.Main.Close()
        f.Toolbar.Close()
    End Sub

    Private ReadOnly Property f() As yourtanpurav5.My.MyProject.MyForms
        Get
            ' Visual Basic's default form instances: once a form is disposed, the next access
            ' builds a new one, so each test starts with fresh forms.
            Return yourtanpurav5.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' What the stand-in printed since the last call, each line ended by |.
    ''' </summary>
    Private Function heard() As String
        heard = printed.ToString().Replace(Environment.NewLine, "|")
        ' Clearing here means the next call sees only newer lines; a call whose result is ignored
        ' just throws away earlier output.
        printed.GetStringBuilder().Clear()
    End Function

    ''' <summary>
    ''' Sets Main's choice, then switches to the toolbar, which hides Main and shows Toolbar.
    ''' </summary>
    Private Sub toolbarMode(ByVal pitch As Integer, ByVal mode As Integer)
        f.Main.Show()
        f.Main.pitch.SelectedIndex = pitch
        f.Main.mode.SelectedIndex = mode
        f.Main.toolmode.PerformClick()
    End Sub

    <Fact()> Public Sub MainOpensOnFirstItems()
        f.Main.Show()
        Assert.Equal("--Pitch--", f.Main.pitch.Text)
        Assert.Equal("--Mode--", f.Main.mode.Text)
    End Sub

    <Fact()> Public Sub ToolbarModeShowsToolbarWithMainsChoice()
        toolbarMode(7, 2)
        Assert.False(f.Main.Visible)
        Assert.True(f.Toolbar.Visible)
        Assert.Equal(7, f.Toolbar.tbpitch.SelectedIndex)
        Assert.Equal(2, f.Toolbar.tbmode.SelectedIndex)
        Assert.True(f.Toolbar.Timer1.Enabled)
    End Sub

    <Fact()> Public Sub FullViewBringsMainBack()
        toolbarMode(0, 0)
        f.Toolbar.tbfull.PerformClick()
        Assert.False(f.Toolbar.Visible)
        Assert.True(f.Main.Visible)
    End Sub

    <Fact()> Public Sub ToolbarChoiceReachesMain()
        toolbarMode(0, 0)
        f.Toolbar.tbpitch.SelectedIndex = 9
        f.Toolbar.tbmode.SelectedIndex = 3
        Assert.Equal(9, f.Main.pitch.SelectedIndex)
        Assert.Equal(3, f.Main.mode.SelectedIndex)
    End Sub

    <Fact()> Public Sub ToolbarDragsFromWhereItIsHeld()
        toolbarMode(0, 0)
        ' Raises the protected OnMouseDown and OnMouseMove through reflection. The event's own
        ' coordinates never change, so only Cursor.Position can move the toolbar: held at
        ' (110,130) with the toolbar at (100,100) gives an offset of (10,30), and the cursor at
        ' (160,150) puts it at (150,120).
        Dim mouse = Sub(name As String, button As MouseButtons) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Toolbar, {New MouseEventArgs(button, 1, 2, 2, 0)})
        f.Toolbar.Location = New Drawing.Point(100, 100)
        Cursor.Position = New Drawing.Point(110, 130)
        mouse("OnMouseDown", MouseButtons.Left)
        Assert.Equal(New Drawing.Point(100, 100), f.Toolbar.Location)
        Cursor.Position = New Drawing.Point(160, 150)
        mouse("OnMouseMove", MouseButtons.Left)
        Assert.Equal(New Drawing.Point(150, 120), f.Toolbar.Location)
        Cursor.Position = New Drawing.Point(200, 200)
        ' With no button held, the move must leave the toolbar where it is.
        mouse("OnMouseMove", MouseButtons.None)
        Assert.Equal(New Drawing.Point(150, 120), f.Toolbar.Location)
    End Sub

    <Fact()> Public Sub ClosingToolbarClosesMain()
        toolbarMode(0, 0)
        ' Kept before closing, since reading f.Main afterwards would build a new form instead of
        ' returning the closed one.
        Dim main As Form = f.Main
        f.Toolbar.Close()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact()> Public Sub PlayFromMainTunesLowRecording()
        f.Main.Show()
        f.Main.pitch.SelectedIndex = 2
        f.Main.mode.SelectedIndex = 1
        f.Main.play.PerformClick()
        ' Pitch 2 is low (below 6), which is 2-1=1 semitone up: 11025 × 2^(1/12) ≈ 11680.6, and
        ' CInt gives 11681. The volume comes from TrackBar1's starting value.
        Assert.Equal(playing & "11025 Hz recording at 11681 Hz, volume -1, looping|", heard())
        Assert.False(f.Main.play.Enabled)
        Assert.True(f.Main.TrackBar1.Enabled)
    End Sub

    <Fact()> Public Sub PlayFromToolbarTunesHighRecording()
        toolbarMode(0, 0)
        f.Toolbar.tbpitch.SelectedIndex = 7
        f.Toolbar.tbmode.SelectedIndex = 1
        f.Toolbar.tbplay.PerformClick()
        ' Pitch 7 is high and 7-6=1 semitone up: 22050 × 2^(1/12) ≈ 23361.2, giving 23361.
        Assert.Equal(playing & "22050 Hz recording at 23361 Hz, volume -1, looping|", heard())
    End Sub

    <Fact()> Public Sub StopStopsAndReenablesPlay()
        f.Main.Show()
        f.Main.pitch.SelectedIndex = 18
        f.Main.mode.SelectedIndex = 4
        f.Main.play.PerformClick()
        ' Pitch 18 is 18-6=12 semitones up, one octave: 22050 × 2 = 44100.
        Assert.Equal(playing & "22050 Hz recording at 44100 Hz, volume -1, looping|", heard())
        f.Main.stp.PerformClick()
        Assert.Equal(stopped, heard())
        Assert.True(f.Main.play.Enabled)
        Assert.False(f.Main.TrackBar1.Enabled)
    End Sub

    <Fact()> Public Sub PitchOrModeChangeWhilePlayingChangesSound()
        f.Main.Show()
        f.Main.pitch.SelectedIndex = 5
        f.Main.mode.SelectedIndex = 1
        f.Main.play.PerformClick()
        heard()
        f.Main.pitch.SelectedIndex = 6
        ' Pitch 6 is the first high index, so the exponent is 0 and the rate is unchanged. A
        ' change while playing stops the old buffer before playing the new one, so the stop line
        ' comes first.
        Assert.Equal(stopped & playing & "22050 Hz recording at 22050 Hz, volume -1, looping|", heard())
        f.Main.mode.SelectedIndex = 2
        Assert.Equal(stopped & playing & "22050 Hz recording at 22050 Hz, volume -1, looping|", heard())
        f.Main.stp.PerformClick()
        heard()
        f.Main.pitch.SelectedIndex = 3
        ' After stopping, snd is Nothing, so a change of pitch plays nothing.
        Assert.Equal("", heard())
    End Sub

    <Fact()> Public Sub VolumeFromToolbarSlider()
        toolbarMode(8, 3)
        f.Toolbar.tbplay.PerformClick()
        heard()
        f.Toolbar.TrackBar1.Value = -1200
        ' Pitch 8 is two semitones up: 22050 × 2^(2/12) ≈ 24750.3, giving 24750. Only the volume
        ' line appears.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Toolbar.TrackBar1, {EventArgs.Empty})
        Assert.Equal(playing & "22050 Hz recording at 24750 Hz, volume -1200, looping|", heard())
    End Sub

    <Fact()> Public Sub PlayWithoutPitchOrModeAsksForThem()
        Dim asked As Integer = 0
        ' MsgBox is modal and would block PerformClick; this timer closes open modal forms and
        ' counts them. One is expected for the missing pitch and a second for the missing mode.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(x) x.Modal).ToList()
                                        box.Close()
                                        asked += 1
                                    Next
                                End Sub
        closer.Start()
        f.Main.Show()
        f.Main.play.PerformClick()
        f.Main.pitch.SelectedIndex = 1
        f.Main.play.PerformClick()
        closer.Stop()
        Assert.Equal(2, asked)
        ' Each click exits before any buffer is made, so nothing is printed and play stays
        ' enabled.
        Assert.Equal("", heard())
        Assert.True(f.Main.play.Enabled)
    End Sub
End Class
