''' <summary>
''' Answers the modal dialogs (MsgBox, forms shown with ShowDialog) that a test's action opens,
''' so that no test ever waits on one.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs action; each modal dialog that it opens goes to the next handler in turn. A dialog
    ''' beyond the handlers is cancelled and fails the test. Returns the message boxes' texts and
    ''' the other dialogs' titles, in the order they were shown.
    ''' </summary>
    Public Function Answer(ByVal action As Action, ByVal ParamArray handlers() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim nextHandler As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                    If Not f.Modal OrElse Not f.Visible OrElse handled.Contains(f) Then Continue For
                    handled.Add(f)
                    Dim text = MessageText(f)
                    If nextHandler < handlers.Length Then
                        seen.Add(If(text, f.Text))
                        ' Counted before it runs, since a handler may itself open the next dialog.
                        Dim handler = handlers(nextHandler)
                        nextHandler += 1
                        handler(f)
                    Else
                        seen.Add("UNEXPECTED: " & If(text, f.Text))
                        f.DialogResult = DialogResult.Cancel
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Assert.DoesNotContain(seen, Function(t) t.StartsWith("UNEXPECTED: "))
        Return seen
    End Function

    ''' <summary>Answers a message box, or any dialog, with the button of that result.</summary>
    Public Function Click(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f)
                   ' A message box's buttons call its handler of that name (YesClick, NoClick, ...).
                   Dim handler = f.GetType.GetMethod(result.ToString & "Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
                   Dim button = AllControls(f).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = result)
                   If handler IsNot Nothing AndAlso MessageText(f) IsNot Nothing Then
                       handler.Invoke(f, {Nothing, EventArgs.Empty})
                   ElseIf button IsNot Nothing Then
                       button.PerformClick()
                   Else
                       f.DialogResult = result
                   End If
               End Sub
    End Function

    ''' <summary>The text of a message box, or Nothing for another form.</summary>
    Public Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field Is Nothing Then Return Nothing
        Return CStr(field.GetValue(f))
    End Function

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

End Module
