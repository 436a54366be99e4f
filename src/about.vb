''' <summary>
''' Shows a dialog whose labels are filled on load with the computer name, available physical memory
''' as a raw byte count, the OS full name and the OS version, all read from My.Computer; OK and
''' Cancel set the matching DialogResult before closing, so a caller using ShowDialog can tell which
''' button was pressed.
''' </summary>
Public Class about

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Computernamelbl.Text = "Computer name: " & My.Computer.Name
        availiablememlbl.Text = "Available physical memory: " & My.Computer.Info.AvailablePhysicalMemory
        osnamelbl.Text = My.Computer.Info.OSFullName
        osversion.Text = "OS Version: " & My.Computer.Info.OSVersion
    End Sub
End Class
