<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Toolbar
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Toolbar))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tbplay = New System.Windows.Forms.ToolStripButton
        Me.tbstop = New System.Windows.Forms.ToolStripButton
        Me.tbrec = New System.Windows.Forms.ToolStripButton
        Me.tbmode = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tbpitch = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tbfull = New System.Windows.Forms.ToolStripButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.CanOverflow = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbplay, Me.tbstop, Me.tbrec, Me.tbmode, Me.ToolStripSeparator1, Me.tbpitch, Me.ToolStripSeparator2, Me.tbfull})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(295, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tbplay
        '
        Me.tbplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbplay.Image = CType(resources.GetObject("tbplay.Image"), System.Drawing.Image)
        Me.tbplay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbplay.Name = "tbplay"
        Me.tbplay.Size = New System.Drawing.Size(23, 22)
        Me.tbplay.Text = "Play"
        Me.tbplay.ToolTipText = "Play"
        '
        'tbstop
        '
        Me.tbstop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbstop.Enabled = False
        Me.tbstop.Image = CType(resources.GetObject("tbstop.Image"), System.Drawing.Image)
        Me.tbstop.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbstop.Name = "tbstop"
        Me.tbstop.Size = New System.Drawing.Size(23, 27)
        Me.tbstop.Text = "Stop"
        '
        'tbrec
        '
        Me.tbrec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tbrec.Image = CType(resources.GetObject("tbrec.Image"), System.Drawing.Image)
        Me.tbrec.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbrec.Name = "tbrec"
        Me.tbrec.Size = New System.Drawing.Size(23, 27)
        Me.tbrec.Text = "Record"
        Me.tbrec.Visible = False
        '
        'tbmode
        '
        Me.tbmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tbmode.Items.AddRange(New Object() {"--Mode--", "pa-SA-SA-sa", "ma-SA-SA-sa", "ni-SA-SA-sa", "sa-SA"})
        Me.tbmode.Name = "tbmode"
        Me.tbmode.Size = New System.Drawing.Size(88, 30)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 30)
        '
        'tbpitch
        '
        Me.tbpitch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tbpitch.DropDownWidth = 45
        Me.tbpitch.Items.AddRange(New Object() {"--Pitch--", ".G", ".G#", ".A", ".A#", ".B", "C", "C#", "D", "D#", "E", "F", "F#", "G", "G#", "A", "A#", "B", "C'"})
        Me.tbpitch.Name = "tbpitch"
        Me.tbpitch.Size = New System.Drawing.Size(75, 30)
        Me.tbpitch.ToolTipText = "Select the pitch"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'tbfull
        '
        Me.tbfull.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbfull.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
        Me.tbfull.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbfull.Name = "tbfull"
        Me.tbfull.Size = New System.Drawing.Size(67, 27)
        Me.tbfull.Text = "Full View"
        Me.tbfull.ToolTipText = "Full"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TrackBar1
        '
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 1000
        Me.TrackBar1.Location = New System.Drawing.Point(297, 1)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.TrackBar1.Maximum = -1
        Me.TrackBar1.Minimum = -5000
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(83, 45)
        Me.TrackBar1.SmallChange = 100
        Me.TrackBar1.TabIndex = 5
        Me.TrackBar1.TickFrequency = 500
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = -1
        '
        'Toolbar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 29)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Toolbar"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Your Tanpura v5 - Toolbar Mode"
        Me.TopMost = True
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbplay As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbstop As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbrec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbpitch As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tbfull As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents tbmode As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
End Class
