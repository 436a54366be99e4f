<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class creatematfrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(creatematfrm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.matpathlbl = New System.Windows.Forms.Label()
        Me.matpathtxt = New System.Windows.Forms.TextBox()
        Me.dmap_path_lbl = New System.Windows.Forms.Label()
        Me.dmaplbl = New System.Windows.Forms.Label()
        Me.spec_map_path_lbl = New System.Windows.Forms.Label()
        Me.Bumpmap_path_lbl = New System.Windows.Forms.Label()
        Me.specularmapchk = New System.Windows.Forms.CheckBox()
        Me.bumpmapchk = New System.Windows.Forms.CheckBox()
        Me.genmaterial = New System.Windows.Forms.Button()
        Me.open_tga_dlg = New System.Windows.Forms.OpenFileDialog()
        Me.closecmd = New System.Windows.Forms.Button()
        Me.searchcmd = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.searchcmd)
        Me.GroupBox1.Controls.Add(Me.matpathlbl)
        Me.GroupBox1.Controls.Add(Me.matpathtxt)
        Me.GroupBox1.Controls.Add(Me.dmap_path_lbl)
        Me.GroupBox1.Controls.Add(Me.dmaplbl)
        Me.GroupBox1.Controls.Add(Me.spec_map_path_lbl)
        Me.GroupBox1.Controls.Add(Me.Bumpmap_path_lbl)
        Me.GroupBox1.Controls.Add(Me.specularmapchk)
        Me.GroupBox1.Controls.Add(Me.bumpmapchk)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 155)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Basic Material Parameters"
        '
        'matpathlbl
        '
        Me.matpathlbl.AutoSize = True
        Me.matpathlbl.Location = New System.Drawing.Point(10, 20)
        Me.matpathlbl.Name = "matpathlbl"
        Me.matpathlbl.Size = New System.Drawing.Size(159, 26)
        Me.matpathlbl.TabIndex = 8
        Me.matpathlbl.Text = "Path to diffuse map under /base" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dont add _d or .tga"
        '
        'matpathtxt
        '
        Me.matpathtxt.Location = New System.Drawing.Point(203, 20)
        Me.matpathtxt.Name = "matpathtxt"
        Me.matpathtxt.Size = New System.Drawing.Size(297, 20)
        Me.matpathtxt.TabIndex = 7
        Me.matpathtxt.Text = "textures/custom/sample"
        '
        'dmap_path_lbl
        '
        Me.dmap_path_lbl.AutoSize = True
        Me.dmap_path_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dmap_path_lbl.Location = New System.Drawing.Point(175, 73)
        Me.dmap_path_lbl.Name = "dmap_path_lbl"
        Me.dmap_path_lbl.Size = New System.Drawing.Size(100, 15)
        Me.dmap_path_lbl.TabIndex = 6
        Me.dmap_path_lbl.Text = "Diffusemap not set."
        '
        'dmaplbl
        '
        Me.dmaplbl.AutoSize = True
        Me.dmaplbl.Location = New System.Drawing.Point(6, 73)
        Me.dmaplbl.Name = "dmaplbl"
        Me.dmaplbl.Size = New System.Drawing.Size(163, 13)
        Me.dmaplbl.TabIndex = 5
        Me.dmaplbl.Text = "Di&ffuse Map (under doom3/base)"
        '
        'spec_map_path_lbl
        '
        Me.spec_map_path_lbl.AutoSize = True
        Me.spec_map_path_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spec_map_path_lbl.Location = New System.Drawing.Point(175, 132)
        Me.spec_map_path_lbl.Name = "spec_map_path_lbl"
        Me.spec_map_path_lbl.Size = New System.Drawing.Size(126, 15)
        Me.spec_map_path_lbl.TabIndex = 3
        Me.spec_map_path_lbl.Text = "Specular Map not found."
        '
        'Bumpmap_path_lbl
        '
        Me.Bumpmap_path_lbl.AutoSize = True
        Me.Bumpmap_path_lbl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Bumpmap_path_lbl.Location = New System.Drawing.Point(175, 109)
        Me.Bumpmap_path_lbl.Name = "Bumpmap_path_lbl"
        Me.Bumpmap_path_lbl.Size = New System.Drawing.Size(107, 15)
        Me.Bumpmap_path_lbl.TabIndex = 2
        Me.Bumpmap_path_lbl.Text = "Bumpmap not found."
        '
        'specularmapchk
        '
        Me.specularmapchk.AutoSize = True
        Me.specularmapchk.Location = New System.Drawing.Point(7, 132)
        Me.specularmapchk.Name = "specularmapchk"
        Me.specularmapchk.Size = New System.Drawing.Size(92, 17)
        Me.specularmapchk.TabIndex = 1
        Me.specularmapchk.Text = "Specular Map"
        Me.specularmapchk.UseVisualStyleBackColor = True
        '
        'bumpmapchk
        '
        Me.bumpmapchk.AutoSize = True
        Me.bumpmapchk.Location = New System.Drawing.Point(7, 109)
        Me.bumpmapchk.Name = "bumpmapchk"
        Me.bumpmapchk.Size = New System.Drawing.Size(77, 17)
        Me.bumpmapchk.TabIndex = 0
        Me.bumpmapchk.Text = "Bump Map"
        Me.bumpmapchk.UseVisualStyleBackColor = True
        '
        'genmaterial
        '
        Me.genmaterial.Location = New System.Drawing.Point(450, 177)
        Me.genmaterial.Name = "genmaterial"
        Me.genmaterial.Size = New System.Drawing.Size(115, 23)
        Me.genmaterial.TabIndex = 1
        Me.genmaterial.Text = "&Generate Material"
        Me.genmaterial.UseVisualStyleBackColor = True
        '
        'open_tga_dlg
        '
        Me.open_tga_dlg.Filter = "TGA Textures (*.tga)|*.tga"
        '
        'closecmd
        '
        Me.closecmd.Location = New System.Drawing.Point(369, 177)
        Me.closecmd.Name = "closecmd"
        Me.closecmd.Size = New System.Drawing.Size(75, 23)
        Me.closecmd.TabIndex = 2
        Me.closecmd.Text = "&Close"
        Me.closecmd.UseVisualStyleBackColor = True
        '
        'searchcmd
        '
        Me.searchcmd.Location = New System.Drawing.Point(507, 20)
        Me.searchcmd.Name = "searchcmd"
        Me.searchcmd.Size = New System.Drawing.Size(39, 23)
        Me.searchcmd.TabIndex = 9
        Me.searchcmd.Text = "..."
        Me.searchcmd.UseVisualStyleBackColor = True
        '
        'creatematfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 212)
        Me.ControlBox = False
        Me.Controls.Add(Me.closecmd)
        Me.Controls.Add(Me.genmaterial)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "creatematfrm"
        Me.Text = "Create Basic Material"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents spec_map_path_lbl As System.Windows.Forms.Label
    Friend WithEvents Bumpmap_path_lbl As System.Windows.Forms.Label
    Friend WithEvents specularmapchk As System.Windows.Forms.CheckBox
    Friend WithEvents bumpmapchk As System.Windows.Forms.CheckBox
    Friend WithEvents genmaterial As System.Windows.Forms.Button
    Friend WithEvents dmaplbl As System.Windows.Forms.Label
    Friend WithEvents open_tga_dlg As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dmap_path_lbl As System.Windows.Forms.Label
    Friend WithEvents matpathlbl As System.Windows.Forms.Label
    Friend WithEvents matpathtxt As System.Windows.Forms.TextBox
    Friend WithEvents closecmd As System.Windows.Forms.Button
    Friend WithEvents searchcmd As System.Windows.Forms.Button
End Class
