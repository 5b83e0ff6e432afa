' Stand-in for the host program Microsoft Word (its interop Microsoft.Office.Interop.Word), with
' only the members that galroTix's clsOffice calls. A document's text is kept as plain text:
' SaveAs2 writes it to a file and Open reads it back. Instances lists the running Words.
' Setting Visible shows each open document in a plain window of the stand-in, where a user plays
' Word's part: the title holds the document's name, a text box edits its text, a line names the
' mail-merge data source, and "Speichern" saves it (through a SaveFileDialog while it has no file).
' Closing the window closes the document: it leaves Documents and raises Close. Quit closes every
' document of that Word the same way.
Namespace Microsoft.Office.Interop.Word

    Public Enum WdMailMergeMainDocType
        wdFormLetters = 0
    End Enum

    Public Enum WdOpenFormat
        wdOpenFormatRTF = 3
    End Enum

    Public Enum WdDefaultFilePath
        wdDocumentsPath = 0
    End Enum

    Public Class Application
        Public Shared ReadOnly Instances As New List(Of Application)

        Private _visible As Boolean
        Public ReadOnly Property Documents As Documents
        Public ReadOnly Property Options As New Options

        Public Sub New()
            Documents = New Documents
            Instances.Add(Me)
        End Sub

        ''' <summary>True shows each open document that has no window yet in a window of its own.</summary>
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Not value Then Exit Property
                For Each doc In Documents.Where(Function(d) d.Window Is Nothing).ToList
                    doc.Window = New DocumentWindow(Me, doc)
                    doc.Window.Show()
                Next
            End Set
        End Property

        Public Sub Quit()
            For Each doc In Documents.ToList
                Documents.Close(doc)
            Next
            Instances.Remove(Me)
        End Sub
    End Class

    Public Class Options
        Private ReadOnly _paths As New Dictionary(Of WdDefaultFilePath, String)

        Public Property DefaultFilePath(ByVal Path As WdDefaultFilePath) As String
            Get
                Dim value As String = Nothing
                _paths.TryGetValue(Path, value)
                Return value
            End Get
            Set(ByVal value As String)
                _paths(Path) = value
            End Set
        End Property
    End Class

    Public Class Documents
        Implements IEnumerable(Of Document)
        Private ReadOnly _docs As New List(Of Document)
        Private _created As Integer

        ''' <summary>A new document, named like Word's "Dokument1", holding the template's text when one is given.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Document
            _created += 1
            Dim doc As New Document("Dokument" & _created)
            If Template IsNot Nothing Then doc.Text = IO.File.ReadAllText(CStr(Template))
            _docs.Add(doc)
            Return doc
        End Function

        Public Function Open(ByVal FileName As Object) As Document
            Dim doc As New Document(CStr(FileName)) With {.Text = IO.File.ReadAllText(CStr(FileName))}
            _docs.Add(doc)
            Return doc
        End Function

        ''' <summary>Closes a document as Word does: its window goes, it leaves Documents and raises Close.</summary>
        Friend Sub Close(ByVal doc As Document)
            If Not _docs.Remove(doc) Then Exit Sub
            If doc.Window IsNot Nothing Then doc.Window.Close()
            doc.RaiseClose()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _docs.Count
            End Get
        End Property

        ''' <summary>The documents counted from 1, as in Word.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Integer) As Document
            Get
                Return _docs(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of Document) Implements IEnumerable(Of Document).GetEnumerator
            Return _docs.GetEnumerator
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _docs.GetEnumerator
        End Function
    End Class

    Public Class Document
        Public Event Close()

        Public Property Text As String = ""
        Public ReadOnly Property FullName As String
        Public ReadOnly Property MailMerge As New MailMerge
        ''' <summary>The window that shows the document, once its Word is visible.</summary>
        Friend Window As Form

        Friend Sub New(ByVal FullName As String)
            Me.FullName = FullName
        End Sub

        ''' <summary>The file name without its folder; a new document's name before it is saved.</summary>
        Public ReadOnly Property Name As String
            Get
                Return FullName.Split("\"c, "/"c).Last
            End Get
        End Property

        Public Sub SaveAs2(Optional ByVal FileName As Object = Nothing, Optional ByVal FileFormat As Object = Nothing, Optional ByVal LockComments As Object = Nothing,
                           Optional ByVal Password As Object = Nothing, Optional ByVal AddToRecentFiles As Object = Nothing, Optional ByVal WritePassword As Object = Nothing,
                           Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal EmbedTrueTypeFonts As Object = Nothing, Optional ByVal SaveNativePictureFormat As Object = Nothing,
                           Optional ByVal SaveFormsData As Object = Nothing, Optional ByVal SaveAsAOCELetter As Object = Nothing, Optional ByVal Encoding As Object = Nothing,
                           Optional ByVal InsertLineBreaks As Object = Nothing, Optional ByVal AllowSubstitutions As Object = Nothing, Optional ByVal LineEnding As Object = Nothing,
                           Optional ByVal AddBiDiMarks As Object = Nothing, Optional ByVal CompatibilityMode As Object = Nothing)
            IO.File.WriteAllText(CStr(FileName), Text)
            _FullName = CStr(FileName)
        End Sub

        Friend Sub RaiseClose()
            RaiseEvent Close()
        End Sub
    End Class

    ''' <summary>The plain window of one document; closing it closes the document.</summary>
    Friend Class DocumentWindow
        Inherits Form
        Private ReadOnly _app As Application
        Private ReadOnly _doc As Document

        Public Sub New(ByVal app As Application, ByVal doc As Document)
            _app = app
            _doc = doc
            Text = doc.Name
            Size = New Drawing.Size(640, 480)
            Dim box As New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill, .Text = doc.Text}
            AddHandler box.TextChanged, Sub() _doc.Text = box.Text
            Controls.Add(box)
            If doc.MailMerge.DataSourceName IsNot Nothing Then
                Controls.Add(New Label With {.Text = "Datenquelle: " & doc.MailMerge.DataSourceName, .Dock = DockStyle.Top})
            End If
            Dim speichern As New Button With {.Text = "Speichern", .Dock = DockStyle.Bottom}
            AddHandler speichern.Click, AddressOf Speichern_Click
            Controls.Add(speichern)
        End Sub

        ''' <summary>Saves to the document's file, or, while it has none, to a file the user names.</summary>
        Private Sub Speichern_Click(ByVal sender As Object, ByVal e As EventArgs)
            If _doc.FullName <> _doc.Name Then
                _doc.SaveAs2(_doc.FullName)
                Exit Sub
            End If
            Using dlg As New SaveFileDialog With {.FileName = _doc.Name}
                Dim folder = _app.Options.DefaultFilePath(WdDefaultFilePath.wdDocumentsPath)
                If folder IsNot Nothing Then dlg.InitialDirectory = folder
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                _doc.SaveAs2(dlg.FileName)
            End Using
            Text = _doc.Name
        End Sub

        Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
            MyBase.OnFormClosed(e)
            _doc.Window = Nothing
            _app.Documents.Close(_doc)
        End Sub
    End Class

    Public Class MailMerge
        Public Property MainDocumentType As WdMailMergeMainDocType
        ''' <summary>The data source file and, in Connection, the sheet that OpenDataSource was given.</summary>
        Public ReadOnly Property DataSourceName As String
        Public ReadOnly Property Connection As String

        Public Sub OpenDataSource(ByVal Name As String, Optional ByVal Format As Object = Nothing, Optional ByVal ConfirmConversions As Object = Nothing,
                                  Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal LinkToSource As Object = Nothing, Optional ByVal AddToRecentFiles As Object = Nothing,
                                  Optional ByVal PasswordDocument As Object = Nothing, Optional ByVal PasswordTemplate As Object = Nothing, Optional ByVal Revert As Object = Nothing,
                                  Optional ByVal WritePasswordDocument As Object = Nothing, Optional ByVal WritePasswordTemplate As Object = Nothing, Optional ByVal Connection As Object = Nothing,
                                  Optional ByVal SQLStatement As Object = Nothing, Optional ByVal SQLStatement1 As Object = Nothing, Optional ByVal OpenExclusive As Object = Nothing,
                                  Optional ByVal SubType As Object = Nothing)
            If Not IO.File.Exists(Name) Then Throw New IO.FileNotFoundException("Die Datenquelle wurde nicht gefunden.", Name)
            _DataSourceName = Name
            _Connection = CStr(Connection)
        End Sub

        ''' <summary>Shows the main document with its merge fields; the stand-in always does.</summary>
        Public Sub EditMainDocument()
        End Sub
    End Class

End Namespace
