' Drives the real MainForm through its controls, each time in a new folder of its own, since the
' form reads and writes Lights.datW in the working directory.
Module Ui
    Function Start() As MainForm
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "waves-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        IO.Directory.SetCurrentDirectory(folder)
        Dim form As New MainForm()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function StartJones() As MainForm
        Dim form As MainForm = Start()
        form.JonzMatrixToolStripMenuItem.PerformClick()
        Return form
    End Function

    ' Answers the next modal window (a message box or a file dialog) with its accept or cancel
    ' button, as a user would, and says whether one came.
    Function Answer(ByVal accept As Boolean) As Func(Of Boolean)
        Dim came As Boolean = False
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       t.Stop()
                                       came = True
                                       If accept Then f.AcceptButton.PerformClick() Else f.CancelButton.PerformClick()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Return Function() came
    End Function

    ' Chooses an element, sets one of its options and adds it to the list.
    Sub Add(ByVal form As MainForm, ByVal element As Integer, Optional ByVal options As RadioButton = Nothing)
        ' Picking the item already selected in the list raises the event as well.
        If form.Matters.SelectedIndex = element Then Ui.Raise(form.Matters, "OnSelectedIndexChanged", EventArgs.Empty)
        form.Matters.SelectedIndex = element
        If options IsNot Nothing Then options.Checked = True
        form.AddToList.PerformClick()
    End Sub

    ' Raises a control's own event, such as a mouse press on the chart, the way its window would.
    Sub Raise(ByVal target As Object, ByVal name As String, ByVal args As EventArgs)
        target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Function Ys(ByVal form As MainForm, ByVal series As Integer) As Single()
        Return form.Chart1.Series(series).Points.Select(Function(p) p.Y).ToArray()
    End Function
End Module
