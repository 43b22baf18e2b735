<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InteropVideoToolstrip
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InteropVideoToolstrip))
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.play = New System.Windows.Forms.ToolStripButton()
        Me.pause = New System.Windows.Forms.ToolStripButton()
        Me.rewind = New System.Windows.Forms.ToolStripButton()
        Me.frameback = New System.Windows.Forms.ToolStripButton()
        Me.frameforward = New System.Windows.Forms.ToolStripButton()
        Me.forward = New System.Windows.Forms.ToolStripButton()
        Me.lastshotcut = New System.Windows.Forms.ToolStripButton()
        Me.nextshotcut = New System.Windows.Forms.ToolStripButton()
        Me.incue = New System.Windows.Forms.ToolStripButton()
        Me.outcue = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.offset = New System.Windows.Forms.ToolStripButton()
        Me.btnOpaque = New System.Windows.Forms.ToolStripButton()
        Me.btnAudioStreams = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAudioChannel = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnPlaybackSpeed = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnOpen = New System.Windows.Forms.ToolStripSplitButton()
        Me.cmOpen = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.loadSC = New System.Windows.Forms.ToolStripMenuItem()
        Me.exportSC = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.listfilters = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.saveall = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.close = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.deletevideoflag = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.loadTC = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmAudioChannel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RightChannelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StereoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftChannelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmPlayback = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmAudioStream = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMain.SuspendLayout()
        Me.cmOpen.SuspendLayout()
        Me.cmAudioChannel.SuspendLayout()
        Me.cmPlayback.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripMain
        '
        Me.ToolStripMain.AutoSize = False
        Me.ToolStripMain.BackColor = System.Drawing.Color.Black
        Me.ToolStripMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.play, Me.pause, Me.rewind, Me.frameback, Me.frameforward, Me.forward, Me.lastshotcut, Me.nextshotcut, Me.incue, Me.outcue, Me.ToolStripSeparator3, Me.offset, Me.btnOpaque, Me.btnAudioStreams, Me.ToolStripSeparator2, Me.btnAudioChannel, Me.btnPlaybackSpeed, Me.ToolStripSeparator1, Me.btnOpen})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.Padding = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.ToolStripMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStripMain.Size = New System.Drawing.Size(519, 31)
        Me.ToolStripMain.TabIndex = 1
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'play
        '
        Me.play.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.play.Image = CType(resources.GetObject("play.Image"), System.Drawing.Image)
        Me.play.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.play.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.play.Name = "play"
        Me.play.Size = New System.Drawing.Size(28, 28)
        Me.play.Text = "ToolStripButton1"
        Me.play.ToolTipText = "Play"
        '
        'pause
        '
        Me.pause.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.pause.Image = CType(resources.GetObject("pause.Image"), System.Drawing.Image)
        Me.pause.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pause.Name = "pause"
        Me.pause.Size = New System.Drawing.Size(28, 28)
        Me.pause.Text = "ToolStripButton2"
        Me.pause.ToolTipText = "Pause"
        '
        'rewind
        '
        Me.rewind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.rewind.Image = CType(resources.GetObject("rewind.Image"), System.Drawing.Image)
        Me.rewind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.rewind.Name = "rewind"
        Me.rewind.Size = New System.Drawing.Size(28, 28)
        Me.rewind.Text = "ToolStripButton3"
        Me.rewind.ToolTipText = "Rewind"
        '
        'frameback
        '
        Me.frameback.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.frameback.Image = CType(resources.GetObject("frameback.Image"), System.Drawing.Image)
        Me.frameback.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.frameback.Name = "frameback"
        Me.frameback.Size = New System.Drawing.Size(28, 28)
        Me.frameback.Text = "ToolStripButton4"
        Me.frameback.ToolTipText = "Frame back"
        '
        'frameforward
        '
        Me.frameforward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.frameforward.Image = CType(resources.GetObject("frameforward.Image"), System.Drawing.Image)
        Me.frameforward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.frameforward.Name = "frameforward"
        Me.frameforward.Size = New System.Drawing.Size(28, 28)
        Me.frameforward.Text = "ToolStripButton5"
        Me.frameforward.ToolTipText = "Frame forward"
        '
        'forward
        '
        Me.forward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.forward.Image = CType(resources.GetObject("forward.Image"), System.Drawing.Image)
        Me.forward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forward.Name = "forward"
        Me.forward.Size = New System.Drawing.Size(28, 28)
        Me.forward.Text = "ToolStripButton6"
        Me.forward.ToolTipText = "Fast forward"
        '
        'lastshotcut
        '
        Me.lastshotcut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.lastshotcut.Image = CType(resources.GetObject("lastshotcut.Image"), System.Drawing.Image)
        Me.lastshotcut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lastshotcut.Name = "lastshotcut"
        Me.lastshotcut.Size = New System.Drawing.Size(28, 28)
        Me.lastshotcut.Text = "ToolStripButton7"
        Me.lastshotcut.ToolTipText = "Last shot cut"
        '
        'nextshotcut
        '
        Me.nextshotcut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.nextshotcut.Image = CType(resources.GetObject("nextshotcut.Image"), System.Drawing.Image)
        Me.nextshotcut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.nextshotcut.Name = "nextshotcut"
        Me.nextshotcut.Size = New System.Drawing.Size(28, 28)
        Me.nextshotcut.Text = "ToolStripButton10"
        Me.nextshotcut.ToolTipText = "Next shot cut"
        '
        'incue
        '
        Me.incue.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.incue.Image = CType(resources.GetObject("incue.Image"), System.Drawing.Image)
        Me.incue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.incue.Name = "incue"
        Me.incue.Size = New System.Drawing.Size(28, 28)
        Me.incue.Text = "ToolStripButton8"
        Me.incue.ToolTipText = "Jump to in cue"
        '
        'outcue
        '
        Me.outcue.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.outcue.Image = CType(resources.GetObject("outcue.Image"), System.Drawing.Image)
        Me.outcue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.outcue.Name = "outcue"
        Me.outcue.Size = New System.Drawing.Size(28, 28)
        Me.outcue.Text = "ToolStripButton9"
        Me.outcue.ToolTipText = "Jump to out cue"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 31)
        '
        'offset
        '
        Me.offset.BackColor = System.Drawing.Color.Transparent
        Me.offset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.offset.Image = CType(resources.GetObject("offset.Image"), System.Drawing.Image)
        Me.offset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.offset.Name = "offset"
        Me.offset.Size = New System.Drawing.Size(28, 28)
        Me.offset.Text = "ToolStripButton11"
        Me.offset.ToolTipText = "Offset timecode"
        '
        'btnOpaque
        '
        Me.btnOpaque.CheckOnClick = True
        Me.btnOpaque.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpaque.Image = CType(resources.GetObject("btnOpaque.Image"), System.Drawing.Image)
        Me.btnOpaque.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOpaque.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpaque.Name = "btnOpaque"
        Me.btnOpaque.Size = New System.Drawing.Size(28, 28)
        Me.btnOpaque.Text = "ToolStripButton1"
        Me.btnOpaque.ToolTipText = "Draw subtitles with boxing"
        '
        'btnAudioStreams
        '
        Me.btnAudioStreams.BackColor = System.Drawing.Color.Transparent
        Me.btnAudioStreams.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnAudioStreams.Image = CType(resources.GetObject("btnAudioStreams.Image"), System.Drawing.Image)
        Me.btnAudioStreams.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAudioStreams.Name = "btnAudioStreams"
        Me.btnAudioStreams.ShowDropDownArrow = False
        Me.btnAudioStreams.Size = New System.Drawing.Size(28, 28)
        Me.btnAudioStreams.Text = "ToolStripButton12"
        Me.btnAudioStreams.ToolTipText = "Switch between available audio streams"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'btnAudioChannel
        '
        Me.btnAudioChannel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAudioChannel.ForeColor = System.Drawing.Color.White
        Me.btnAudioChannel.Image = CType(resources.GetObject("btnAudioChannel.Image"), System.Drawing.Image)
        Me.btnAudioChannel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAudioChannel.Name = "btnAudioChannel"
        Me.btnAudioChannel.ShowDropDownArrow = False
        Me.btnAudioChannel.Size = New System.Drawing.Size(28, 28)
        Me.btnAudioChannel.Text = "LR"
        Me.btnAudioChannel.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnAudioChannel.ToolTipText = "Audio balance"
        '
        'btnPlaybackSpeed
        '
        Me.btnPlaybackSpeed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlaybackSpeed.ForeColor = System.Drawing.Color.White
        Me.btnPlaybackSpeed.Image = CType(resources.GetObject("btnPlaybackSpeed.Image"), System.Drawing.Image)
        Me.btnPlaybackSpeed.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPlaybackSpeed.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlaybackSpeed.Name = "btnPlaybackSpeed"
        Me.btnPlaybackSpeed.ShowDropDownArrow = False
        Me.btnPlaybackSpeed.Size = New System.Drawing.Size(29, 28)
        Me.btnPlaybackSpeed.Text = "100"
        Me.btnPlaybackSpeed.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnPlaybackSpeed.ToolTipText = "Playback speed"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'btnOpen
        '
        Me.btnOpen.BackColor = System.Drawing.Color.Black
        Me.btnOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpen.DropDownButtonWidth = 13
        Me.btnOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(42, 28)
        Me.btnOpen.Text = "Open"
        '
        'cmOpen
        '
        Me.cmOpen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.loadSC, Me.exportSC, Me.loadTC, Me.ToolStripMenuItem1, Me.listfilters, Me.ToolStripMenuItem2, Me.saveall, Me.ToolStripMenuItem3, Me.close, Me.ToolStripMenuItem4, Me.deletevideoflag, Me.ToolStripMenuItem5})
        Me.cmOpen.Name = "cmOpen"
        Me.cmOpen.Size = New System.Drawing.Size(207, 188)
        '
        'loadSC
        '
        Me.loadSC.Name = "loadSC"
        Me.loadSC.Size = New System.Drawing.Size(206, 22)
        Me.loadSC.Text = "Load Shot Cut File"
        '
        'exportSC
        '
        Me.exportSC.Name = "exportSC"
        Me.exportSC.Size = New System.Drawing.Size(206, 22)
        Me.exportSC.Text = "Export Shot Cut Data"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(203, 6)
        '
        'listfilters
        '
        Me.listfilters.Name = "listfilters"
        Me.listfilters.Size = New System.Drawing.Size(206, 22)
        Me.listfilters.Text = "Show Video Filters"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(203, 6)
        '
        'saveall
        '
        Me.saveall.Name = "saveall"
        Me.saveall.Size = New System.Drawing.Size(206, 22)
        Me.saveall.Text = "Save Data To Disk"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(203, 6)
        '
        'close
        '
        Me.close.Name = "close"
        Me.close.Size = New System.Drawing.Size(206, 22)
        Me.close.Text = "Close Video"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(203, 6)
        '
        'deletevideoflag
        '
        Me.deletevideoflag.Name = "deletevideoflag"
        Me.deletevideoflag.Size = New System.Drawing.Size(206, 22)
        Me.deletevideoflag.Text = "Delete Video Format Flag"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(203, 6)
        '
        'loadTC
        '
        Me.loadTC.Name = "loadTC"
        Me.loadTC.Size = New System.Drawing.Size(206, 22)
        Me.loadTC.Text = "Load Timecode File"
        '
        'cmAudioChannel
        '
        Me.cmAudioChannel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RightChannelToolStripMenuItem, Me.StereoToolStripMenuItem, Me.LeftChannelToolStripMenuItem})
        Me.cmAudioChannel.Name = "cmAudio"
        Me.cmAudioChannel.Size = New System.Drawing.Size(150, 70)
        '
        'RightChannelToolStripMenuItem
        '
        Me.RightChannelToolStripMenuItem.Name = "RightChannelToolStripMenuItem"
        Me.RightChannelToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.RightChannelToolStripMenuItem.Text = "Right Channel"
        '
        'StereoToolStripMenuItem
        '
        Me.StereoToolStripMenuItem.Name = "StereoToolStripMenuItem"
        Me.StereoToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.StereoToolStripMenuItem.Text = "Stereo"
        '
        'LeftChannelToolStripMenuItem
        '
        Me.LeftChannelToolStripMenuItem.Name = "LeftChannelToolStripMenuItem"
        Me.LeftChannelToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.LeftChannelToolStripMenuItem.Text = "Left Channel"
        '
        'cmPlayback
        '
        Me.cmPlayback.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem7})
        Me.cmPlayback.Name = "cmPlayback"
        Me.cmPlayback.Size = New System.Drawing.Size(104, 444)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.AutoSize = False
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem8.Text = "20%"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.AutoSize = False
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem9.Text = "30%"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.AutoSize = False
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem10.Text = "40%"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.AutoSize = False
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem11.Text = "50%"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.AutoSize = False
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem12.Text = "60%"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.AutoSize = False
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem13.Text = "70%"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.AutoSize = False
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem14.Text = "80%"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.AutoSize = False
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem15.Text = "90%"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.AutoSize = False
        Me.ToolStripMenuItem16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem16.Text = "100%"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.AutoSize = False
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem17.Text = "110%"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.AutoSize = False
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem18.Text = "120%"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.AutoSize = False
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem19.Text = "130%"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.AutoSize = False
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem20.Text = "140%"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.AutoSize = False
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem21.Text = "150%"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.AutoSize = False
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem22.Text = "160%"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.AutoSize = False
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem23.Text = "170%"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.AutoSize = False
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem24.Text = "180%"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.AutoSize = False
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem25.Text = "190%"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.AutoSize = False
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem26.Text = "200%"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.AutoSize = False
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripMenuItem7.Text = "10%"
        '
        'cmAudioStream
        '
        Me.cmAudioStream.Name = "cmAudioStream"
        '
        'InteropVideoToolstrip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.ToolStripMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "InteropVideoToolstrip"
        Me.Size = New System.Drawing.Size(519, 31)
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.cmOpen.ResumeLayout(False)
        Me.cmAudioChannel.ResumeLayout(False)
        Me.cmPlayback.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents play As System.Windows.Forms.ToolStripButton
    Friend WithEvents pause As System.Windows.Forms.ToolStripButton
    Friend WithEvents rewind As System.Windows.Forms.ToolStripButton
    Friend WithEvents frameback As System.Windows.Forms.ToolStripButton
    Friend WithEvents frameforward As System.Windows.Forms.ToolStripButton
    Friend WithEvents forward As System.Windows.Forms.ToolStripButton
    Friend WithEvents lastshotcut As System.Windows.Forms.ToolStripButton
    Friend WithEvents nextshotcut As System.Windows.Forms.ToolStripButton
    Friend WithEvents incue As System.Windows.Forms.ToolStripButton
    Friend WithEvents outcue As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents offset As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents btnAudioStreams As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnOpaque As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAudioChannel As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnPlaybackSpeed As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents cmOpen As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents loadSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents exportSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents listfilters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents saveall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents close As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents deletevideoflag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents loadTC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmAudioChannel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RightChannelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StereoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftChannelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmPlayback As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmAudioStream As System.Windows.Forms.ContextMenuStrip

End Class
