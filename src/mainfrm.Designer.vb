<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainfrm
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
        Me.mainmenu = New System.Windows.Forms.MenuStrip()
        Me.materialmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.creatematerialmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.addparametersmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.advparametersmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.editmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.findmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolsmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.settingsmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.referencemnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.aboutmnu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mateditbox = New System.Windows.Forms.RichTextBox()
        Me.mainmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainmenu
        '
        Me.mainmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.materialmnu, Me.editmnu, Me.toolsmnu, Me.helpmnu})
        Me.mainmenu.Location = New System.Drawing.Point(0, 0)
        Me.mainmenu.Name = "mainmenu"
        Me.mainmenu.Size = New System.Drawing.Size(624, 24)
        Me.mainmenu.TabIndex = 0
        '
        'materialmnu
        '
        Me.materialmnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.creatematerialmnu, Me.addparametersmnu, Me.advparametersmnu})
        Me.materialmnu.Name = "materialmnu"
        Me.materialmnu.Text = "&Material"
        '
        'creatematerialmnu
        '
        Me.creatematerialmnu.Name = "creatematerialmnu"
        Me.creatematerialmnu.Text = "&Create Material"
        '
        'addparametersmnu
        '
        Me.addparametersmnu.Name = "addparametersmnu"
        Me.addparametersmnu.Text = "Add &Parameters"
        '
        'advparametersmnu
        '
        Me.advparametersmnu.Name = "advparametersmnu"
        Me.advparametersmnu.Text = "&Advanced Parameters"
        '
        'editmnu
        '
        Me.editmnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.findmnu})
        Me.editmnu.Name = "editmnu"
        Me.editmnu.Text = "&Edit"
        '
        'findmnu
        '
        Me.findmnu.Name = "findmnu"
        Me.findmnu.Text = "&Find"
        '
        'toolsmnu
        '
        Me.toolsmnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.settingsmnu})
        Me.toolsmnu.Name = "toolsmnu"
        Me.toolsmnu.Text = "&Tools"
        '
        'settingsmnu
        '
        Me.settingsmnu.Name = "settingsmnu"
        Me.settingsmnu.Text = "&Settings"
        '
        'helpmnu
        '
        Me.helpmnu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.referencemnu, Me.aboutmnu})
        Me.helpmnu.Name = "helpmnu"
        Me.helpmnu.Text = "&Help"
        '
        'referencemnu
        '
        Me.referencemnu.Name = "referencemnu"
        Me.referencemnu.Text = "Parameter &Reference"
        '
        'aboutmnu
        '
        Me.aboutmnu.Name = "aboutmnu"
        Me.aboutmnu.Text = "&About"
        '
        'mateditbox
        '
        Me.mateditbox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mateditbox.Location = New System.Drawing.Point(0, 24)
        Me.mateditbox.Name = "mateditbox"
        Me.mateditbox.Size = New System.Drawing.Size(624, 418)
        Me.mateditbox.TabIndex = 1
        Me.mateditbox.Text = ""
        '
        'mainfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.mateditbox)
        Me.Controls.Add(Me.mainmenu)
        Me.MainMenuStrip = Me.mainmenu
        Me.Name = "mainfrm"
        Me.Text = "Doom 3 Material Editor"
        Me.mainmenu.ResumeLayout(False)
        Me.mainmenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mainmenu As System.Windows.Forms.MenuStrip
    Friend WithEvents materialmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents creatematerialmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents addparametersmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents advparametersmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents findmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolsmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents settingsmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents referencemnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutmnu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mateditbox As System.Windows.Forms.RichTextBox
End Class
