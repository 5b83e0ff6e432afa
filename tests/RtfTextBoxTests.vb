Imports wclSelvolioControls

Public Class RtfTextBoxTests

    Private Const Prompt As String = "Schließen, ohne den Text zu übernehmen?"

    ''' <summary>Shows a ucRTFTextBox on a form, with the caption and text given, and hands it to test.</summary>
    Private Sub WithBox(ByVal caption As String, ByVal text As String, ByVal test As Action(Of ucRTFTextBox))
        Using host As New Form
            Dim box As New ucRTFTextBox With {.Dock = DockStyle.Fill}
            host.Controls.Add(box)
            host.Show()
            box.gbTextBox.Text = caption
            box.TextBox.Text = text
            test(box)
        End Using
    End Sub

    Private Function Button(ByVal parent As Control, ByVal name As String) As ToolStripItem
        Return Dialogs.AllControls(parent).OfType(Of ToolStrip).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).First(Function(i) i.Name = name)
    End Function

    ''' <summary>An editor handler: replaces the first word, then clicks the named buttons in turn.</summary>
    Private Function InEditor(ByVal newWord As String, ByVal seen As List(Of String), ByVal ParamArray clicks() As String) As Action(Of Form)
        Return Sub(f)
                   Dim editorBox = Dialogs.AllControls(f).OfType(Of RichTextBox).Single
                   ' Mono's RichTextBox ends the text that it reads from Rtf with a line feed.
                   seen.Add(editorBox.Text.TrimEnd(ControlChars.Lf))
                   seen.Add(Dialogs.AllControls(f).OfType(Of GroupBox).Single.Text)
                   seen.Add(Button(f, "VollbildschirmToolStripButton").Visible.ToString)
                   ' The user selects the first word and types over it.
                   editorBox.Select(0, editorBox.Text.IndexOf(" "))
                   editorBox.SelectedText = newWord
                   ' Clicked after this tick returns, so the editor's own message box gets the next handler.
                   f.BeginInvoke(Sub()
                                     For Each name In clicks
                                         Button(f, name).PerformClick()
                                         seen.Add(f.Visible.ToString)
                                     Next
                                 End Sub)
               End Sub
    End Function

    <Fact>
    Public Sub FormatierungWirktAufDieMarkierung()
        WithBox("Notiz", "eins zwei", Sub(box)
            box.TextBox.Select(5, 4)
            For Each name In {"FettToolStripButton", "KursivToolStripButton", "UnterstrichenToolStripButton", "DurchgestrichenToolStripButton"}
                Button(box, name).PerformClick()
            Next
            Dim texts = Dialogs.Answer(Sub() Button(box, "SchriftfarbeToolStripButton").PerformClick(),
                Sub(f)
                    ' The colour a user picks, then OK.
                    CType(f.GetType.GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), ColorDialog).Color = Color.Red
                    Dialogs.Click(DialogResult.OK)(f)
                End Sub)
            Assert.Single(texts)
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, box.TextBox.SelectionFont.Style)
            Assert.Equal(Color.Red.ToArgb, box.TextBox.SelectionColor.ToArgb)
            box.TextBox.Select(0, 4)
            Assert.Equal(FontStyle.Regular, box.TextBox.SelectionFont.Style)
            Assert.NotEqual(Color.Red.ToArgb, box.TextBox.SelectionColor.ToArgb)
            ' A second click takes the style off again.
            box.TextBox.Select(5, 4)
            Button(box, "FettToolStripButton").PerformClick()
            Assert.False(box.TextBox.SelectionFont.Bold)
        End Sub)
    End Sub

    <Fact>
    Public Sub VollbildschirmBearbeitetDenTextUndTextUebernehmenBringtIhnZurueck()
        WithBox("Behandlungsplan", "alter Text", Sub(box)
            box.TextBox.Select(6, 4)
            box.Bold = True
            Dim seen As New List(Of String)
            Dim texts = Dialogs.Answer(Sub() Button(box, "VollbildschirmToolStripButton").PerformClick(),
                                       InEditor("neuer", seen, "TakIt"))
            Assert.Equal({"Texteditor"}, texts)
            Assert.Equal({"alter Text", "Behandlungsplan", "False", "False"}, seen)
            Assert.Equal("neuer Text", box.TextBox.Text.TrimEnd(ControlChars.Lf))
            ' The formatting went to the editor and came back with the text.
            box.TextBox.Select(6, 4)
            Assert.True(box.Bold)
        End Sub)
    End Sub

    <Fact>
    Public Sub AbbrechenFragtUndLaesstDenTextBeiJaWieErWar()
        WithBox("Behandlungsplan", "alter Text", Sub(box)
            Dim seen As New List(Of String)
            Dim texts = Dialogs.Answer(Sub() Button(box, "VollbildschirmToolStripButton").PerformClick(),
                                       InEditor("neuer", seen, "Abbruch", "Abbruch"),
                                       Dialogs.Click(DialogResult.No), Dialogs.Click(DialogResult.Yes))
            Assert.Equal({"Texteditor", Prompt, Prompt}, texts)
            ' After No the editor is still open; after Yes it is closed.
            Assert.Equal({"alter Text", "Behandlungsplan", "False", "True", "False"}, seen)
            Assert.Equal("alter Text", box.TextBox.Text)
        End Sub)
    End Sub

End Class
