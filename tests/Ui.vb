''' <summary>
''' Drives the launcher's real forms. Each test runs on a thread of its own, the launcher's one UI
''' thread: the forms' default instances belong to the thread that made them, so every test starts
''' with none open, and whatever it leaves open is closed at its end.
''' </summary>
Friend Module Ui

    Friend Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    test()
                Catch ex As Exception
                    failure = ex
                Finally
                    CloseAll()
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The default instance of the named form, as the launcher's own code reaches it.</summary>
    Friend Function Page(name As String) As Form
        Dim forms = Global.A_Z_Freeware_Launcher__Plus.My.MyProject.Forms
        Return CType(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function

    Friend Function Shown(name As String) As Form
        Dim form = Page(name)
        form.Show()
        Return form
    End Function

    Friend Function IsOpen(name As String) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Name = name AndAlso f.Visible)
    End Function

    Friend Sub CloseAll()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Clicks a button or link of a shown form. Message boxes that open meanwhile are read and
    ''' closed; each comes back as "title: text".
    ''' </summary>
    Friend Function Click(form As Form, name As String) As List(Of String)
        Dim boxes As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                    boxes.Add(box.Text & ": " & CStr(text))
                    box.Close()
                Next
            End Sub
        timer.Start()
        Dim control = form.Controls.Find(name, True).Single()
        If TypeOf control Is LinkLabel Then
            Dim link = CType(control, LinkLabel)
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Else
            CType(control, Button).PerformClick()
        End If
        timer.Stop()
        timer.Dispose()
        Return boxes
    End Function
End Module
