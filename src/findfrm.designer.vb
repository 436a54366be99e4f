<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class findfrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(findfrm))
        Me.findwhatlbl = New System.Windows.Forms.Label()
        Me.findtxt = New System.Windows.Forms.TextBox()
        Me.findcmd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'findwhatlbl
        '
        Me.findwhatlbl.AutoSize = True
        Me.findwhatlbl.Location = New System.Drawing.Point(13, 13)
        Me.findwhatlbl.Name = "findwhatlbl"
        Me.findwhatlbl.Size = New System.Drawing.Size(56, 13)
        Me.findwhatlbl.TabIndex = 0
        Me.findwhatlbl.Text = "Find what:"
        '
        'findtxt
        '
        Me.findtxt.Location = New System.Drawing.Point(76, 13)
        Me.findtxt.Name = "findtxt"
        Me.findtxt.Size = New System.Drawing.Size(238, 20)
        Me.findtxt.TabIndex = 1
        '
        'findcmd
        '
        Me.findcmd.Location = New System.Drawing.Point(321, 13)
        Me.findcmd.Name = "findcmd"
        Me.findcmd.Size = New System.Drawing.Size(75, 23)
        Me.findcmd.TabIndex = 2
        Me.findcmd.Text = "&Find"
        Me.findcmd.UseVisualStyleBackColor = True
        '
        'findfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 68)
        Me.Controls.Add(Me.findcmd)
        Me.Controls.Add(Me.findtxt)
        Me.Controls.Add(Me.findwhatlbl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "findfrm"
        Me.ShowInTaskbar = False
        Me.Text = "Find"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents findwhatlbl As System.Windows.Forms.Label
    Friend WithEvents findtxt As System.Windows.Forms.TextBox
    Friend WithEvents findcmd As System.Windows.Forms.Button
End Class
