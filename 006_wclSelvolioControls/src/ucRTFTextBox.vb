''' <summary>
''' A rich text box in a captioned group box, with a tool strip that formats the selected text
''' and opens the text in the full-screen editor ftexteditor.
''' </summary>
Public Class ucRTFTextBox

    ''' <summary>The font of the selection, or the box's font where the selection mixes fonts.</summary>
    Private ReadOnly Property SelectionFont() As Font
        Get
            Return If(TextBox.SelectionFont, TextBox.Font)
        End Get
    End Property

    Private Sub SetSelectionStyle(ByVal style As FontStyle, ByVal value As Boolean)
        Dim f As Font = SelectionFont
        TextBox.SelectionFont = New Font(f, If(value, f.Style Or style, f.Style And Not style))
        ShowSelectionStyle()
    End Sub

    Public Property Bold() As Boolean
        Get
            Return SelectionFont.Bold
        End Get
        Set(ByVal value As Boolean)
            SetSelectionStyle(FontStyle.Bold, value)
        End Set
    End Property

    Public Property Italic() As Boolean
        Get
            Return SelectionFont.Italic
        End Get
        Set(ByVal value As Boolean)
            SetSelectionStyle(FontStyle.Italic, value)
        End Set
    End Property

    Public Property Underline() As Boolean
        Get
            Return SelectionFont.Underline
        End Get
        Set(ByVal value As Boolean)
            SetSelectionStyle(FontStyle.Underline, value)
        End Set
    End Property

    Public Property Strikeout() As Boolean
        Get
            Return SelectionFont.Strikeout
        End Get
        Set(ByVal value As Boolean)
            SetSelectionStyle(FontStyle.Strikeout, value)
        End Set
    End Property

    ''' <summary>The size in points of the selected text.</summary>
    Public Property ptSize() As Single
        Get
            Return SelectionFont.SizeInPoints
        End Get
        Set(ByVal value As Single)
            Dim f As Font = SelectionFont
            TextBox.SelectionFont = New Font(f.FontFamily, value, f.Style, GraphicsUnit.Point)
        End Set
    End Property

    Public Property rtf() As String
        Get
            Return TextBox.Rtf
        End Get
        Set(ByVal value As String)
            TextBox.Rtf = value
        End Set
    End Property

    ''' <summary>The style buttons show the style of the selection.</summary>
    Private Sub ShowSelectionStyle() Handles TextBox.SelectionChanged
        Dim f As Font = SelectionFont
        FettToolStripButton.Checked = f.Bold
        KursivToolStripButton.Checked = f.Italic
        UnterstrichenToolStripButton.Checked = f.Underline
        DurchgestrichenToolStripButton.Checked = f.Strikeout
    End Sub

    Private Sub FettToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FettToolStripButton.Click
        Bold = Not Bold
    End Sub

    Private Sub KursivToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KursivToolStripButton.Click
        Italic = Not Italic
    End Sub

    Private Sub UnterstrichenToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UnterstrichenToolStripButton.Click
        Underline = Not Underline
    End Sub

    Private Sub DurchgestrichenToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DurchgestrichenToolStripButton.Click
        Strikeout = Not Strikeout
    End Sub

    Private Sub SchriftfarbeToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SchriftfarbeToolStripButton.Click
        ColorDialog1.Color = TextBox.SelectionColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            TextBox.SelectionColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>Opens the text in the editor and takes the edited text back unless it was cancelled.</summary>
    Private Sub VollbildschirmToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VollbildschirmToolStripButton.Click
        Using editor As New ftexteditor
            editor.Title = gbTextBox.Text
            ' Mono's RichTextBox drops the formatting of Rtf that is set before its window exists.
            Dim window As IntPtr = editor.UcRTFTextBox1.TextBox.Handle
            editor.TextBoxRtf = TextBox.Rtf
            editor.ShowDialog()
            If Not editor.Cancel Then TextBox.Rtf = editor.TextBoxRtf
        End Using
    End Sub

End Class
