''' <summary>
''' Answers the modal dialogs (MsgBox, forms shown with ShowDialog) that a test's action opens,
''' so that no test ever waits on one.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs action; each modal dialog that it opens goes to the next handler in turn. A dialog
    ''' beyond the handlers is cancelled and noted as unexpected. Returns the message boxes'
    ''' texts and the other dialogs' titles, in the order they were shown.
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
                        handlers(nextHandler)(f)
                        nextHandler += 1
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
        Return seen
    End Function

    ''' <summary>Answers a message box, or any dialog, with the button of that result.</summary>
    Public Function Click(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Dim button = AllControls(f).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = result)
                   If button IsNot Nothing Then button.PerformClick() Else f.DialogResult = result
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
        Dim buttons = TryCast(parent.GetType.GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance), Reflection.FieldInfo)
        If buttons IsNot Nothing AndAlso TypeOf buttons.GetValue(parent) Is Button() Then
            list.AddRange(CType(buttons.GetValue(parent), Button()).Where(Function(b) b IsNot Nothing))
        End If
        Return list
    End Function

End Module
