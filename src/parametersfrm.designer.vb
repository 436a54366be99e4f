<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class parametersfrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(parametersfrm))
        Me.descriptionchk = New System.Windows.Forms.CheckBox()
        Me.Translucentchk = New System.Windows.Forms.CheckBox()
        Me.noselfshadowchk = New System.Windows.Forms.CheckBox()
        Me.noshadowschk = New System.Windows.Forms.CheckBox()
        Me.twosidedchk = New System.Windows.Forms.CheckBox()
        Me.forceoverlayschk = New System.Windows.Forms.CheckBox()
        Me.backsidedchk = New System.Windows.Forms.CheckBox()
        Me.forceshadowschk = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.unsmoothedTangentschk = New System.Windows.Forms.CheckBox()
        Me.nofogchk = New System.Windows.Forms.CheckBox()
        Me.mirrorchk = New System.Windows.Forms.CheckBox()
        Me.ForceOpaquechk = New System.Windows.Forms.CheckBox()
        Me.alphazeroclampchk = New System.Windows.Forms.CheckBox()
        Me.zeroclampchk = New System.Windows.Forms.CheckBox()
        Me.clampchk = New System.Windows.Forms.CheckBox()
        Me.nooverlayschk = New System.Windows.Forms.CheckBox()
        Me.addcheckedcmd = New System.Windows.Forms.Button()
        Me.descriptiontxt = New System.Windows.Forms.TextBox()
        Me.InputParametersbox = New System.Windows.Forms.GroupBox()
        Me.deformlist = New System.Windows.Forms.ComboBox()
        Me.deformchk = New System.Windows.Forms.CheckBox()
        Me.spectrumtxt = New System.Windows.Forms.TextBox()
        Me.spectrumchk = New System.Windows.Forms.CheckBox()
        Me.sortlist = New System.Windows.Forms.ComboBox()
        Me.sortchk = New System.Windows.Forms.CheckBox()
        Me.guisurftxt = New System.Windows.Forms.TextBox()
        Me.guisurfchk = New System.Windows.Forms.CheckBox()
        Me.closebtn = New System.Windows.Forms.Button()
        Me.surfparametersbox = New System.Windows.Forms.GroupBox()
        Me.moveableclipchk = New System.Windows.Forms.CheckBox()
        Me.sndemitedlbl = New System.Windows.Forms.Label()
        Me.mat_soundfxlist = New System.Windows.Forms.ComboBox()
        Me.nostepschk = New System.Windows.Forms.CheckBox()
        Me.ladderchk = New System.Windows.Forms.CheckBox()
        Me.nodamagechk = New System.Windows.Forms.CheckBox()
        Me.noimpactchk = New System.Windows.Forms.CheckBox()
        Me.collisionchk = New System.Windows.Forms.CheckBox()
        Me.slickchk = New System.Windows.Forms.CheckBox()
        Me.noFragmentchk = New System.Windows.Forms.CheckBox()
        Me.discretechk = New System.Windows.Forms.CheckBox()
        Me.qer_nocarvechk = New System.Windows.Forms.CheckBox()
        Me.areaportalchk = New System.Windows.Forms.CheckBox()
        Me.NullNormalchk = New System.Windows.Forms.CheckBox()
        Me.nonsolidchk = New System.Windows.Forms.CheckBox()
        Me.flashlighttriggerchk = New System.Windows.Forms.CheckBox()
        Me.aasobstaclechk = New System.Windows.Forms.CheckBox()
        Me.AASSolidchk = New System.Windows.Forms.CheckBox()
        Me.triggerchk = New System.Windows.Forms.CheckBox()
        Me.bloodchk = New System.Windows.Forms.CheckBox()
        Me.ikclipchk = New System.Windows.Forms.CheckBox()
        Me.MonsterClipchk = New System.Windows.Forms.CheckBox()
        Me.playerclipchk = New System.Windows.Forms.CheckBox()
        Me.waterchk = New System.Windows.Forms.CheckBox()
        Me.solidchk = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.InputParametersbox.SuspendLayout()
        Me.surfparametersbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'descriptionchk
        '
        Me.descriptionchk.AutoSize = True
        Me.descriptionchk.Location = New System.Drawing.Point(6, 46)
        Me.descriptionchk.Name = "descriptionchk"
        Me.descriptionchk.Size = New System.Drawing.Size(79, 17)
        Me.descriptionchk.TabIndex = 0
        Me.descriptionchk.Text = "&Description"
        Me.descriptionchk.UseVisualStyleBackColor = True
        '
        'Translucentchk
        '
        Me.Translucentchk.AutoSize = True
        Me.Translucentchk.Location = New System.Drawing.Point(6, 134)
        Me.Translucentchk.Name = "Translucentchk"
        Me.Translucentchk.Size = New System.Drawing.Size(82, 17)
        Me.Translucentchk.TabIndex = 1
        Me.Translucentchk.Text = "&Translucent"
        Me.Translucentchk.UseVisualStyleBackColor = True
        '
        'noselfshadowchk
        '
        Me.noselfshadowchk.AutoSize = True
        Me.noselfshadowchk.Location = New System.Drawing.Point(6, 42)
        Me.noselfshadowchk.Name = "noselfshadowchk"
        Me.noselfshadowchk.Size = New System.Drawing.Size(106, 17)
        Me.noselfshadowchk.TabIndex = 2
        Me.noselfshadowchk.Text = "No &Self shadows"
        Me.noselfshadowchk.UseVisualStyleBackColor = True
        '
        'noshadowschk
        '
        Me.noshadowschk.AutoSize = True
        Me.noshadowschk.Location = New System.Drawing.Point(6, 19)
        Me.noshadowschk.Name = "noshadowschk"
        Me.noshadowschk.Size = New System.Drawing.Size(85, 17)
        Me.noshadowschk.TabIndex = 3
        Me.noshadowschk.Text = "No &shadows"
        Me.noshadowschk.UseVisualStyleBackColor = True
        '
        'twosidedchk
        '
        Me.twosidedchk.AutoSize = True
        Me.twosidedchk.Location = New System.Drawing.Point(6, 249)
        Me.twosidedchk.Name = "twosidedchk"
        Me.twosidedchk.Size = New System.Drawing.Size(72, 17)
        Me.twosidedchk.TabIndex = 4
        Me.twosidedchk.Text = "&Twosided"
        Me.twosidedchk.UseVisualStyleBackColor = True
        '
        'forceoverlayschk
        '
        Me.forceoverlayschk.AutoSize = True
        Me.forceoverlayschk.Location = New System.Drawing.Point(6, 88)
        Me.forceoverlayschk.Name = "forceoverlayschk"
        Me.forceoverlayschk.Size = New System.Drawing.Size(92, 17)
        Me.forceoverlayschk.TabIndex = 5
        Me.forceoverlayschk.Text = "&Forceoverlays"
        Me.forceoverlayschk.UseVisualStyleBackColor = True
        '
        'backsidedchk
        '
        Me.backsidedchk.AutoSize = True
        Me.backsidedchk.Location = New System.Drawing.Point(5, 272)
        Me.backsidedchk.Name = "backsidedchk"
        Me.backsidedchk.Size = New System.Drawing.Size(76, 17)
        Me.backsidedchk.TabIndex = 6
        Me.backsidedchk.Text = "&Backsided"
        Me.backsidedchk.UseVisualStyleBackColor = True
        '
        'forceshadowschk
        '
        Me.forceshadowschk.AutoSize = True
        Me.forceshadowschk.Location = New System.Drawing.Point(6, 65)
        Me.forceshadowschk.Name = "forceshadowschk"
        Me.forceshadowschk.Size = New System.Drawing.Size(100, 17)
        Me.forceshadowschk.TabIndex = 7
        Me.forceshadowschk.Text = "&Force Shadows"
        Me.forceshadowschk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.unsmoothedTangentschk)
        Me.GroupBox1.Controls.Add(Me.nofogchk)
        Me.GroupBox1.Controls.Add(Me.mirrorchk)
        Me.GroupBox1.Controls.Add(Me.ForceOpaquechk)
        Me.GroupBox1.Controls.Add(Me.alphazeroclampchk)
        Me.GroupBox1.Controls.Add(Me.zeroclampchk)
        Me.GroupBox1.Controls.Add(Me.backsidedchk)
        Me.GroupBox1.Controls.Add(Me.clampchk)
        Me.GroupBox1.Controls.Add(Me.twosidedchk)
        Me.GroupBox1.Controls.Add(Me.nooverlayschk)
        Me.GroupBox1.Controls.Add(Me.forceshadowschk)
        Me.GroupBox1.Controls.Add(Me.Translucentchk)
        Me.GroupBox1.Controls.Add(Me.noshadowschk)
        Me.GroupBox1.Controls.Add(Me.forceoverlayschk)
        Me.GroupBox1.Controls.Add(Me.noselfshadowchk)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(175, 368)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Global Keywords"
        '
        'unsmoothedTangentschk
        '
        Me.unsmoothedTangentschk.AutoSize = True
        Me.unsmoothedTangentschk.Location = New System.Drawing.Point(6, 341)
        Me.unsmoothedTangentschk.Name = "unsmoothedTangentschk"
        Me.unsmoothedTangentschk.Size = New System.Drawing.Size(134, 17)
        Me.unsmoothedTangentschk.TabIndex = 16
        Me.unsmoothedTangentschk.Text = "&Unsmoothed Tangents"
        Me.unsmoothedTangentschk.UseVisualStyleBackColor = True
        '
        'nofogchk
        '
        Me.nofogchk.AutoSize = True
        Me.nofogchk.Location = New System.Drawing.Point(6, 318)
        Me.nofogchk.Name = "nofogchk"
        Me.nofogchk.Size = New System.Drawing.Size(61, 17)
        Me.nofogchk.TabIndex = 15
        Me.nofogchk.Text = "&No Fog"
        Me.nofogchk.UseVisualStyleBackColor = True
        '
        'mirrorchk
        '
        Me.mirrorchk.AutoSize = True
        Me.mirrorchk.Location = New System.Drawing.Point(5, 295)
        Me.mirrorchk.Name = "mirrorchk"
        Me.mirrorchk.Size = New System.Drawing.Size(52, 17)
        Me.mirrorchk.TabIndex = 14
        Me.mirrorchk.Text = "&Mirror"
        Me.mirrorchk.UseVisualStyleBackColor = True
        '
        'ForceOpaquechk
        '
        Me.ForceOpaquechk.AutoSize = True
        Me.ForceOpaquechk.Location = New System.Drawing.Point(6, 226)
        Me.ForceOpaquechk.Name = "ForceOpaquechk"
        Me.ForceOpaquechk.Size = New System.Drawing.Size(94, 17)
        Me.ForceOpaquechk.TabIndex = 13
        Me.ForceOpaquechk.Text = "&Force Opaque"
        Me.ForceOpaquechk.UseVisualStyleBackColor = True
        '
        'alphazeroclampchk
        '
        Me.alphazeroclampchk.AutoSize = True
        Me.alphazeroclampchk.Location = New System.Drawing.Point(5, 203)
        Me.alphazeroclampchk.Name = "alphazeroclampchk"
        Me.alphazeroclampchk.Size = New System.Drawing.Size(110, 17)
        Me.alphazeroclampchk.TabIndex = 12
        Me.alphazeroclampchk.Text = "&Alpha Zero Clamp"
        Me.alphazeroclampchk.UseVisualStyleBackColor = True
        '
        'zeroclampchk
        '
        Me.zeroclampchk.AutoSize = True
        Me.zeroclampchk.Location = New System.Drawing.Point(5, 180)
        Me.zeroclampchk.Name = "zeroclampchk"
        Me.zeroclampchk.Size = New System.Drawing.Size(80, 17)
        Me.zeroclampchk.TabIndex = 11
        Me.zeroclampchk.Text = "&Zero Clamp"
        Me.zeroclampchk.UseVisualStyleBackColor = True
        '
        'clampchk
        '
        Me.clampchk.AutoSize = True
        Me.clampchk.Location = New System.Drawing.Point(5, 157)
        Me.clampchk.Name = "clampchk"
        Me.clampchk.Size = New System.Drawing.Size(55, 17)
        Me.clampchk.TabIndex = 10
        Me.clampchk.Text = "&Clamp"
        Me.clampchk.UseVisualStyleBackColor = True
        '
        'nooverlayschk
        '
        Me.nooverlayschk.AutoSize = True
        Me.nooverlayschk.Location = New System.Drawing.Point(5, 111)
        Me.nooverlayschk.Name = "nooverlayschk"
        Me.nooverlayschk.Size = New System.Drawing.Size(82, 17)
        Me.nooverlayschk.TabIndex = 9
        Me.nooverlayschk.Text = "&No overlays"
        Me.nooverlayschk.UseVisualStyleBackColor = True
        '
        'addcheckedcmd
        '
        Me.addcheckedcmd.Location = New System.Drawing.Point(519, 386)
        Me.addcheckedcmd.Name = "addcheckedcmd"
        Me.addcheckedcmd.Size = New System.Drawing.Size(105, 23)
        Me.addcheckedcmd.TabIndex = 9
        Me.addcheckedcmd.Text = "Add &Checked"
        Me.addcheckedcmd.UseVisualStyleBackColor = True
        '
        'descriptiontxt
        '
        Me.descriptiontxt.Location = New System.Drawing.Point(91, 43)
        Me.descriptiontxt.Name = "descriptiontxt"
        Me.descriptiontxt.Size = New System.Drawing.Size(445, 20)
        Me.descriptiontxt.TabIndex = 8
        '
        'InputParametersbox
        '
        Me.InputParametersbox.Controls.Add(Me.deformlist)
        Me.InputParametersbox.Controls.Add(Me.deformchk)
        Me.InputParametersbox.Controls.Add(Me.spectrumtxt)
        Me.InputParametersbox.Controls.Add(Me.spectrumchk)
        Me.InputParametersbox.Controls.Add(Me.sortlist)
        Me.InputParametersbox.Controls.Add(Me.sortchk)
        Me.InputParametersbox.Controls.Add(Me.guisurftxt)
        Me.InputParametersbox.Controls.Add(Me.guisurfchk)
        Me.InputParametersbox.Controls.Add(Me.descriptionchk)
        Me.InputParametersbox.Controls.Add(Me.descriptiontxt)
        Me.InputParametersbox.Location = New System.Drawing.Point(193, 12)
        Me.InputParametersbox.Name = "InputParametersbox"
        Me.InputParametersbox.Size = New System.Drawing.Size(542, 174)
        Me.InputParametersbox.TabIndex = 10
        Me.InputParametersbox.TabStop = False
        Me.InputParametersbox.Text = "&Input Parameters"
        '
        'deformlist
        '
        Me.deformlist.FormattingEnabled = True
        Me.deformlist.Items.AddRange(New Object() {"sprite", "tube", "flare <size>", "expand <amount>", "move <amount>", "turbulent <table> <range> <timeoffset> <domain>", "eyeBall", "particle <particleDecl>", "particle2 <particleDecl>"})
        Me.deformlist.Location = New System.Drawing.Point(91, 148)
        Me.deformlist.Name = "deformlist"
        Me.deformlist.Size = New System.Drawing.Size(179, 21)
        Me.deformlist.TabIndex = 16
        '
        'deformchk
        '
        Me.deformchk.AutoSize = True
        Me.deformchk.Location = New System.Drawing.Point(6, 152)
        Me.deformchk.Name = "deformchk"
        Me.deformchk.Size = New System.Drawing.Size(60, 17)
        Me.deformchk.TabIndex = 15
        Me.deformchk.Text = "&Deform"
        Me.deformchk.UseVisualStyleBackColor = True
        '
        'spectrumtxt
        '
        Me.spectrumtxt.Location = New System.Drawing.Point(91, 122)
        Me.spectrumtxt.Name = "spectrumtxt"
        Me.spectrumtxt.Size = New System.Drawing.Size(445, 20)
        Me.spectrumtxt.TabIndex = 14
        '
        'spectrumchk
        '
        Me.spectrumchk.AutoSize = True
        Me.spectrumchk.Location = New System.Drawing.Point(6, 122)
        Me.spectrumchk.Name = "spectrumchk"
        Me.spectrumchk.Size = New System.Drawing.Size(71, 17)
        Me.spectrumchk.TabIndex = 13
        Me.spectrumchk.Text = "&Spectrum"
        Me.spectrumchk.UseVisualStyleBackColor = True
        '
        'sortlist
        '
        Me.sortlist.FormattingEnabled = True
        Me.sortlist.Items.AddRange(New Object() {"subview", "opaque", "decal", "far ", "medium ", "close ", "almostNearest", "nearest", "postProcess"})
        Me.sortlist.Location = New System.Drawing.Point(91, 95)
        Me.sortlist.Name = "sortlist"
        Me.sortlist.Size = New System.Drawing.Size(179, 21)
        Me.sortlist.TabIndex = 12
        '
        'sortchk
        '
        Me.sortchk.AutoSize = True
        Me.sortchk.Location = New System.Drawing.Point(6, 99)
        Me.sortchk.Name = "sortchk"
        Me.sortchk.Size = New System.Drawing.Size(45, 17)
        Me.sortchk.TabIndex = 11
        Me.sortchk.Text = "&Sort"
        Me.sortchk.UseVisualStyleBackColor = True
        '
        'guisurftxt
        '
        Me.guisurftxt.Location = New System.Drawing.Point(91, 69)
        Me.guisurftxt.Name = "guisurftxt"
        Me.guisurftxt.Size = New System.Drawing.Size(445, 20)
        Me.guisurftxt.TabIndex = 10
        '
        'guisurfchk
        '
        Me.guisurfchk.AutoSize = True
        Me.guisurfchk.Location = New System.Drawing.Point(6, 72)
        Me.guisurfchk.Name = "guisurfchk"
        Me.guisurfchk.Size = New System.Drawing.Size(80, 17)
        Me.guisurfchk.TabIndex = 9
        Me.guisurfchk.Text = "&Gui surface"
        Me.guisurfchk.UseVisualStyleBackColor = True
        '
        'closebtn
        '
        Me.closebtn.Location = New System.Drawing.Point(636, 386)
        Me.closebtn.Name = "closebtn"
        Me.closebtn.Size = New System.Drawing.Size(105, 23)
        Me.closebtn.TabIndex = 11
        Me.closebtn.Text = "&Close"
        Me.closebtn.UseVisualStyleBackColor = True
        '
        'surfparametersbox
        '
        Me.surfparametersbox.Controls.Add(Me.moveableclipchk)
        Me.surfparametersbox.Controls.Add(Me.sndemitedlbl)
        Me.surfparametersbox.Controls.Add(Me.mat_soundfxlist)
        Me.surfparametersbox.Controls.Add(Me.nostepschk)
        Me.surfparametersbox.Controls.Add(Me.ladderchk)
        Me.surfparametersbox.Controls.Add(Me.nodamagechk)
        Me.surfparametersbox.Controls.Add(Me.noimpactchk)
        Me.surfparametersbox.Controls.Add(Me.collisionchk)
        Me.surfparametersbox.Controls.Add(Me.slickchk)
        Me.surfparametersbox.Controls.Add(Me.noFragmentchk)
        Me.surfparametersbox.Controls.Add(Me.discretechk)
        Me.surfparametersbox.Controls.Add(Me.qer_nocarvechk)
        Me.surfparametersbox.Controls.Add(Me.areaportalchk)
        Me.surfparametersbox.Controls.Add(Me.NullNormalchk)
        Me.surfparametersbox.Controls.Add(Me.nonsolidchk)
        Me.surfparametersbox.Controls.Add(Me.flashlighttriggerchk)
        Me.surfparametersbox.Controls.Add(Me.aasobstaclechk)
        Me.surfparametersbox.Controls.Add(Me.AASSolidchk)
        Me.surfparametersbox.Controls.Add(Me.triggerchk)
        Me.surfparametersbox.Controls.Add(Me.bloodchk)
        Me.surfparametersbox.Controls.Add(Me.ikclipchk)
        Me.surfparametersbox.Controls.Add(Me.MonsterClipchk)
        Me.surfparametersbox.Controls.Add(Me.playerclipchk)
        Me.surfparametersbox.Controls.Add(Me.waterchk)
        Me.surfparametersbox.Controls.Add(Me.solidchk)
        Me.surfparametersbox.Location = New System.Drawing.Point(194, 193)
        Me.surfparametersbox.Name = "surfparametersbox"
        Me.surfparametersbox.Size = New System.Drawing.Size(547, 185)
        Me.surfparametersbox.TabIndex = 12
        Me.surfparametersbox.TabStop = False
        Me.surfparametersbox.Text = "&Surface Parameters"
        '
        'moveableclipchk
        '
        Me.moveableclipchk.AutoSize = True
        Me.moveableclipchk.Location = New System.Drawing.Point(5, 111)
        Me.moveableclipchk.Name = "moveableclipchk"
        Me.moveableclipchk.Size = New System.Drawing.Size(89, 17)
        Me.moveableclipchk.TabIndex = 41
        Me.moveableclipchk.Text = "&Moveableclip"
        Me.moveableclipchk.UseVisualStyleBackColor = True
        '
        'sndemitedlbl
        '
        Me.sndemitedlbl.AutoSize = True
        Me.sndemitedlbl.Location = New System.Drawing.Point(394, 42)
        Me.sndemitedlbl.Name = "sndemitedlbl"
        Me.sndemitedlbl.Size = New System.Drawing.Size(73, 13)
        Me.sndemitedlbl.TabIndex = 40
        Me.sndemitedlbl.Text = "Sound Emited"
        '
        'mat_soundfxlist
        '
        Me.mat_soundfxlist.FormattingEnabled = True
        Me.mat_soundfxlist.Items.AddRange(New Object() {"(none)", "metal", "stone", "flesh", "wood", "cardboard", "liquid", "glass", "plastic", "ricochet", "surftype10 ", "surftype11 ", "surftype12 ", "surftype13 ", "surftype14 ", "surftype15 "})
        Me.mat_soundfxlist.Location = New System.Drawing.Point(397, 61)
        Me.mat_soundfxlist.Name = "mat_soundfxlist"
        Me.mat_soundfxlist.Size = New System.Drawing.Size(144, 21)
        Me.mat_soundfxlist.TabIndex = 39
        '
        'nostepschk
        '
        Me.nostepschk.AutoSize = True
        Me.nostepschk.Location = New System.Drawing.Point(397, 19)
        Me.nostepschk.Name = "nostepschk"
        Me.nostepschk.Size = New System.Drawing.Size(65, 17)
        Me.nostepschk.TabIndex = 38
        Me.nostepschk.Text = "&Nosteps"
        Me.nostepschk.UseVisualStyleBackColor = True
        '
        'ladderchk
        '
        Me.ladderchk.AutoSize = True
        Me.ladderchk.Location = New System.Drawing.Point(266, 157)
        Me.ladderchk.Name = "ladderchk"
        Me.ladderchk.Size = New System.Drawing.Size(59, 17)
        Me.ladderchk.TabIndex = 37
        Me.ladderchk.Text = "&Ladder"
        Me.ladderchk.UseVisualStyleBackColor = True
        '
        'nodamagechk
        '
        Me.nodamagechk.AutoSize = True
        Me.nodamagechk.Location = New System.Drawing.Point(266, 134)
        Me.nodamagechk.Name = "nodamagechk"
        Me.nodamagechk.Size = New System.Drawing.Size(78, 17)
        Me.nodamagechk.TabIndex = 36
        Me.nodamagechk.Text = "&Nodamage"
        Me.nodamagechk.UseVisualStyleBackColor = True
        '
        'noimpactchk
        '
        Me.noimpactchk.AutoSize = True
        Me.noimpactchk.Location = New System.Drawing.Point(266, 111)
        Me.noimpactchk.Name = "noimpactchk"
        Me.noimpactchk.Size = New System.Drawing.Size(71, 17)
        Me.noimpactchk.TabIndex = 35
        Me.noimpactchk.Text = "&Noimpact"
        Me.noimpactchk.UseVisualStyleBackColor = True
        '
        'collisionchk
        '
        Me.collisionchk.AutoSize = True
        Me.collisionchk.Location = New System.Drawing.Point(266, 88)
        Me.collisionchk.Name = "collisionchk"
        Me.collisionchk.Size = New System.Drawing.Size(64, 17)
        Me.collisionchk.TabIndex = 34
        Me.collisionchk.Text = "&Collision"
        Me.collisionchk.UseVisualStyleBackColor = True
        '
        'slickchk
        '
        Me.slickchk.AutoSize = True
        Me.slickchk.Location = New System.Drawing.Point(266, 65)
        Me.slickchk.Name = "slickchk"
        Me.slickchk.Size = New System.Drawing.Size(49, 17)
        Me.slickchk.TabIndex = 33
        Me.slickchk.Text = "&Slick"
        Me.slickchk.UseVisualStyleBackColor = True
        '
        'noFragmentchk
        '
        Me.noFragmentchk.AutoSize = True
        Me.noFragmentchk.Location = New System.Drawing.Point(266, 42)
        Me.noFragmentchk.Name = "noFragmentchk"
        Me.noFragmentchk.Size = New System.Drawing.Size(84, 17)
        Me.noFragmentchk.TabIndex = 32
        Me.noFragmentchk.Text = "&NoFragment"
        Me.noFragmentchk.UseVisualStyleBackColor = True
        '
        'discretechk
        '
        Me.discretechk.AutoSize = True
        Me.discretechk.Location = New System.Drawing.Point(266, 19)
        Me.discretechk.Name = "discretechk"
        Me.discretechk.Size = New System.Drawing.Size(65, 17)
        Me.discretechk.TabIndex = 31
        Me.discretechk.Text = "&Discrete"
        Me.discretechk.UseVisualStyleBackColor = True
        '
        'qer_nocarvechk
        '
        Me.qer_nocarvechk.AutoSize = True
        Me.qer_nocarvechk.Location = New System.Drawing.Point(130, 157)
        Me.qer_nocarvechk.Name = "qer_nocarvechk"
        Me.qer_nocarvechk.Size = New System.Drawing.Size(88, 17)
        Me.qer_nocarvechk.TabIndex = 30
        Me.qer_nocarvechk.Text = "&Qer_nocarve"
        Me.qer_nocarvechk.UseVisualStyleBackColor = True
        '
        'areaportalchk
        '
        Me.areaportalchk.AutoSize = True
        Me.areaportalchk.Location = New System.Drawing.Point(130, 134)
        Me.areaportalchk.Name = "areaportalchk"
        Me.areaportalchk.Size = New System.Drawing.Size(74, 17)
        Me.areaportalchk.TabIndex = 29
        Me.areaportalchk.Text = "&Areaportal"
        Me.areaportalchk.UseVisualStyleBackColor = True
        '
        'NullNormalchk
        '
        Me.NullNormalchk.AutoSize = True
        Me.NullNormalchk.Location = New System.Drawing.Point(130, 111)
        Me.NullNormalchk.Name = "NullNormalchk"
        Me.NullNormalchk.Size = New System.Drawing.Size(80, 17)
        Me.NullNormalchk.TabIndex = 28
        Me.NullNormalchk.Text = "&Null Normal"
        Me.NullNormalchk.UseVisualStyleBackColor = True
        '
        'nonsolidchk
        '
        Me.nonsolidchk.AutoSize = True
        Me.nonsolidchk.Location = New System.Drawing.Point(130, 91)
        Me.nonsolidchk.Name = "nonsolidchk"
        Me.nonsolidchk.Size = New System.Drawing.Size(67, 17)
        Me.nonsolidchk.TabIndex = 27
        Me.nonsolidchk.Text = "&Nonsolid"
        Me.nonsolidchk.UseVisualStyleBackColor = True
        '
        'flashlighttriggerchk
        '
        Me.flashlighttriggerchk.AutoSize = True
        Me.flashlighttriggerchk.Location = New System.Drawing.Point(130, 68)
        Me.flashlighttriggerchk.Name = "flashlighttriggerchk"
        Me.flashlighttriggerchk.Size = New System.Drawing.Size(102, 17)
        Me.flashlighttriggerchk.TabIndex = 26
        Me.flashlighttriggerchk.Text = "&Flashlight trigger"
        Me.flashlighttriggerchk.UseVisualStyleBackColor = True
        '
        'aasobstaclechk
        '
        Me.aasobstaclechk.AutoSize = True
        Me.aasobstaclechk.Location = New System.Drawing.Point(130, 42)
        Me.aasobstaclechk.Name = "aasobstaclechk"
        Me.aasobstaclechk.Size = New System.Drawing.Size(92, 17)
        Me.aasobstaclechk.TabIndex = 25
        Me.aasobstaclechk.Text = "&AAS Obstacle"
        Me.aasobstaclechk.UseVisualStyleBackColor = True
        '
        'AASSolidchk
        '
        Me.AASSolidchk.AutoSize = True
        Me.AASSolidchk.Location = New System.Drawing.Point(130, 19)
        Me.AASSolidchk.Name = "AASSolidchk"
        Me.AASSolidchk.Size = New System.Drawing.Size(73, 17)
        Me.AASSolidchk.TabIndex = 24
        Me.AASSolidchk.Text = "&AAS Solid"
        Me.AASSolidchk.UseVisualStyleBackColor = True
        '
        'triggerchk
        '
        Me.triggerchk.AutoSize = True
        Me.triggerchk.Location = New System.Drawing.Point(5, 157)
        Me.triggerchk.Name = "triggerchk"
        Me.triggerchk.Size = New System.Drawing.Size(59, 17)
        Me.triggerchk.TabIndex = 23
        Me.triggerchk.Text = "&Trigger"
        Me.triggerchk.UseVisualStyleBackColor = True
        '
        'bloodchk
        '
        Me.bloodchk.AutoSize = True
        Me.bloodchk.Location = New System.Drawing.Point(397, 91)
        Me.bloodchk.Name = "bloodchk"
        Me.bloodchk.Size = New System.Drawing.Size(53, 17)
        Me.bloodchk.TabIndex = 22
        Me.bloodchk.Text = "&Blood"
        Me.bloodchk.UseVisualStyleBackColor = True
        '
        'ikclipchk
        '
        Me.ikclipchk.AutoSize = True
        Me.ikclipchk.Location = New System.Drawing.Point(5, 134)
        Me.ikclipchk.Name = "ikclipchk"
        Me.ikclipchk.Size = New System.Drawing.Size(56, 17)
        Me.ikclipchk.TabIndex = 21
        Me.ikclipchk.Text = "&IK Clip"
        Me.ikclipchk.UseVisualStyleBackColor = True
        '
        'MonsterClipchk
        '
        Me.MonsterClipchk.AutoSize = True
        Me.MonsterClipchk.Location = New System.Drawing.Point(5, 88)
        Me.MonsterClipchk.Name = "MonsterClipchk"
        Me.MonsterClipchk.Size = New System.Drawing.Size(84, 17)
        Me.MonsterClipchk.TabIndex = 20
        Me.MonsterClipchk.Text = "&Monster Clip"
        Me.MonsterClipchk.UseVisualStyleBackColor = True
        '
        'playerclipchk
        '
        Me.playerclipchk.AutoSize = True
        Me.playerclipchk.Location = New System.Drawing.Point(6, 65)
        Me.playerclipchk.Name = "playerclipchk"
        Me.playerclipchk.Size = New System.Drawing.Size(74, 17)
        Me.playerclipchk.TabIndex = 19
        Me.playerclipchk.Text = "&Player clip"
        Me.playerclipchk.UseVisualStyleBackColor = True
        '
        'waterchk
        '
        Me.waterchk.AutoSize = True
        Me.waterchk.Location = New System.Drawing.Point(6, 42)
        Me.waterchk.Name = "waterchk"
        Me.waterchk.Size = New System.Drawing.Size(55, 17)
        Me.waterchk.TabIndex = 18
        Me.waterchk.Text = "&Water"
        Me.waterchk.UseVisualStyleBackColor = True
        '
        'solidchk
        '
        Me.solidchk.AutoSize = True
        Me.solidchk.Location = New System.Drawing.Point(6, 19)
        Me.solidchk.Name = "solidchk"
        Me.solidchk.Size = New System.Drawing.Size(49, 17)
        Me.solidchk.TabIndex = 17
        Me.solidchk.Text = "&Solid"
        Me.solidchk.UseVisualStyleBackColor = True
        '
        'parametersfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 417)
        Me.Controls.Add(Me.surfparametersbox)
        Me.Controls.Add(Me.closebtn)
        Me.Controls.Add(Me.InputParametersbox)
        Me.Controls.Add(Me.addcheckedcmd)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "parametersfrm"
        Me.Text = "Add Material Paramaters"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.InputParametersbox.ResumeLayout(False)
        Me.InputParametersbox.PerformLayout()
        Me.surfparametersbox.ResumeLayout(False)
        Me.surfparametersbox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents descriptionchk As System.Windows.Forms.CheckBox
    Friend WithEvents Translucentchk As System.Windows.Forms.CheckBox
    Friend WithEvents noselfshadowchk As System.Windows.Forms.CheckBox
    Friend WithEvents noshadowschk As System.Windows.Forms.CheckBox
    Friend WithEvents twosidedchk As System.Windows.Forms.CheckBox
    Friend WithEvents forceoverlayschk As System.Windows.Forms.CheckBox
    Friend WithEvents backsidedchk As System.Windows.Forms.CheckBox
    Friend WithEvents forceshadowschk As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents addcheckedcmd As System.Windows.Forms.Button
    Friend WithEvents descriptiontxt As System.Windows.Forms.TextBox
    Friend WithEvents alphazeroclampchk As System.Windows.Forms.CheckBox
    Friend WithEvents zeroclampchk As System.Windows.Forms.CheckBox
    Friend WithEvents clampchk As System.Windows.Forms.CheckBox
    Friend WithEvents nooverlayschk As System.Windows.Forms.CheckBox
    Friend WithEvents unsmoothedTangentschk As System.Windows.Forms.CheckBox
    Friend WithEvents nofogchk As System.Windows.Forms.CheckBox
    Friend WithEvents mirrorchk As System.Windows.Forms.CheckBox
    Friend WithEvents ForceOpaquechk As System.Windows.Forms.CheckBox
    Friend WithEvents InputParametersbox As System.Windows.Forms.GroupBox
    Friend WithEvents guisurftxt As System.Windows.Forms.TextBox
    Friend WithEvents guisurfchk As System.Windows.Forms.CheckBox
    Friend WithEvents sortlist As System.Windows.Forms.ComboBox
    Friend WithEvents sortchk As System.Windows.Forms.CheckBox
    Friend WithEvents spectrumtxt As System.Windows.Forms.TextBox
    Friend WithEvents spectrumchk As System.Windows.Forms.CheckBox
    Friend WithEvents deformlist As System.Windows.Forms.ComboBox
    Friend WithEvents deformchk As System.Windows.Forms.CheckBox
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents surfparametersbox As System.Windows.Forms.GroupBox
    Friend WithEvents nonsolidchk As System.Windows.Forms.CheckBox
    Friend WithEvents flashlighttriggerchk As System.Windows.Forms.CheckBox
    Friend WithEvents aasobstaclechk As System.Windows.Forms.CheckBox
    Friend WithEvents AASSolidchk As System.Windows.Forms.CheckBox
    Friend WithEvents triggerchk As System.Windows.Forms.CheckBox
    Friend WithEvents bloodchk As System.Windows.Forms.CheckBox
    Friend WithEvents ikclipchk As System.Windows.Forms.CheckBox
    Friend WithEvents MonsterClipchk As System.Windows.Forms.CheckBox
    Friend WithEvents playerclipchk As System.Windows.Forms.CheckBox
    Friend WithEvents waterchk As System.Windows.Forms.CheckBox
    Friend WithEvents solidchk As System.Windows.Forms.CheckBox
    Friend WithEvents qer_nocarvechk As System.Windows.Forms.CheckBox
    Friend WithEvents areaportalchk As System.Windows.Forms.CheckBox
    Friend WithEvents NullNormalchk As System.Windows.Forms.CheckBox
    Friend WithEvents ladderchk As System.Windows.Forms.CheckBox
    Friend WithEvents nodamagechk As System.Windows.Forms.CheckBox
    Friend WithEvents noimpactchk As System.Windows.Forms.CheckBox
    Friend WithEvents collisionchk As System.Windows.Forms.CheckBox
    Friend WithEvents slickchk As System.Windows.Forms.CheckBox
    Friend WithEvents noFragmentchk As System.Windows.Forms.CheckBox
    Friend WithEvents discretechk As System.Windows.Forms.CheckBox
    Friend WithEvents mat_soundfxlist As System.Windows.Forms.ComboBox
    Friend WithEvents nostepschk As System.Windows.Forms.CheckBox
    Friend WithEvents sndemitedlbl As System.Windows.Forms.Label
    Friend WithEvents moveableclipchk As System.Windows.Forms.CheckBox
End Class
