<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(about))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Computernamelbl = New System.Windows.Forms.Label()
        Me.availiablememlbl = New System.Windows.Forms.Label()
        Me.osnamelbl = New System.Windows.Forms.Label()
        Me.osversion = New System.Windows.Forms.Label()
        Me.ldashruleslbl = New System.Windows.Forms.Label()
        Me.neuroruleslbl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        'TableLayoutPanel1
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(402, 124)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        'OK_Button
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        'Cancel_Button
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Doom 3 Material Editor"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "V 1.0"
        'Computernamelbl
        Me.Computernamelbl.AutoSize = True
        Me.Computernamelbl.Location = New System.Drawing.Point(16, 43)
        Me.Computernamelbl.Name = "Computernamelbl"
        Me.Computernamelbl.Size = New System.Drawing.Size(77, 13)
        Me.Computernamelbl.TabIndex = 3
        Me.Computernamelbl.Text = "computername"
        'availiablememlbl
        Me.availiablememlbl.AutoSize = True
        Me.availiablememlbl.Location = New System.Drawing.Point(16, 63)
        Me.availiablememlbl.Name = "availiablememlbl"
        Me.availiablememlbl.Size = New System.Drawing.Size(73, 13)
        Me.availiablememlbl.TabIndex = 4
        Me.availiablememlbl.Text = "availiablemem"
        'osnamelbl
        Me.osnamelbl.AutoSize = True
        Me.osnamelbl.Location = New System.Drawing.Point(16, 82)
        Me.osnamelbl.Name = "osnamelbl"
        Me.osnamelbl.Size = New System.Drawing.Size(44, 13)
        Me.osnamelbl.TabIndex = 5
        Me.osnamelbl.Text = "osname"
        'osversion
        Me.osversion.AutoSize = True
        Me.osversion.Location = New System.Drawing.Point(16, 105)
        Me.osversion.Name = "osversion"
        Me.osversion.Size = New System.Drawing.Size(52, 13)
        Me.osversion.TabIndex = 6
        Me.osversion.Text = "osversion"
        'ldashruleslbl
        Me.ldashruleslbl.AutoSize = True
        Me.ldashruleslbl.Location = New System.Drawing.Point(218, 9)
        Me.ldashruleslbl.Name = "ldashruleslbl"
        Me.ldashruleslbl.Size = New System.Drawing.Size(330, 26)
        Me.ldashruleslbl.Text = " Thanks to Kestrel @ modforum.example for being the first to download " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and post a res" & _
            "ponse to the DOOM III material editor"
        Me.ldashruleslbl.TabIndex = 7
        'neuroruleslbl
        Me.neuroruleslbl.AutoSize = True
        Me.neuroruleslbl.Location = New System.Drawing.Point(218, 53)
        Me.neuroruleslbl.Name = "neuroruleslbl"
        Me.neuroruleslbl.Size = New System.Drawing.Size(168, 13)
        Me.neuroruleslbl.TabIndex = 8
        Me.neuroruleslbl.Text = "Thanks to Wrenfield at ModDB"
        'about
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(560, 165)
        Me.Controls.Add(Me.neuroruleslbl)
        Me.Controls.Add(Me.ldashruleslbl)
        Me.Controls.Add(Me.osversion)
        Me.Controls.Add(Me.osnamelbl)
        Me.Controls.Add(Me.availiablememlbl)
        Me.Controls.Add(Me.Computernamelbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "about"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Computernamelbl As System.Windows.Forms.Label
    Friend WithEvents availiablememlbl As System.Windows.Forms.Label
    Friend WithEvents osnamelbl As System.Windows.Forms.Label
    Friend WithEvents osversion As System.Windows.Forms.Label
    Friend WithEvents ldashruleslbl As System.Windows.Forms.Label
    Friend WithEvents neuroruleslbl As System.Windows.Forms.Label

End Class
