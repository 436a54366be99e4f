''' <summary>
''' Builds a text material definition from the options chosen on this form, on creatematfrm and on
''' adv_parameters, and writes it into mainfrm.mateditbox. Clicking the add button runs
''' corematerial. It checks that a material path exists and derives the texture-map lines from that
''' path. It then calls add_parameters, which fills the addpara field with one line per selected
''' option, and wraps everything in a named brace block. Closing only hides the form, so the
''' checkbox and text choices are still set the next time it is shown.
''' </summary>
Public Class parametersfrm
    ''' <summary>
    ''' Holds the option lines built by add_parameters; corematerial reads it right after calling
    ''' that method, so the call must come before the text is assembled or the previous run's
    ''' options would be used.
    ''' </summary>
    Dim addpara As String
    ''' <summary>
    ''' Hide keeps this form instance and its control values alive, so a later corematerial call
    ''' still sees the same selections.
    ''' </summary>
    Private Sub closebtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closebtn.Click
        Me.Hide()
    End Sub
    Private Sub addcheckedcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addcheckedcmd.Click
        corematerial()
    End Sub
    ''' <summary>
    ''' Produces the whole material text; the material path from creatematfrm is both the block's
    ''' name and the prefix of every texture file name.
    ''' </summary>
    Friend Sub corematerial()
        ' Cleared first, so when the path check below fails the editor is left empty rather than
        ' showing an older material.
        mainfrm.mateditbox.Text = ""
        Dim diffusemap, bumpmap, editorimage, specularmap As String
        ' Without a path no file names can be formed, so the method stops here after the error
        ' message.
        If creatematfrm.matpathtxt.Text = "" Then
            MessageBox.Show("No material set." & Environment.NewLine & "Goto Material > create material", "Oops!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Each map name is the path plus a fixed suffix, e.g. path "textures/wall" gives
        ' "diffusemap textures/wall_d.tga" and "qer_editorimage textures/wall_ed.tga".
        diffusemap = "diffusemap " & creatematfrm.matpathtxt.Text & "_d.tga"
        editorimage = "qer_editorimage " & creatematfrm.matpathtxt.Text & "_ed.tga"
        ' An unchecked box gives an empty string, but the assembly below still adds its newline,
        ' so the block keeps an empty line in that slot.
        If creatematfrm.bumpmapchk.Checked = True Then
            bumpmap = "bumpmap " & creatematfrm.matpathtxt.Text & "_local.tga"
        ElseIf creatematfrm.bumpmapchk.Checked = False Then
            bumpmap = ""
        End If
        If creatematfrm.specularmapchk.Checked = True Then
            specularmap = "Specularmap " & creatematfrm.matpathtxt.Text & "_s.tga"
        ElseIf creatematfrm.specularmapchk.Checked = False Then
            specularmap = ""
        End If
        add_parameters()

        ' Layout: path, "{", option lines, editor image, a blank line, diffuse, bump and specular
        ' maps, then "}". Since addpara always ends with a newline, there is also an empty line
        ' between the options and the editor image.
        mainfrm.mateditbox.Text = creatematfrm.matpathtxt.Text & Environment.NewLine & "{" & Environment.NewLine & addpara & Environment.NewLine & editorimage & Environment.NewLine & Environment.NewLine & diffusemap & Environment.NewLine & bumpmap & Environment.NewLine & specularmap & Environment.NewLine & "}"
    End Sub
    ''' <summary>
    ''' Turns every checkbox on this form and on adv_parameters into either a keyword line or an
    ''' empty string, then joins them into addpara; unchecked options leave no trace.
    ''' </summary>
    Private Sub add_parameters()
        Dim noshadows, noselfshadow, forceshadows, forceoverlays, nooverlays, translucent, clamp As String
        Dim zeroclamp, alphazeroclamp, forceOpaque, twoSided, backSided, mirror, noFog As String
        Dim unsmoothedTangents, description, guisurf, sort, spectrum, deform, solid, water As String
        Dim playerclip, MonsterClip, moveableclip, ikclip, blood, trigger, aassolid, aasobstacle, flashlight_trigger As String
        Dim nonsolid, nullNormal, areaportal, qer_nocarve, discrete, noFragment, slick, collision, noimpact, nodamage, ladder, nosteps, snd_emited, scroll As String
        Dim scale, centerScale, shear, rotate As String
        If noshadowschk.Checked = True Then
            noshadows = "noshadows" & Environment.NewLine
        Else
            noshadows = ""
        End If
        If noselfshadowchk.Checked = True Then
            noselfshadow = "noselfshadow" & Environment.NewLine
        Else
            noselfshadow = ""
        End If
        If forceshadowschk.Checked = True Then
            forceshadows = "forceshadows" & Environment.NewLine
        Else
            forceshadows = ""
        End If
        If forceoverlayschk.Checked = True Then
            forceoverlays = "forceoverlays" & Environment.NewLine
        Else
            forceoverlays = ""
        End If
        If nooverlayschk.Checked = True Then
            nooverlays = "nooverlays" & Environment.NewLine
        Else
            nooverlays = ""
        End If
        If Translucentchk.Checked = True Then
            translucent = "translucent" & Environment.NewLine
        Else
            translucent = ""
        End If
        If clampchk.Checked = True Then
            clamp = "clamp" & Environment.NewLine
        Else
            clamp = ""
        End If
        If zeroclampchk.Checked = True Then
            zeroclamp = "zeroclamp" & Environment.NewLine
        Else
            zeroclamp = ""
        End If
        If alphazeroclampchk.Checked = True Then
            alphazeroclamp = "alphazeroclamp" & Environment.NewLine
        Else
            alphazeroclamp = ""
        End If
        If ForceOpaquechk.Checked = True Then
            forceOpaque = "forceOpaque" & Environment.NewLine
        Else
            forceOpaque = ""
        End If
        If twosidedchk.Checked = True Then
            twoSided = "twoSided" & Environment.NewLine
        Else
            twoSided = ""
        End If
        If backsidedchk.Checked = True Then
            backSided = "backSided" & Environment.NewLine
        Else
            backSided = ""
        End If
        If mirrorchk.Checked = True Then
            mirror = "mirror" & Environment.NewLine
        Else
            mirror = ""
        End If
        If nofogchk.Checked = True Then
            noFog = "noFog" & Environment.NewLine
        Else
            noFog = ""
        End If
        If unsmoothedTangentschk.Checked = True Then
            unsmoothedTangents = "unsmoothedTangents" & Environment.NewLine
        Else
            unsmoothedTangents = ""
        End If
        ' Options with a value copy the paired text or list control verbatim after the keyword,
        ' with no validation. For example, "spectrum " plus a text of "2" gives "spectrum 2".
        If descriptionchk.Checked = True Then
            description = "description " & descriptiontxt.Text & Environment.NewLine
        Else
            description = ""
        End If
        If guisurfchk.Checked = True Then
            guisurf = "guisurf " & guisurftxt.Text & Environment.NewLine
        Else
            guisurf = ""
        End If
        If sortchk.Checked = True Then
            sort = "sort " & sortlist.Text & Environment.NewLine
        Else
            sort = ""
        End If
        If spectrumchk.Checked = True Then
            spectrum = "spectrum " & spectrumtxt.Text & Environment.NewLine
        Else
            spectrum = ""
        End If
        If deformchk.Checked = True Then
            deform = "deform " & deformlist.Text & Environment.NewLine
        Else
            deform = ""
        End If
        If solidchk.Checked = True Then
            solid = "Solid" & Environment.NewLine
        Else
            solid = ""
        End If
        If waterchk.Checked = True Then
            water = "water" & Environment.NewLine
        Else
            water = ""
        End If
        If playerclipchk.Checked = True Then
            playerclip = "playerclip" & Environment.NewLine
        Else
            playerclip = ""
        End If
        If MonsterClipchk.Checked = True Then
            MonsterClip = "monsterclip" & Environment.NewLine
        Else
            MonsterClip = ""
        End If
        If moveableclipchk.Checked = True Then
            moveableclip = "moveableclip" & Environment.NewLine
        Else
            moveableclip = ""
        End If
        If ikclipchk.Checked = True Then
            ikclip = "ikclip" & Environment.NewLine
        Else
            ikclip = ""
        End If
        If bloodchk.Checked = True Then
            blood = "blood" & Environment.NewLine
        Else
            blood = ""
        End If
        If triggerchk.Checked = True Then
            trigger = "trigger" & Environment.NewLine
        Else
            trigger = ""
        End If
        If AASSolidchk.Checked = True Then
            aassolid = "aassolid" & Environment.NewLine
        Else
            aassolid = ""
        End If
        If aasobstaclechk.Checked = True Then
            aasobstacle = "aasobstacle" & Environment.NewLine
        Else
            aasobstacle = ""
        End If
        If flashlighttriggerchk.Checked = True Then
            flashlight_trigger = "flashlight_trigger" & Environment.NewLine
        Else
            flashlight_trigger = ""
        End If
        If nonsolidchk.Checked = True Then
            nonsolid = "nonsolid" & Environment.NewLine
        Else
            nonsolid = ""
        End If
        If NullNormalchk.Checked = True Then
            nullNormal = "nullNormal" & Environment.NewLine
        Else
            nullNormal = ""
        End If
        If areaportalchk.Checked = True Then
            areaportal = "areaportal" & Environment.NewLine
        Else
            areaportal = ""
        End If
        If qer_nocarvechk.Checked = True Then
            qer_nocarve = "qer_nocarve" & Environment.NewLine
        Else
            qer_nocarve = ""
        End If
        If discretechk.Checked = True Then
            discrete = "discrete" & Environment.NewLine
        Else
            discrete = ""
        End If
        If noFragmentchk.Checked = True Then
            noFragment = "noFragment" & Environment.NewLine
        Else
            noFragment = ""
        End If
        If slickchk.Checked = True Then
            slick = "slick" & Environment.NewLine
        Else
            slick = ""
        End If
        If collisionchk.Checked = True Then
            collision = "collision" & Environment.NewLine
        Else
            collision = ""
        End If
        If noimpactchk.Checked = True Then
            noimpact = "noimpact" & Environment.NewLine
        Else
            noimpact = ""
        End If
        If nodamagechk.Checked = True Then
            nodamage = "nodamage" & Environment.NewLine
        Else
            nodamage = ""
        End If
        If ladderchk.Checked = True Then
            ladder = "ladder" & Environment.NewLine
        Else
            ladder = ""
        End If
        If nostepschk.Checked = True Then
            nosteps = "nosteps" & Environment.NewLine
        Else
            nosteps = ""
        End If
        ' Not tied to any checkbox: the sound list's text is always added. If the list is blank
        ' this still adds a lone newline, so addpara is never empty and always ends with a line
        ' break.
        snd_emited = mat_soundfxlist.Text & Environment.NewLine

        ' There is no Else branch, so when unchecked, scroll stays Nothing; the & operator treats
        ' Nothing as an empty string, so no scroll line appears. With values "0.1" and "0" the
        ' line reads "Scroll time * 0.1 , time * 0".
        If adv_parameters.Scrollchk.Checked = True Then
            scroll = "Scroll time * " & adv_parameters.scroll_txt01.Text & " , time * " & adv_parameters.scroll_txt02.Text & Environment.NewLine
        End If
        ' The scale, centerScale, shear and rotate options come from adv_parameters and follow the
        ' same checked-or-empty pattern as the flags here.
        If adv_parameters.scalechk.Checked = True Then
            scale = "scale " & adv_parameters.scaletxt.Text & Environment.NewLine
        Else
            scale = ""
        End If
        If adv_parameters.centerscalechk.Checked = True Then
            centerScale = "centerScale " & adv_parameters.centerscaletxt.Text & Environment.NewLine
        Else
            centerScale = ""
        End If
        If adv_parameters.shearchk.Checked = True Then
            shear = "shear " & adv_parameters.sheartxt.Text & Environment.NewLine
        Else
            shear = ""
        End If
        If adv_parameters.Rotatechk.Checked = True Then
            rotate = "rotate " & adv_parameters.Rotatetxt.Text & Environment.NewLine
        Else
            rotate = ""
        End If
        ' Sets the emitted order, which is not the order of the checks above: nooverlays comes
        ' before forceoverlays, the texture transforms come after the surface flags, and the sound
        ' line is always last.
        addpara = noshadows & noselfshadow & forceshadows & nooverlays & forceoverlays & translucent & clamp & zeroclamp & alphazeroclamp & forceOpaque & twoSided & backSided & mirror & noFog & unsmoothedTangents & description & guisurf & sort & spectrum & deform & solid & water & playerclip & MonsterClip & moveableclip & ikclip & blood & trigger & aassolid & aasobstacle & flashlight_trigger & nonsolid & nullNormal & areaportal & qer_nocarve & discrete & noFragment & slick & collision & noimpact & nodamage & ladder & nosteps & scroll & scale & centerScale & shear & rotate & snd_emited
    End Sub
End Class
