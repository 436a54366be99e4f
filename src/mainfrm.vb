''' <summary>
''' Each menu item of the main window opens one of the program's other windows through its default
''' instance, so repeated clicks reach the same form while it lives instead of creating new ones.
''' Six of the seven handlers open their window modelessly with Show, which leaves the main window
''' usable. The about window opens with ShowDialog, which blocks its click until that window is
''' closed.
''' </summary>
Public Class mainfrm

    Private Sub creatematerialmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles creatematerialmnu.Click
        creatematfrm.Show()
    End Sub

    Private Sub addparametersmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addparametersmnu.Click
        parametersfrm.Show()
    End Sub

    Private Sub advparametersmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles advparametersmnu.Click
        adv_parameters.Show()
    End Sub

    Private Sub findmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findmnu.Click
        findfrm.Show()
    End Sub

    Private Sub settingsmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles settingsmnu.Click
        Settings.Show()
    End Sub

    Private Sub referencemnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles referencemnu.Click
        referencefrm.Show()
    End Sub

    Private Sub aboutmnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aboutmnu.Click
        about.ShowDialog()
    End Sub
End Class
