Imports System.Reflection

''' <summary>
''' Drives the windows as a user would: follows links and answers modal windows.
''' </summary>
Module UI

    ''' <summary>The program's own default form instances (My.Forms) on this thread.</summary>
    Function Forms() As JalmeZo.My.MyProject.MyForms
        Return JalmeZo.My.MyProject.Forms
    End Function

    ''' <summary>A Friend member of the program's by name: a control, a menu item, or a window of Forms.</summary>
    Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(owner)
    End Function

    ''' <summary>Closes what an earlier test left open, without its save prompt.</summary>
    Sub Reset()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Sub ClickLink(label As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0))})
    End Sub

    ''' <summary>
    ''' Answers the next modal windows in turn by pressing the named buttons; a file dialog gets
    ''' fileName typed into its name box first.
    ''' </summary>
    Sub Answer(fileName As String, ParamArray buttons As String())
        Dim pending As New Queue(Of String)(buttons)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().ToList().FirstOrDefault(Function(f) f.Modal AndAlso Not answered.Contains(f))
                If dialog Is Nothing Then Return
                answered.Add(dialog)
                Dim controls = AllControls(dialog)
                For Each box In controls.OfType(Of ComboBox)().Where(Function(c) fileName IsNot Nothing AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                    box.Text = fileName
                Next
                Dim name = pending.Dequeue()
                If pending.Count = 0 Then timer.Dispose()
                controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = name).PerformClick()
            End Sub
        timer.Start()
    End Sub

    ''' <summary>A path in the temporary folder where no file is yet.</summary>
    Function NewFile(extension As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
    End Function

    ''' <summary>Types text into a box, key by key.</summary>
    Sub TypeKeys(box As Control, text As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each key In text
            wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
        Next
    End Sub

    Private Function AllControls(parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(AllControls(c))
        Next
        Return all
    End Function
End Module
