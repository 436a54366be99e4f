''' <summary>
''' Partial of the designer file, which declares every control and its default text.
''' </summary>
Public Class adv_parameters

    Private Sub Addcmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Addcmd.Click
        parametersfrm.corematerial()
        ' Hidden, not closed, so the ticks and values stay for the next showing.
        Me.Hide()
    End Sub
End Class
