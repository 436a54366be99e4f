''' <summary>
''' The rules and error paths that the jobs rest on: the material path, the advanced parameters
''' and the map browser.
''' </summary>
Public Class RuleTests
    Implements IDisposable
    Private ReadOnly forms As Doom_3_Material_Editor.My.MyProject.MyForms = StartAnew()
    ''' <summary>
    ''' A random folder name under the temp path keeps files from separate tests apart. xUnit calls
    ''' Dispose after each test, which removes the folder and everything under it.
    ''' </summary>
    Private ReadOnly tempfolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly basepath As String = IO.Path.Combine(tempfolder, "base")

    Public Sub New()
        ' Every test starts with the create window open.
        forms.mainfrm.creatematerialmnu.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If IO.Directory.Exists(tempfolder) Then IO.Directory.Delete(tempfolder, True)
    End Sub

    <Fact>
    Public Sub GenerateWithoutPathLeavesTheEditorAlone()
        forms.mainfrm.mateditbox.Text = "typed before"
        forms.creatematfrm.matpathtxt.Text = ""
        Assert.Equal({"No diffuse map.", "No specular map.", "No bumpmap."}, {forms.creatematfrm.dmap_path_lbl.Text, forms.creatematfrm.spec_map_path_lbl.Text, forms.creatematfrm.Bumpmap_path_lbl.Text})
        ' With no path, Generate shows a single modal "Oops!" and leaves the editor text alone,
        ' whereas AddChecked below empties it.
        Assert.Equal({"Oops!"}, Answering(Sub() forms.creatematfrm.genmaterial.PerformClick(), Press("OK")))
        Assert.Equal("typed before", forms.mainfrm.mateditbox.Text)
    End Sub

    <Fact>
    Public Sub AddCheckedWithoutPathEmptiesTheEditor()
        forms.mainfrm.mateditbox.Text = "typed before"
        forms.creatematfrm.matpathtxt.Text = ""
        forms.mainfrm.addparametersmnu.PerformClick()
        Assert.Equal({"Oops!"}, Answering(Sub() forms.parametersfrm.addcheckedcmd.PerformClick(), Press("OK")))
        Assert.Equal("", forms.mainfrm.mateditbox.Text)
    End Sub

    <Fact>
    Public Sub UntickedAdvancedParametersAddNoLine()
        forms.mainfrm.advparametersmnu.PerformClick()
        forms.adv_parameters.scalechk.Checked = True
        forms.adv_parameters.centerscalechk.Checked = True
        forms.adv_parameters.shearchk.Checked = True
        forms.adv_parameters.Addcmd.PerformClick()
        ' The ticked transforms use 2, 2. Two blank lines then come before the editor image line,
        ' with no line for any unticked parameter.
        Assert.Equal({"{", "scale 2, 2", "centerScale 2, 2", "shear 2, 2", "", "", "qer_editorimage textures/custom/sample_ed.tga"}, forms.mainfrm.mateditbox.Lines.Skip(1).Take(7))
    End Sub

    <Theory>
    <InlineData("wall_local.tga")>
    <InlineData("wall_s.tga")>
    <InlineData("wall_ed.tga")>
    Public Sub BrowsingRefusesMapsThatAreNotDiffuse(ByVal name As String)
        ' The steps run in order: PickFile answers the Open dialog, and then OK dismisses the
        ' refusal, captioned "Ooops!" with three o's unlike "Oops!". The path box stays empty.
        Assert.Equal({"Open", "Ooops!"}, Answering(Sub() forms.creatematfrm.searchcmd.PerformClick(), PickFile(MakeTga(name)), Press("OK")))
        Assert.Equal("", forms.creatematfrm.matpathtxt.Text)
    End Sub

    <Fact>
    Public Sub CancellingTheBrowserKeepsTheTypedPath()
        forms.creatematfrm.matpathtxt.Text = "textures/custom/typed"
        ' Cancel closes the Open dialog and no message follows.
        Assert.Equal({"Open"}, Answering(Sub() forms.creatematfrm.searchcmd.PerformClick(), Press("Cancel")))
        Assert.Equal("textures/custom/typed", forms.creatematfrm.matpathtxt.Text)
    End Sub

    <Fact>
    Public Sub BrowsingStripsTheBasePathAndTheDiffuseSuffix()
        forms.mainfrm.settingsmnu.PerformClick()
        ' Given base plus a slash, the picked file base/textures/custom/wall_d.tga is expected to
        ' become textures/custom/wall, with the base prefix and _d.tga removed.
        forms.Settings.d3basepathtxt.Text = basepath & "/"
        Assert.Equal({"Open"}, Answering(Sub() forms.creatematfrm.searchcmd.PerformClick(), PickFile(MakeTga("wall_d.tga"))))
        Assert.Equal("textures/custom/wall", forms.creatematfrm.matpathtxt.Text)
    End Sub

    ''' <summary>
    ''' Creates an empty file under basepath/textures/custom, creating the folders first, so the
    ''' Open dialog accepts the typed name; only the name matters.
    ''' </summary>
    Private Function MakeTga(ByVal name As String) As String
        Dim tga = IO.Path.Combine(basepath, "textures", "custom", name)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(tga))
        IO.File.WriteAllText(tga, "")
        Return tga
    End Function
End Class
