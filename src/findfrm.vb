''' <summary>
''' Searches the main form's material editor box for the typed text, then closes this form.
''' </summary>
Public Class findfrm

    Private Sub findcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findcmd.Click
        mainfrm.mateditbox.Find(findtxt.Text)
        Me.Close()
    End Sub
End Class
