' Lets the user edit rich text in an embedded text box control and reports afterwards whether the
' text should be kept. The caller sets Title before showing the form, reads or writes the content
' through TextBoxText or TextBoxRtf, and checks Cancel once the form has closed.
Imports selvolio.net.tools

Public Class ftexteditor
    Public Title As String
    ''' <summary>
    ''' Becomes True only after the user confirms the question, so closing the form any other way
    ''' leaves its last value.
    ''' </summary>
    Public Cancel As Boolean = False



    Private Sub UcRTFTextBox1_Load(sender As System.Object, e As System.EventArgs) Handles UcRTFTextBox1.Load

    End Sub

    Private Sub ftexteditor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        UcRTFTextBox1.VollbildschirmToolStripButton.Visible = False
        ' Title is copied only here, so it must be assigned before the form loads.
        UcRTFTextBox1.gbTextBox.Text = Title
    End Sub
    Private _Text As String
    Private _Rtf As String

    ''' <summary>
    ''' Reads and writes the embedded text box directly; _Text is not used.
    ''' </summary>
    Public Property TextBoxText() As String
        Get
            Return UcRTFTextBox1.TextBox.Text
        End Get
        Set(Value As String)
            UcRTFTextBox1.TextBox.Text = Value
        End Set


    End Property

    Public Property TextBoxRtf() As String
        Get
            Return UcRTFTextBox1.TextBox.Rtf
        End Get
        Set(Value As String)
            UcRTFTextBox1.TextBox.Rtf = Value
        End Set

    End Property

    Private Sub SchließenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        If msg(DialogArt.Frage, "Schließen, ohne den Text zu übernehmen?") = vbYes Then
            Cancel = True
            Me.Close()
        End If
    End Sub

    Private Sub TakIt_Click(sender As System.Object, e As System.EventArgs) Handles TakIt.Click
        ' Reset so a True value from an earlier use of the form does not persist.
        Cancel = False
        Me.Close()
    End Sub

    Private Sub Abbruch_Click(sender As System.Object, e As System.EventArgs) Handles Abbruch.Click
        ' Any answer other than yes keeps the form open and leaves Cancel unchanged.
        If msg(DialogArt.Frage, "Schließen, ohne den Text zu übernehmen?") = vbYes Then
            Cancel = True
            Me.Close()
        End If
    End Sub
End Class
