<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class adv_parameters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(adv_parameters))
        Me.Scrollchk = New System.Windows.Forms.CheckBox
        Me.scroll_txt01 = New System.Windows.Forms.TextBox
        Me.Addcmd = New System.Windows.Forms.Button
        Me.Rotatechk = New System.Windows.Forms.CheckBox
        Me.Rotatetxt = New System.Windows.Forms.TextBox
        Me.scalechk = New System.Windows.Forms.CheckBox
        Me.scaletxt = New System.Windows.Forms.TextBox
        Me.centerscalechk = New System.Windows.Forms.CheckBox
        Me.centerscaletxt = New System.Windows.Forms.TextBox
        Me.shearchk = New System.Windows.Forms.CheckBox
        Me.sheartxt = New System.Windows.Forms.TextBox
        Me.scroll_txt02 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Scrollchk
        '
        Me.Scrollchk.AutoSize = True
        Me.Scrollchk.Location = New System.Drawing.Point(13, 13)
        Me.Scrollchk.Name = "Scrollchk"
        Me.Scrollchk.Size = New System.Drawing.Size(101, 17)
        Me.Scrollchk.TabIndex = 0
        Me.Scrollchk.Text = "Scroll/Translate"
        Me.Scrollchk.UseVisualStyleBackColor = True
        '
        'scroll_txt01
        '
        Me.scroll_txt01.Location = New System.Drawing.Point(140, 13)
        Me.scroll_txt01.Name = "scroll_txt01"
        Me.scroll_txt01.Size = New System.Drawing.Size(100, 20)
        Me.scroll_txt01.TabIndex = 1
        Me.scroll_txt01.Text = " 0.5"
        '
        'Addcmd
        '
        Me.Addcmd.Location = New System.Drawing.Point(496, 234)
        Me.Addcmd.Name = "Addcmd"
        Me.Addcmd.Size = New System.Drawing.Size(75, 23)
        Me.Addcmd.TabIndex = 3
        Me.Addcmd.Text = "Add"
        Me.Addcmd.UseVisualStyleBackColor = True
        '
        'Rotatechk
        '
        Me.Rotatechk.AutoSize = True
        Me.Rotatechk.Location = New System.Drawing.Point(12, 117)
        Me.Rotatechk.Name = "Rotatechk"
        Me.Rotatechk.Size = New System.Drawing.Size(58, 17)
        Me.Rotatechk.TabIndex = 4
        Me.Rotatechk.Text = "Rotate"
        Me.Rotatechk.UseVisualStyleBackColor = True
        '
        'Rotatetxt
        '
        Me.Rotatetxt.Location = New System.Drawing.Point(140, 117)
        Me.Rotatetxt.Name = "Rotatetxt"
        Me.Rotatetxt.Size = New System.Drawing.Size(100, 20)
        Me.Rotatetxt.TabIndex = 5
        Me.Rotatetxt.Text = "0.5"
        '
        'scalechk
        '
        Me.scalechk.AutoSize = True
        Me.scalechk.Location = New System.Drawing.Point(13, 39)
        Me.scalechk.Name = "scalechk"
        Me.scalechk.Size = New System.Drawing.Size(53, 17)
        Me.scalechk.TabIndex = 6
        Me.scalechk.Text = "Scale"
        Me.scalechk.UseVisualStyleBackColor = True
        '
        'scaletxt
        '
        Me.scaletxt.Location = New System.Drawing.Point(140, 39)
        Me.scaletxt.Name = "scaletxt"
        Me.scaletxt.Size = New System.Drawing.Size(100, 20)
        Me.scaletxt.TabIndex = 7
        Me.scaletxt.Text = "2, 2"
        '
        'centerscalechk
        '
        Me.centerscalechk.AutoSize = True
        Me.centerscalechk.Location = New System.Drawing.Point(12, 65)
        Me.centerscalechk.Name = "centerscalechk"
        Me.centerscalechk.Size = New System.Drawing.Size(84, 17)
        Me.centerscalechk.TabIndex = 8
        Me.centerscalechk.Text = "CenterScale"
        Me.centerscalechk.UseVisualStyleBackColor = True
        '
        'centerscaletxt
        '
        Me.centerscaletxt.Location = New System.Drawing.Point(140, 65)
        Me.centerscaletxt.Name = "centerscaletxt"
        Me.centerscaletxt.Size = New System.Drawing.Size(100, 20)
        Me.centerscaletxt.TabIndex = 9
        Me.centerscaletxt.Text = "2, 2"
        '
        'shearchk
        '
        Me.shearchk.AutoSize = True
        Me.shearchk.Location = New System.Drawing.Point(12, 91)
        Me.shearchk.Name = "shearchk"
        Me.shearchk.Size = New System.Drawing.Size(54, 17)
        Me.shearchk.TabIndex = 10
        Me.shearchk.Text = "Shear"
        Me.shearchk.UseVisualStyleBackColor = True
        '
        'sheartxt
        '
        Me.sheartxt.Location = New System.Drawing.Point(140, 91)
        Me.sheartxt.Name = "sheartxt"
        Me.sheartxt.Size = New System.Drawing.Size(100, 20)
        Me.sheartxt.TabIndex = 11
        Me.sheartxt.Text = "2, 2"
        '
        'scroll_txt02
        '
        Me.scroll_txt02.Location = New System.Drawing.Point(246, 13)
        Me.scroll_txt02.Name = "scroll_txt02"
        Me.scroll_txt02.Size = New System.Drawing.Size(100, 20)
        Me.scroll_txt02.TabIndex = 12
        Me.scroll_txt02.Text = " 0.5"
        '
        'adv_parameters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 269)
        Me.Controls.Add(Me.scroll_txt02)
        Me.Controls.Add(Me.sheartxt)
        Me.Controls.Add(Me.shearchk)
        Me.Controls.Add(Me.centerscaletxt)
        Me.Controls.Add(Me.centerscalechk)
        Me.Controls.Add(Me.scaletxt)
        Me.Controls.Add(Me.scalechk)
        Me.Controls.Add(Me.Rotatetxt)
        Me.Controls.Add(Me.Rotatechk)
        Me.Controls.Add(Me.Addcmd)
        Me.Controls.Add(Me.scroll_txt01)
        Me.Controls.Add(Me.Scrollchk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "adv_parameters"
        Me.Text = "Advanced Material Parameters"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Scrollchk As System.Windows.Forms.CheckBox
    Friend WithEvents scroll_txt01 As System.Windows.Forms.TextBox
    Friend WithEvents Addcmd As System.Windows.Forms.Button
    Friend WithEvents Rotatechk As System.Windows.Forms.CheckBox
    Friend WithEvents Rotatetxt As System.Windows.Forms.TextBox
    Friend WithEvents scalechk As System.Windows.Forms.CheckBox
    Friend WithEvents scaletxt As System.Windows.Forms.TextBox
    Friend WithEvents centerscalechk As System.Windows.Forms.CheckBox
    Friend WithEvents centerscaletxt As System.Windows.Forms.TextBox
    Friend WithEvents shearchk As System.Windows.Forms.CheckBox
    Friend WithEvents sheartxt As System.Windows.Forms.TextBox
    Friend WithEvents scroll_txt02 As System.Windows.Forms.TextBox
End Class
