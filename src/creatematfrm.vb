Public Class creatematfrm

    ''' <summary>
    ''' Builds a material block from the path and replaces the whole editor text, so anything
    ''' already typed there is lost.
    ''' </summary>
    Private Sub genmaterial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genmaterial.Click
        Dim editorimage As String
        Dim bumpmaplayer As String
        Dim diffusemaplayer As String
        Dim specularmap As String  'dont ask just go with it.
        'generate material in mateditbox
        If matpathtxt.Text = "" Then
            MessageBox.Show("No material set.", "Oops!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' The path must not include _d or .tga since both are added here, so
        ' "textures/custom/sample" gives "diffusemap textures/custom/sample_d.tga".
        diffusemaplayer = "diffusemap " & matpathtxt.Text & "_d.tga"
        editorimage = "qer_editorimage " & matpathtxt.Text & "_ed.tga"
        If bumpmapchk.Checked = True Then
            bumpmaplayer = "bumpmap " & matpathtxt.Text & "_local.tga"
        ElseIf bumpmapchk.Checked = False Then
            ' An unchecked map still leaves its empty line in the output.
            bumpmaplayer = ""
        End If
        If specularmapchk.Checked = True Then
            specularmap = "Specularmap " & matpathtxt.Text & "_s.tga"
        ElseIf specularmapchk.Checked = False Then
            specularmap = ""
        End If
        'then just add everything to the text box.
        mainfrm.mateditbox.Text = matpathtxt.Text & Environment.NewLine & "{" & Environment.NewLine & editorimage & Environment.NewLine & Environment.NewLine & diffusemaplayer & Environment.NewLine & bumpmaplayer & Environment.NewLine & specularmap & Environment.NewLine & "}"

    End Sub

    Private Sub closecmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closecmd.Click
        ' Hides instead of closing, so the form and its entered path stay for the next opening.
        Me.Hide()
    End Sub

    Private Sub matpathtxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles matpathtxt.TextChanged
        'here we both change the text feild there as well as write to the labels
        'first we do the labels.
        dmap_path_lbl.Text = matpathtxt.Text & "_d.tga"
        spec_map_path_lbl.Text = matpathtxt.Text & "_s.tga"
        Bumpmap_path_lbl.Text = matpathtxt.Text & "_local.tga"
        ' The labels were set above and get overwritten here when the path is empty.
        If matpathtxt.Text = "" Then 'if we dont type anything in the box
            dmap_path_lbl.Text = matpathtxt.Text & "No diffuse map." 'set our labels to state this.
            spec_map_path_lbl.Text = matpathtxt.Text & "No specular map." 'as above
            Bumpmap_path_lbl.Text = matpathtxt.Text & "No bumpmap."
            'also randomly reminds the user bump maps should be called local.. this is important
            'as it wont find them otherwise. feel free to remove this if you hate it.
            'this program is not responsible for doom 3 freaking out on you because
            'you didnt name your map properly!
        End If
    End Sub

    Private Sub creatematfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'this can go if you want... i use it to test random stuff and i got lazy and didn't delete it.
    End Sub

    Private Sub searchcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchcmd.Click
        If open_tga_dlg.ShowDialog() <> DialogResult.OK Then Exit Sub 'open up the search window, a cancel keeps the typed path
        matpathtxt.Text = open_tga_dlg.FileName 'send file path to text box
        ' These checks are case sensitive and run before the stripping below. Every change to the
        ' text also fires matpathtxt_TextChanged, which refreshes the labels.
        If matpathtxt.Text.EndsWith("_local.tga", StringComparison.Ordinal) = True Then
            MessageBox.Show("local map selected. Please select your diifuse map", "Ooops!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            matpathtxt.Text = ""
        End If
        If matpathtxt.Text.EndsWith("_s.tga", StringComparison.Ordinal) = True Then
            MessageBox.Show("specualr map selected. Please select your diifuse map", "Ooops!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            matpathtxt.Text = ""
        End If
        If matpathtxt.Text.EndsWith("_ed.tga", StringComparison.Ordinal) = True Then
            MessageBox.Show("editor map selected. Please select your diifuse map", "Ooops!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            matpathtxt.Text = ""
        End If
        'strip unwanted data so our paths look right for doom3
        matpathtxt.Text = Replace(matpathtxt.Text, Settings.d3basepathtxt.Text, "")
        matpathtxt.Text = Replace(matpathtxt.Text, "_d.tga", "")
    End Sub
End Class
