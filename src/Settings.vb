''' <summary>
''' Lets the user pick a base folder, a font colour and a font. The colour and font are previewed
''' here and pushed at once to the mateditbox control on mainfrm. OK only hides the form, so the
''' chosen values stay in place.
''' </summary>
Public Class Settings

    Private Sub d3basepathcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles d3basepathcmd.Click
        If FolderDialog1.ShowDialog() = DialogResult.OK Then
            d3basepathtxt.Text = FolderDialog1.SelectedPath
        End If
        ' The length is refreshed even when the dialog is cancelled, so it always matches whatever
        ' path the box holds.
        textlengthlbl.Text = d3basepathtxt.TextLength
    End Sub

    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub fontcolorcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fontcolorcmd.Click
        ColorDialog1.ShowDialog()
        fontcolorpic.BackColor = ColorDialog1.Color
        mainfrm.mateditbox.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub Fontcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fontcmd.Click
        FontDialog1.ShowDialog()
        fonttestlbl.Font = FontDialog1.Font
        mainfrm.mateditbox.Font = FontDialog1.Font
    End Sub

    Private Sub okcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okcmd.Click
        ' Hiding rather than closing keeps this instance and its control values for the next time
        ' it is shown.
        Me.Hide()
    End Sub
End Class
