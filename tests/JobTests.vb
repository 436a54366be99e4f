''' <summary>
''' One test a job, each run from the main window's menu as a user would.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this initializer drops every
    ''' default form and reopens the main window before each test, and no window state carries over
    ''' from one test to the next.
    ''' </summary>
    Private ReadOnly forms As Doom_3_Material_Editor.My.MyProject.MyForms = StartAnew()

    <Fact>
    Public Sub StartShowsTheEditorAndTheMenuOpensEveryWindow()
        ' The main window's caption is expected to match the about window's first label, which can
        ' be read without showing that window.
        Assert.Equal(forms.about.Label1.Text, forms.mainfrm.Text)
        Assert.True(forms.mainfrm.mateditbox.Visible)
        forms.mainfrm.creatematerialmnu.PerformClick()
        forms.mainfrm.addparametersmnu.PerformClick()
        forms.mainfrm.advparametersmnu.PerformClick()
        forms.mainfrm.findmnu.PerformClick()
        forms.mainfrm.settingsmnu.PerformClick()
        ' Only this click goes through Answering, because the test expects opening the reference
        ' window to raise a modal window captioned "Parameter Reference" whose OK must be pressed
        ' before the click returns.
        Dim seen = Answering(Sub() forms.mainfrm.referencemnu.PerformClick(), Press("OK"))
        Assert.Equal({True, True, True, True, True, True}, {forms.creatematfrm.Visible, forms.parametersfrm.Visible, forms.adv_parameters.Visible, forms.findfrm.Visible, forms.Settings.Visible, forms.referencefrm.Visible})
        ' The about window is modal, so pressing its OK ends ShowDialog; its caption joins the one
        ' already seen, giving the two-entry list checked next.
        seen.AddRange(Answering(Sub() forms.mainfrm.aboutmnu.PerformClick(), Press("OK")))
        Assert.Equal({"Parameter Reference", "About"}, seen)
    End Sub

    <Fact>
    Public Sub GenerateMaterialWritesTheBlockOfTheTypedPath()
        forms.mainfrm.creatematerialmnu.PerformClick()
        ' The box is cleared before typing so that any earlier text cannot remain. With bumpmap
        ' ticked, each map line is the path plus a suffix, such as sample plus _local.tga; no
        ' specular line appears, although the specular label still shows the _s path.
        forms.creatematfrm.matpathtxt.Clear()
        forms.creatematfrm.matpathtxt.Text = "textures/custom/sample"
        forms.creatematfrm.bumpmapchk.Checked = True
        forms.creatematfrm.genmaterial.PerformClick()
        Assert.Equal({"textures/custom/sample", "{", "qer_editorimage textures/custom/sample_ed.tga", "", "diffusemap textures/custom/sample_d.tga", "bumpmap textures/custom/sample_local.tga", "", "}"}, forms.mainfrm.mateditbox.Lines)
        Assert.Equal({"textures/custom/sample_d.tga", "textures/custom/sample_s.tga", "textures/custom/sample_local.tga"}, {forms.creatematfrm.dmap_path_lbl.Text, forms.creatematfrm.spec_map_path_lbl.Text, forms.creatematfrm.Bumpmap_path_lbl.Text})
    End Sub

    <Fact>
    Public Sub AddCheckedWritesTheKeywordsBeforeTheMaps()
        ' No path is typed here, yet the expected block begins with textures/custom/sample, so the
        ' create window is expected to hold that path on opening.
        forms.mainfrm.creatematerialmnu.PerformClick()
        forms.creatematfrm.bumpmapchk.Checked = True
        forms.mainfrm.addparametersmnu.PerformClick()
        forms.parametersfrm.forceoverlayschk.Checked = True
        forms.parametersfrm.nooverlayschk.Checked = True
        forms.parametersfrm.noshadowschk.Checked = True
        forms.parametersfrm.descriptionchk.Checked = True
        forms.parametersfrm.descriptiontxt.Text = "rusty wall"
        forms.parametersfrm.mat_soundfxlist.Text = "metal"
        ' The keywords come out as noshadows, nooverlays, forceoverlays whatever order they were
        ' ticked in, followed by the description and the sound name, then a blank line before the
        ' maps.
        forms.parametersfrm.addcheckedcmd.PerformClick()
        Assert.Equal({"textures/custom/sample", "{", "noshadows", "nooverlays", "forceoverlays", "description rusty wall", "metal", "", "qer_editorimage textures/custom/sample_ed.tga", "", "diffusemap textures/custom/sample_d.tga", "bumpmap textures/custom/sample_local.tga", "", "}"}, forms.mainfrm.mateditbox.Lines)
    End Sub

    <Fact>
    Public Sub AddPutsTheTickedAdvancedParametersBeforeTheSoundLine()
        forms.mainfrm.creatematerialmnu.PerformClick()
        forms.mainfrm.addparametersmnu.PerformClick()
        forms.parametersfrm.mat_soundfxlist.Text = "stone"
        forms.mainfrm.advparametersmnu.PerformClick()
        forms.adv_parameters.Scrollchk.Checked = True
        forms.adv_parameters.Rotatechk.Checked = True
        ' The ticked lines use their 0.5 defaults and go after the opening brace, ahead of the
        ' sound line chosen in the parameters window.
        forms.adv_parameters.Addcmd.PerformClick()
        Assert.Equal({"{", "Scroll time *  0.5 , time *  0.5", "rotate 0.5", "stone"}, forms.mainfrm.mateditbox.Lines.Skip(1).Take(4))
        Assert.False(forms.adv_parameters.Visible)
    End Sub

    <Fact>
    Public Sub FontColourChosenInSettingsReachesTheEditor()
        forms.mainfrm.settingsmnu.PerformClick()
        ' The colour is set on the dialog before it opens, so pressing OK accepts red without any
        ' picking in the dialog.
        forms.Settings.ColorDialog1.Color = Color.Red
        Answering(Sub() forms.Settings.fontcolorcmd.PerformClick(), Press("OK"))
        forms.Settings.okcmd.PerformClick()
        ' Colours are compared by ARGB because a named Color and an unnamed one with the same
        ' value are not equal.
        Assert.Equal(Color.Red.ToArgb(), forms.mainfrm.mateditbox.ForeColor.ToArgb())
    End Sub

    <Fact>
    Public Sub AboutShowsThisMachine()
        ' The about window is opened and closed first because its labels are expected to be filled
        ' when it shows.
        Answering(Sub() forms.mainfrm.aboutmnu.PerformClick(), Press("OK"))
        Assert.Equal("Computer name: " & Environment.MachineName, forms.about.Computernamelbl.Text)
        Assert.Equal("OS Version: " & Environment.OSVersion.Version.ToString(), forms.about.osversion.Text)
    End Sub
End Class
