<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.d3basepathtxt = New System.Windows.Forms.TextBox()
        Me.d3basepathcmd = New System.Windows.Forms.Button()
        Me.filesgroupbox = New System.Windows.Forms.GroupBox()
        Me.fontsgroupbox = New System.Windows.Forms.GroupBox()
        Me.fonttestlbl = New System.Windows.Forms.Label()
        Me.Fontcmd = New System.Windows.Forms.Button()
        Me.fontcolorcmd = New System.Windows.Forms.Button()
        Me.fontcolorpic = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.okcmd = New System.Windows.Forms.Button()
        Me.FolderDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.textlengthlbl = New System.Windows.Forms.Label()
        Me.filesgroupbox.SuspendLayout()
        Me.fontsgroupbox.SuspendLayout()
        CType(Me.fontcolorpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Doom3\base path"
        '
        'd3basepathtxt
        '
        Me.d3basepathtxt.Location = New System.Drawing.Point(6, 32)
        Me.d3basepathtxt.Name = "d3basepathtxt"
        Me.d3basepathtxt.Size = New System.Drawing.Size(347, 20)
        Me.d3basepathtxt.TabIndex = 1
        Me.d3basepathtxt.Text = "C:\doom3\base"
        '
        'd3basepathcmd
        '
        Me.d3basepathcmd.Location = New System.Drawing.Point(359, 32)
        Me.d3basepathcmd.Name = "d3basepathcmd"
        Me.d3basepathcmd.Size = New System.Drawing.Size(41, 20)
        Me.d3basepathcmd.TabIndex = 2
        Me.d3basepathcmd.Text = "..."
        Me.d3basepathcmd.UseVisualStyleBackColor = True
        '
        'filesgroupbox
        '
        Me.filesgroupbox.Controls.Add(Me.d3basepathcmd)
        Me.filesgroupbox.Controls.Add(Me.d3basepathtxt)
        Me.filesgroupbox.Controls.Add(Me.Label1)
        Me.filesgroupbox.Location = New System.Drawing.Point(12, 12)
        Me.filesgroupbox.Name = "filesgroupbox"
        Me.filesgroupbox.Size = New System.Drawing.Size(406, 65)
        Me.filesgroupbox.TabIndex = 3
        Me.filesgroupbox.TabStop = False
        Me.filesgroupbox.Text = "&Files"
        '
        'fontsgroupbox
        '
        Me.fontsgroupbox.Controls.Add(Me.fonttestlbl)
        Me.fontsgroupbox.Controls.Add(Me.Fontcmd)
        Me.fontsgroupbox.Controls.Add(Me.fontcolorcmd)
        Me.fontsgroupbox.Controls.Add(Me.fontcolorpic)
        Me.fontsgroupbox.Location = New System.Drawing.Point(12, 84)
        Me.fontsgroupbox.Name = "fontsgroupbox"
        Me.fontsgroupbox.Size = New System.Drawing.Size(190, 93)
        Me.fontsgroupbox.TabIndex = 4
        Me.fontsgroupbox.TabStop = False
        Me.fontsgroupbox.Text = "&Format"
        '
        'fonttestlbl
        '
        Me.fonttestlbl.AutoSize = True
        Me.fonttestlbl.Location = New System.Drawing.Point(111, 49)
        Me.fonttestlbl.Name = "fonttestlbl"
        Me.fonttestlbl.Size = New System.Drawing.Size(44, 13)
        Me.fonttestlbl.TabIndex = 3
        Me.fonttestlbl.Text = "Doom 3"
        '
        'Fontcmd
        '
        Me.Fontcmd.Location = New System.Drawing.Point(6, 49)
        Me.Fontcmd.Name = "Fontcmd"
        Me.Fontcmd.Size = New System.Drawing.Size(75, 23)
        Me.Fontcmd.TabIndex = 2
        Me.Fontcmd.Text = "&Font "
        Me.Fontcmd.UseVisualStyleBackColor = True
        '
        'fontcolorcmd
        '
        Me.fontcolorcmd.Location = New System.Drawing.Point(7, 20)
        Me.fontcolorcmd.Name = "fontcolorcmd"
        Me.fontcolorcmd.Size = New System.Drawing.Size(75, 23)
        Me.fontcolorcmd.TabIndex = 1
        Me.fontcolorcmd.Text = "Font &Color"
        Me.fontcolorcmd.UseVisualStyleBackColor = True
        '
        'fontcolorpic
        '
        Me.fontcolorpic.BackColor = System.Drawing.SystemColors.ControlText
        Me.fontcolorpic.Location = New System.Drawing.Point(114, 20)
        Me.fontcolorpic.Name = "fontcolorpic"
        Me.fontcolorpic.Size = New System.Drawing.Size(70, 24)
        Me.fontcolorpic.TabIndex = 0
        Me.fontcolorpic.TabStop = False
        '
        'okcmd
        '
        Me.okcmd.Location = New System.Drawing.Point(397, 154)
        Me.okcmd.Name = "okcmd"
        Me.okcmd.Size = New System.Drawing.Size(75, 23)
        Me.okcmd.TabIndex = 5
        Me.okcmd.Text = "Ok"
        Me.okcmd.UseVisualStyleBackColor = True
        '
        'textlengthlbl
        '
        Me.textlengthlbl.AutoSize = True
        Me.textlengthlbl.Location = New System.Drawing.Point(290, 115)
        Me.textlengthlbl.Name = "textlengthlbl"
        Me.textlengthlbl.Size = New System.Drawing.Size(42, 13)
        Me.textlengthlbl.TabIndex = 6
        Me.textlengthlbl.Text = "hidden!"
        Me.textlengthlbl.Visible = False
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 188)
        Me.ControlBox = False
        Me.Controls.Add(Me.textlengthlbl)
        Me.Controls.Add(Me.okcmd)
        Me.Controls.Add(Me.fontsgroupbox)
        Me.Controls.Add(Me.filesgroupbox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Settings"
        Me.ShowInTaskbar = False
        Me.Text = "Settings"
        Me.filesgroupbox.ResumeLayout(False)
        Me.filesgroupbox.PerformLayout()
        Me.fontsgroupbox.ResumeLayout(False)
        Me.fontsgroupbox.PerformLayout()
        CType(Me.fontcolorpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents d3basepathtxt As System.Windows.Forms.TextBox
    Friend WithEvents d3basepathcmd As System.Windows.Forms.Button
    Friend WithEvents filesgroupbox As System.Windows.Forms.GroupBox
    Friend WithEvents fontsgroupbox As System.Windows.Forms.GroupBox
    Friend WithEvents Fontcmd As System.Windows.Forms.Button
    Friend WithEvents fontcolorcmd As System.Windows.Forms.Button
    Friend WithEvents fontcolorpic As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents fonttestlbl As System.Windows.Forms.Label
    Friend WithEvents okcmd As System.Windows.Forms.Button
    Friend WithEvents FolderDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents textlengthlbl As System.Windows.Forms.Label
End Class
