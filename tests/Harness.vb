''' <summary>
''' Starts the program's windows anew for each test and answers the dialogs that its clicks open.
''' </summary>
Friend Module Harness

    ''' <summary>
    ''' Drops every default instance, as a fresh start of the program would, and shows the main window.
    ''' </summary>
    Friend Function StartAnew() As Doom_3_Material_Editor.My.MyProject.MyForms
        Dim forms = Doom_3_Material_Editor.My.MyProject.Forms
        For Each frm In forms.GetType().GetProperties()
            frm.SetValue(forms, Nothing)
        Next
        forms.mainfrm.Show()
        Return forms
    End Function

    ''' <summary>
    ''' A message box or a file, colour or font dialog blocks the test thread, so the windows that
    ''' the click opens are answered from a timer, one step a window, in the order they open.
    ''' Returns the captions of the windows that it answered.
    ''' </summary>
    Friend Function Answering(ByVal click As Action, ByVal ParamArray steps As Action(Of Form)()) As List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(steps)
        Dim captions As New List(Of String)
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    Dim dlg = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                    If dlg Is Nothing OrElse pending.Count = 0 Then Return
                                    captions.Add(dlg.Text)
                                    pending.Dequeue()(dlg)
                                End Sub
        ticker.Start()
        Try
            click()
        Finally
            ticker.Dispose()
        End Try
        Return captions
    End Function

    Friend Function Press(ByVal buttontext As String) As Action(Of Form)
        Return Sub(dlg) Controls(dlg).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = buttontext).PerformClick()
    End Function

    ''' <summary>
    ''' Types the path into the file name box of an open file dialog and opens it.
    ''' </summary>
    Friend Function PickFile(ByVal path As String) As Action(Of Form)
        Return Sub(dlg)
                   Controls(dlg).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Press("Open")(dlg)
               End Sub
    End Function

    Private Function Controls(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(Controls(child))
        Next
        Return found
    End Function
End Module
