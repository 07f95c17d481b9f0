<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pitch = New System.Windows.Forms.ComboBox
        Me.mode = New System.Windows.Forms.ComboBox
        Me.play = New System.Windows.Forms.Button
        Me.stp = New System.Windows.Forms.Button
        Me.toolmode = New System.Windows.Forms.Button
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pitch
        '
        Me.pitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pitch.Items.AddRange(New Object() {"--Pitch--", ".G", ".G#", ".A", ".A#", ".B", "C", "C#", "D", "D#", "E", "F", "F#", "G", "G#", "A", "A#", "B", "C'"})
        Me.pitch.Location = New System.Drawing.Point(12, 12)
        Me.pitch.Name = "pitch"
        Me.pitch.Size = New System.Drawing.Size(90, 21)
        Me.pitch.TabIndex = 0
        '
        'mode
        '
        Me.mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mode.Items.AddRange(New Object() {"--Mode--", "pa-SA-SA-sa", "ma-SA-SA-sa", "ni-SA-SA-sa", "sa-SA"})
        Me.mode.Location = New System.Drawing.Point(108, 12)
        Me.mode.Name = "mode"
        Me.mode.Size = New System.Drawing.Size(110, 21)
        Me.mode.TabIndex = 1
        '
        'play
        '
        Me.play.Image = Global.yourtanpurav5.My.Resources.Resources.playicon
        Me.play.Location = New System.Drawing.Point(12, 45)
        Me.play.Name = "play"
        Me.play.Size = New System.Drawing.Size(60, 40)
        Me.play.TabIndex = 2
        Me.play.Text = "Play"
        '
        'stp
        '
        Me.stp.Enabled = False
        Me.stp.Image = Global.yourtanpurav5.My.Resources.Resources.stopicon
        Me.stp.Location = New System.Drawing.Point(78, 45)
        Me.stp.Name = "stp"
        Me.stp.Size = New System.Drawing.Size(60, 40)
        Me.stp.TabIndex = 3
        Me.stp.Text = "Stop"
        '
        'toolmode
        '
        Me.toolmode.Image = Global.yourtanpurav5.My.Resources.Resources.toolbar
        Me.toolmode.Location = New System.Drawing.Point(144, 45)
        Me.toolmode.Name = "toolmode"
        Me.toolmode.Size = New System.Drawing.Size(74, 40)
        Me.toolmode.TabIndex = 4
        Me.toolmode.Text = "Toolbar"
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 1000
        Me.TrackBar1.Location = New System.Drawing.Point(224, 45)
        Me.TrackBar1.Maximum = -1
        Me.TrackBar1.Minimum = -5000
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 45)
        Me.TrackBar1.SmallChange = 100
        Me.TrackBar1.TabIndex = 5
        Me.TrackBar1.TickFrequency = 500
        Me.TrackBar1.Value = -1
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 97)
        Me.Controls.Add(Me.pitch)
        Me.Controls.Add(Me.mode)
        Me.Controls.Add(Me.play)
        Me.Controls.Add(Me.stp)
        Me.Controls.Add(Me.toolmode)
        Me.Controls.Add(Me.TrackBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Your Tanpura v5"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pitch As System.Windows.Forms.ComboBox
    Friend WithEvents mode As System.Windows.Forms.ComboBox
    Friend WithEvents play As System.Windows.Forms.Button
    Friend WithEvents stp As System.Windows.Forms.Button
    Friend WithEvents toolmode As System.Windows.Forms.Button
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
End Class
