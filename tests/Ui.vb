' The forms share one message queue, so their tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's forms as a user would and reads the message boxes they show.
Friend Module Ui

    Sub Check(ByVal form As Form, ParamArray names As String())
        For Each name In names
            Dim choice As Object = form.Controls.Find(name, True)(0)
            choice.Checked = True
        Next
    End Sub

    ' The names of the radio buttons and check boxes that are checked.
    Function Checked(ByVal parent As Control) As List(Of String)
        Dim names As New List(Of String)
        For Each child As Control In parent.Controls
            If (TypeOf child Is RadioButton OrElse TypeOf child Is CheckBox) AndAlso CObj(child).Checked Then names.Add(child.Name)
            names.AddRange(Checked(child))
        Next
        Return names
    End Function

    ' Clicks the button and returns the text of each message box it shows, in order, closing each.
    Function Click(ByVal form As Form, ByVal button As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        timer.Start()
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        timer.Stop()
        Return texts
    End Function

    ' Starts the program's Sub Main; once its form is open, hands it to act. A form still open on the
    ' next tick is closed and tagged. Returns the form that Main opened.
    Function RunMain(ByVal act As Action(Of Form), ParamArray args As String()) As Form
        Dim opened As Form = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                If opened Is Nothing Then
                    opened = Application.OpenForms(Application.OpenForms.Count - 1)
                    act(opened)
                Else
                    timer.Stop()
                    opened.Tag = "closed by the test"
                    opened.Close()
                End If
            End Sub
        timer.Start()
        GetType(frmMenuKantin).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
        timer.Stop()
        Return opened
    End Function

End Module
