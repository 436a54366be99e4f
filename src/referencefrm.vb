''' <summary>
''' Shows a modal notice on load, which holds up the form until the user dismisses it.
''' </summary>
Public Class referencefrm

    Private Sub referencefrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageBox.Show("Connecting to http://www.iddevnet.com/, this may take a moment.", "Parameter Reference", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
