' Builds Word mail-merge documents, letter templates and Outlook mails through Office interop, and
' records in the database which documents were worked on. For a merge, an ExcelDatasource first
' writes rows to a temporary .xls file in a per-user folder; the rows come from an SQL query or
' from the properties of an object collection. Word then creates or opens the document, makes it a
' form-letter main document and links the workbook by file and sheet name. Template folders and
' paths come from SYSTEM parameters, and the template editors write a default path back when the
' file is missing. The document held in _WordDoc is tracked: when it closes, or when
' CreateWordMailDocument replaces it, checkEntry stores its path in tblTexte using ForeignKey,
' UserName, DocumentType and Titel, so callers set those and DocumentInsertState first.
Imports selvolio.net


Public Class clsOffice
    ''' <summary>
    ''' Raised from _WordDoc_Close before the closed document's path is written to tblTexte.
    ''' </summary>
    Public Event DocumentClosed()
    ''' <summary>
    ''' Declared WithEvents so that link clicks inside the list form opened by ShowDocuments reach
    ''' fDoks_LinkKlicked.
    ''' </summary>
    Private WithEvents fDoks As fDokumente
    ''' <summary>
    ''' These constants stand in for Word enumeration values passed as plain integers to
    ''' OpenDataSource and SaveAs2: the open format, the merge sub type (the last OpenDataSource
    ''' argument) and the template file format used when .dotx templates are created.
    ''' </summary>
    Private Const wdOpenFormatAuto As Integer = 0
    Private Const wdMergeSubTypeOther As Integer = 0
    Private Const wdMergeSubTypeWord2000 As Integer = 8
    Private Const wdFormatXMLTemplate As Integer = 14
    Private WithEvents TimerAskDoc As System.Windows.Forms.Timer
    ''' <summary>
    ''' The numeric value is what checkEntry stores in txtTyp and what ShowDocuments hands to the
    ''' list form, so renumbering members changes the stored data.
    ''' </summary>
    Public Enum DocType
        Arztbrief = 1
        TextbausteinArztbrief = 2
        Veranstaltung = 3
        Email = 4
        ExcelAuswertung = 5
    End Enum

    Public Property connectionString() As String
        Get
            Return My.Settings.quatanexConnectionString
        End Get
        Set(ByVal value As String)
            ' Besides storing the value, the setter pulls the credentials into _userId and
            ' _userpwd, which fDoks_LinkKlicked later uses.
            My.Settings.ConnectionString = value
            Dim ConnParts() As String

            ConnParts = value.Split(";"c)

            ' If no part contains "User ID=", First throws and both credential fields keep their
            ' old values; if only the password part is missing, the user id is updated and the
            ' password is not.
            Try
                ' The prefix "User ID=" is 8 characters long, so for the part "User ID=abc"
                ' Substring(8) gives "abc"; "Password=" is 9 characters, which is why the next
                ' line uses 9.
                Dim s As String = (From x In ConnParts Where x.Contains("User ID=") Select x).First.Substring(8)
                _userId = s
                s = (From x In ConnParts Where x.Contains("Password=") Select x).First.Substring(9)
                _userpwd = s
            Catch ex As Exception

            End Try
        End Set
    End Property
    Private _id As Integer
    Public Property Id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Private _foreignKey As Integer
    Public Property ForeignKey() As Integer
        Get
            Return _foreignKey
        End Get
        Set(ByVal value As Integer)
            _foreignKey = value
        End Set
    End Property

    Private _DocumentType As DocType
    Public Property DocumentType() As DocType
        Get
            Return _DocumentType
        End Get
        Set(ByVal value As DocType)
            _DocumentType = value
        End Set
    End Property

    ''' <summary>
    ''' checkEntry inserts a new tblTexte row only under AllowInsert. The field starts at 0, which
    ''' matches neither member, so until a caller sets this property no rows are added.
    ''' </summary>
    Public Enum DocInsertState
        NoInsert = 1
        AllowInsert = 2
    End Enum

    Private _DocumentInsertState As DocInsertState
    Public Property DocumentInsertState() As DocInsertState
        Get
            Return _DocumentInsertState
        End Get
        Set(ByVal value As DocInsertState)
            _DocumentInsertState = value
        End Set
    End Property

    Private _userName As String
    Public Property UserName() As String
        Get
            Return _userName
        End Get
        Set(ByVal value As String)
            _userName = value
        End Set
    End Property
    Private _Titel As String
    Public Property Titel() As String
        Get
            Return _Titel
        End Get
        Set(ByVal value As String)
            _Titel = value
        End Set
    End Property

    ''' <summary>
    ''' Query whose result rows become the merge data in CreateWordMailDocument and
    ''' fDoks_LinkKlicked.
    ''' </summary>
    Private _SQL As String
    Public Property SQL() As String
        Get
            Return _SQL
        End Get
        Set(ByVal value As String)
            _SQL = value
        End Set
    End Property

    ''' <summary>
    ''' Filled by the connectionString setter when the string has a "User ID=" part.
    ''' </summary>
    Private _userId As String
    Public Property userID() As String
        Get
            Return _userId
        End Get
        Set(ByVal value As String)
            _userId = value
        End Set
    End Property


    Private _userpwd As String
    Public Property userPwd() As String
        Get
            Return _userpwd
        End Get
        Set(ByVal value As String)
            _userpwd = value
        End Set
    End Property

    Public Sub ShowWordMaildocument()

    End Sub

    ''' <summary>
    ''' Hands the current record state to the list form and shows it modally. While it is open, a
    ''' clicked document link arrives in fDoks_LinkKlicked. The dType argument is not read; the form
    ''' gets _DocumentType.
    ''' </summary>
    Public Sub ShowDocuments(ByVal dType As DocType)
        fDoks = New fDokumente
        With fDoks
            .Veranstaltung = _Titel
            .UserName = _userName
            .foreignKey = _foreignKey
            .txtType = _DocumentType
            .ShowTextBox = True
            .ShowDialog()

        End With

    End Sub


    Public Sub CreateWordMailDocument()
        ' The workbook is built and saved before Word starts, so OpenDataSource below finds the
        ' file on disk.
        Dim xldatasource As New ExcelDatasource(Me.UserName, Me.connectionString, Me.SQL, False)
        ' A document from an earlier call is recorded by its path first. Clearing the WithEvents
        ' field then detaches its Close handler, so closing that window later does not run
        ' _WordDoc_Close again.
        If Not _WordDoc Is Nothing Then
            checkEntry(_WordDoc.FullName)
            _WordDoc = Nothing
        End If
        ' Each call starts its own Word instance.
        Dim wrdApp As New Microsoft.Office.Interop.Word.Application

        ' The document folder is read from parameter SYSTEM/DOKUMENTENPFAD, field 1. If that
        ' folder does not exist, the file dialog opens at its default location.
        Dim tblParam As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "DOKUMENTENPFAD", connectionString)
        Dim strDocumentPath As String = tblParam.parStringValue1
        Dim strVorlagenPfad As String = Nothing
        Dim strDateiName As String = Nothing

        If System.IO.Directory.Exists(strDocumentPath) Then
            ' Wenn der letzte Buchstabe vom Pfad kein Backslash ist 
            ' => einen anfügen )
            If strDocumentPath.Last <> "\" Then
                strDocumentPath &= "\"
            End If

            ' For the folder "D:\Docs" this ensures "D:\Docs\Vorlagen" exists; the dialog starts
            ' there.
            If Not System.IO.Directory.Exists(strDocumentPath & "Vorlagen") Then
                System.IO.Directory.CreateDirectory(strDocumentPath & "Vorlagen")
            End If

            strVorlagenPfad = strDocumentPath & "Vorlagen"
        End If

        Dim fdlg As New OpenFileDialog
        With fdlg

            If Not strVorlagenPfad Is Nothing Then
                .InitialDirectory = strVorlagenPfad
            End If

            ' If the dialog is cancelled, FileName stays the empty string and a blank document is
            ' created below.
            .ShowDialog()
            strDateiName = .FileName
        End With
        ' Documents.Add with a path creates a new document based on that file, so the chosen file
        ' itself is not changed. If Add fails, the error is swallowed and _WordDoc stays Nothing,
        ' which makes the next block fail into its Catch.
        Try
            If String.IsNullOrEmpty(strDateiName) Then
                _WordDoc = wrdApp.Documents.Add
            Else
                _WordDoc = wrdApp.Documents.Add(strDateiName)
            End If
        Catch ex As Exception

        End Try
        Try
            With _WordDoc
                ' Makes the document a form-letter main document and links the temporary workbook.
                ' In the OpenDataSource call, LinkToSource is True, the sheet name goes in the
                ' Connection position, the SQL and OpenExclusive arguments are skipped, and the
                ' sub type comes last.
                .MailMerge.MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
                ' MailMerge.OpenDataSource(Name, [ReadOnly], [LinkToSource], ,
                '                           [AddToRecentFiles], [PasswordDocument],
                '                           [PasswordTemplate], [Revert], [WritePasswordDocument],
                '                           [WritePasswordTemplate])
                .MailMerge.OpenDataSource(xldatasource.WorkBookName, wdOpenFormatAuto, False, False, True, False, "", "", False, "", "", xldatasource.WorkSheetName, , , , wdMergeSubTypeWord2000)
                ' Word becomes visible before EditMainDocument, so the user sees the main document
                ' ready for editing.
                wrdApp.Visible = True
                .MailMerge.EditMainDocument()
            End With


        Catch ex As Exception
            ' Errors whose message contains this file name are not shown; all others are reported
            ' together with the exception text.
            If Not ex.Message.Contains("quatanex.odc") Then
                selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Dialog, "Fehler bei Verbindung zum SQL-Server" & vbNewLine & ex.Message)
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Opens the doctor's letter template for editing, or creates an empty one when its file does
    ''' not exist. The document folder must exist; otherwise the method warns and returns before
    ''' Word is started.
    ''' </summary>
    Public Sub EditArztBriefVorlage(ByVal connstring As String)


        Dim tblParam As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "DOKUMENTENPFAD", connstring)
        Dim strDocumentPath As String = tblParam.parStringValue1

        If Not System.IO.Directory.Exists(strDocumentPath) Then
            selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Achtung, "Der Pfad in Optionen - Parameter : SYSTEM - DOKUMENTENPFAD (Text 1)  ist ungültig. Botte überprüfen!")
            Exit Sub
        End If
        ' Wenn der letzte Buchstabe vom Pfad kein Backslash ist 
        ' => einen anfügen )
        If strDocumentPath.Last <> "\" Then
            strDocumentPath &= "\"
        End If

        If Not System.IO.Directory.Exists(strDocumentPath & "Vorlagen") Then
            System.IO.Directory.CreateDirectory(strDocumentPath & "Vorlagen")
        End If
        Dim strVorlagenPfad As String
        ' Text field 1 of SYSTEM/ARZTBRIEFVORLAGENPFAD holds the letter template.
        ' EditVersicherungsVorlage keeps its own template in text field 2 of the same parameter.
        Dim tblVorlage As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "ARZTBRIEFVORLAGENPFAD", connstring)
        strVorlagenPfad = tblVorlage.parStringValue1

        Dim wrdApp As New Microsoft.Office.Interop.Word.Application
        Dim xldoc As Microsoft.Office.Interop.Word.Document
        ' When the stored path is empty or names no file, a default path is built, for example
        ' "D:\Docs\" & "Vorlagen\Arztbrief.dotx", and written back so CreateArztBrief finds it
        ' next time. A blank document is then saved there as a template and stays open for
        ' editing.
        If Not System.IO.File.Exists(strVorlagenPfad) Then
            strVorlagenPfad = strDocumentPath & "Vorlagen\Arztbrief.dotx"
            tblVorlage.parStringValue1 = strVorlagenPfad
            selvolio.net.tools.WriteParameter(tblVorlage)
            xldoc = wrdApp.Documents.Add
            With xldoc
                .SaveAs2(strVorlagenPfad, wdFormatXMLTemplate, False, "", True, "", False, False, False, False, False, , , , , , wdFormatXMLTemplate)
            End With

        Else
            ' Open rather than Add, so the user's changes go into the template file itself.
            wrdApp.Documents.Open(strVorlagenPfad)
        End If
        wrdApp.Visible = True
    End Sub
    ''' <summary>
    ''' Works like EditArztBriefVorlage, except that it uses text field 2 of the same parameter and
    ''' KV.dotx as the default file name.
    ''' </summary>
    Public Sub EditVersicherungsVorlage(ByVal connstring As String)


        Dim tblParam As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "DOKUMENTENPFAD", connstring)
        Dim strDocumentPath As String = tblParam.parStringValue1

        If Not System.IO.Directory.Exists(strDocumentPath) Then
            selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Achtung, "Der Pfad in Optionen - Parameter : SYSTEM - DOKUMENTENPFAD (Text 1)  ist ungültig. Botte überprüfen!")
            Exit Sub
        End If
        ' Wenn der letzte Buchstabe vom Pfad kein Backslash ist 
        ' => einen anfügen )
        If strDocumentPath.Last <> "\" Then
            strDocumentPath &= "\"
        End If

        If Not System.IO.Directory.Exists(strDocumentPath & "Vorlagen") Then
            System.IO.Directory.CreateDirectory(strDocumentPath & "Vorlagen")
        End If

        Dim strVorlagenPfad As String
        Dim tblVorlage As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "ARZTBRIEFVORLAGENPFAD", connstring)
        ' The second text field of the shared template parameter is read and, when missing,
        ' written back.
        strVorlagenPfad = tblVorlage.parStringValue2

        Dim wrdApp As New Microsoft.Office.Interop.Word.Application
        Dim xldoc As Microsoft.Office.Interop.Word.Document
        If Not System.IO.File.Exists(strVorlagenPfad) Then
            strVorlagenPfad = strDocumentPath & "Vorlagen\KV.dotx"
            tblVorlage.parStringValue2 = strVorlagenPfad
            selvolio.net.tools.WriteParameter(tblVorlage)
            xldoc = wrdApp.Documents.Add
            With xldoc
                .SaveAs2(strVorlagenPfad, wdFormatXMLTemplate, False, "", True, "", False, False, False, False, False, , , , , , wdFormatXMLTemplate)
            End With

        Else
            wrdApp.Documents.Open(strVorlagenPfad)
        End If
        wrdApp.Visible = True
    End Sub

    ''' <summary>
    ''' Merges one object into a new letter built from the template in text field 1 of
    ''' SYSTEM/ARZTBRIEFVORLAGENPFAD. Unlike CreateWordMailDocument, it does not record or release a
    ''' document already held in _WordDoc before overwriting it.
    ''' </summary>
    Public Sub CreateArztBrief(ByVal UserName As String, ByVal connectionString As String, PatObject As Object, ByVal PatFilePath As String)
        ' With ByObject True the workbook rows come from the properties of PatObject, and with
        ' JustDate True date properties are written as short dates without extra columns.
        Dim xlDatasource As New ExcelDatasource(UserName, connectionString, "", True, True, PatObject)
        Dim tblVorlage As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "ARZTBRIEFVORLAGENPFAD", connectionString)

        Dim strVorlagenPfad As String = tblVorlage.parStringValue1
        Dim wrdApp As New Microsoft.Office.Interop.Word.Application
        ' Setting Word's documents folder makes the save dialog start in PatFilePath. If that
        ' fails, the error is ignored and the letter is still created.
        If Not PatFilePath Is Nothing Then
            Try
                wrdApp.Options.DefaultFilePath(Microsoft.Office.Interop.Word.WdDefaultFilePath.wdDocumentsPath) = PatFilePath
            Catch ex As Exception

            End Try

        End If
        Try
            ' A missing template file gives a blank letter rather than an error.
            If Not System.IO.File.Exists(strVorlagenPfad) Then
                _WordDoc = wrdApp.Documents.Add
            Else
                _WordDoc = wrdApp.Documents.Add(strVorlagenPfad)
            End If

        Catch ex As Exception

        End Try
        Try
            With _WordDoc
                ' This variant passes the RTF open format where CreateWordMailDocument passes the
                ' automatic format; the other arguments match.
                .MailMerge.MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
                ' MailMerge.OpenDataSource(Name, [ReadOnly], [LinkToSource], ,
                '                           [AddToRecentFiles], [PasswordDocument],
                '                           [PasswordTemplate], [Revert], [WritePasswordDocument],
                '                           [WritePasswordTemplate])
                .MailMerge.OpenDataSource(xlDatasource.WorkBookName, Microsoft.Office.Interop.Word.WdOpenFormat.wdOpenFormatRTF, False, False, True, False, "", "", False, "", "", xlDatasource.WorkSheetName, , , , wdMergeSubTypeWord2000)
                wrdApp.Visible = True
                .MailMerge.EditMainDocument()
            End With


        Catch ex As Exception
            If Not ex.Message.Contains("quatanex.odc") Then
                selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Dialog, "Fehler bei Verbindung zum SQL-Server" & vbNewLine & ex.Message)
            End If
        End Try


    End Sub
    ''' <summary>
    ''' Same flow as CreateArztBrief, but with the template from text field 2.
    ''' </summary>
    Public Sub CreateVersicherungsBrief(ByVal UserName As String, ByVal connectionString As String, PatObject As Object, ByVal PatFilePath As String)

        Dim xlDatasource As New ExcelDatasource(UserName, connectionString, "", True, True, PatObject)
        Dim tblVorlage As selvolio.net.tblParameter = selvolio.net.tools.ReadParameter("SYSTEM", "ARZTBRIEFVORLAGENPFAD", connectionString)

        Dim strVorlagenPfad As String = tblVorlage.parStringValue2
        Dim wrdApp As New Microsoft.Office.Interop.Word.Application
        ' This assignment sits outside any Try, so a failure here leaves the method before any
        ' document is created.
        If Not PatFilePath Is Nothing Then
            wrdApp.Options.DefaultFilePath(Microsoft.Office.Interop.Word.WdDefaultFilePath.wdDocumentsPath) = PatFilePath
        End If
        Try
            If Not System.IO.File.Exists(strVorlagenPfad) Then
                _WordDoc = wrdApp.Documents.Add
            Else
                _WordDoc = wrdApp.Documents.Add(strVorlagenPfad)
            End If

        Catch ex As Exception

        End Try
        Try
            With _WordDoc
                .MailMerge.MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
                ' MailMerge.OpenDataSource(Name, [ReadOnly], [LinkToSource], ,
                '                           [AddToRecentFiles], [PasswordDocument],
                '                           [PasswordTemplate], [Revert], [WritePasswordDocument],
                '                           [WritePasswordTemplate])
                .MailMerge.OpenDataSource(xlDatasource.WorkBookName, Microsoft.Office.Interop.Word.WdOpenFormat.wdOpenFormatRTF, False, False, True, False, "", "", False, "", "", xlDatasource.WorkSheetName, , , , wdMergeSubTypeWord2000)
                wrdApp.Visible = True
                .MailMerge.EditMainDocument()
            End With


        Catch ex As Exception
            If Not ex.Message.Contains("quatanex.odc") Then
                selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Dialog, "Fehler bei Verbindung zum SQL-Server" & vbNewLine & ex.Message)
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Close events of this document drive _WordDoc_Close. Every method that creates or opens a
    ''' merge document assigns it here.
    ''' </summary>
    Private WithEvents _WordDoc As Microsoft.Office.Interop.Word.Document
    Private WithEvents _OldWordDoc As Microsoft.Office.Interop.Word.Document
    ''' <summary>
    ''' Writes merge data into an Excel workbook saved under a random name in a folder named after
    ''' the user. Word reads the file by WorkBookName and the sheet by WorkSheetName. Each date
    ''' value is spread over four columns: the value plus _Formatiert, _Kurz and _Nur_Uhrzeit.
    ''' </summary>
    Private Class ExcelDatasource
        Private _UserName As String
        Private _ConnectionString As String
        Private _xlworkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Private _worksheetName As String
        Private _workBookName As String
        Public ReadOnly Property WorkSheetName() As String
            Get
                Return _worksheetName
            End Get
        End Property
        Public ReadOnly Property WorkBookName() As String
            Get
                Return _workBookName
            End Get
        End Property
        Public ReadOnly Property xlWorkSheet() As Microsoft.Office.Interop.Excel.Worksheet
            Get
                Return _xlworkSheet
            End Get
        End Property
        ''' <summary>
        ''' All work happens in the constructor. When it returns, the workbook has been saved and
        ''' Excel has quit, so only the two name properties are meaningful to callers.
        ''' </summary>
        Public Sub New(ByVal UserName As String, ByVal ConnectionString As String, ByVal SQL As String, ByVal JustDate As Boolean, Optional ByVal ByObject As Boolean = False, Optional ByVal xlDataObject As Object = Nothing)
            _UserName = UserName
            _ConnectionString = ConnectionString

            ' The user name is trimmed, for example " mm " gives "<app folder>\mm". If the folder
            ' cannot be created, a message is shown and construction goes on.
            Dim strUserDir As String = My.Application.Info.DirectoryPath & "\" & UserName.Trim
            If Not System.IO.Directory.Exists(strUserDir) Then
                Try
                    System.IO.Directory.CreateDirectory(strUserDir)
                Catch ex As Exception
                    selvolio.net.tools.msg(selvolio.net.tools.DialogArt.Dialog, "Kann Verzeichnis: " & strUserDir & " nicht anlegen. Bitte wenden Sie sich an Ihren Systemadministrator.")
                End Try

            End If
            ' Create Excel Sheet
            ' using the ConnectionString
            ' 
            Dim xlApp As New Microsoft.Office.Interop.Excel.Application
            Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
            xlWorkBook = xlApp.Workbooks.Add()

            If xlWorkBook.Worksheets.Count = 0 Then
                xlWorkBook.Worksheets.Add()
            End If
            ' Rows always go to the first sheet; its name is kept because Word needs it to pick
            ' the sheet.
            _xlworkSheet = xlWorkBook.Worksheets(1)
            _worksheetName = _xlworkSheet.Name
            ' GetRandomFileName already contains a dot, so the result looks like "<user
            ' folder>\abcd1234.xyz.xls"; each instance gets a new file.
            _workBookName = strUserDir & "\" & System.IO.Path.GetRandomFileName & ".xls"

            ' The SQL path always passes False for JustDate, so date columns from a query are
            ' always expanded, whatever the caller asked for.
            If ByObject Then
                CreateExcelDataSourceByObjekt(JustDate, xlDataObject)
            Else
                CreateExcelDataSourceBySQl(False, SQL)
            End If
            ' The workbook must be saved and Excel closed before the caller hands the file to
            ' Word.
            xlWorkBook.SaveAs(_workBookName)
            xlWorkBook.Close()
            xlApp.Quit()
        End Sub

        ''' <summary>
        ''' Row 1 gets the column names and each record fills the next row. A DateTime column takes
        ''' four cells, so later columns shift right by 3 for each date column before them.
        ''' </summary>
        Public Function CreateExcelDataSourceBySQl(ByVal JustDate As Boolean, ByVal xlSQL As String) As Microsoft.Office.Interop.Excel.Worksheet
            Dim Cmd As System.Data.SqlClient.SqlCommand
            Dim conn As New System.Data.SqlClient.SqlConnection
            conn.ConnectionString = _ConnectionString
            Cmd = New System.Data.SqlClient.SqlCommand(xlSQL, conn)
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If

            ' Auflisten der einzelnen Spaltenüberschriften in die 1. Excelzeile. 
            Dim rowNr As Integer = 0
            ' Any failure, including a bad query, ends filling silently. The sheet then holds
            ' whatever was written so far and is still saved.
            Try
                Dim rdr = Cmd.ExecuteReader
                Dim ColCount As Integer = 1
                If rdr.HasRows Then
                    Dim cll = _xlworkSheet
                    While rdr.Read
                        rowNr += 1

                        ColCount = 1
                        ' Headers are written while handling the first record. rowNr is then set
                        ' to 2, so that record lands in row 2 and the next records go to rows 3, 4
                        ' and onward.
                        If rowNr = 1 Then
                            Dim i As Integer
                            For i = 0 To rdr.FieldCount - 1
                                ' Columns are placed at i + ColCount. For the fields Id (Int32),
                                ' Datum (DateTime) and Name (String), the headers go to columns 1
                                ' to 6: Id, Datum, Datum_Formatiert, Datum_Kurz,
                                ' Datum_Nur_Uhrzeit, Name.
                                cll.Cells(1, i + ColCount) = rdr.GetName(i)
                                If JustDate = False Then
                                    If rdr.GetFieldType(i).Name = "DateTime" Then
                                        ColCount += 1
                                        cll.Cells(1, i + ColCount) = rdr.GetName(i) & "_Formatiert"
                                        ColCount += 1
                                        cll.Cells(1, i + ColCount) = rdr.GetName(i) & "_Kurz"
                                        ColCount += 1
                                        cll.Cells(1, i + ColCount) = rdr.GetName(i) & "_Nur_Uhrzeit"

                                    End If
                                End If ' If JustDate = False Then

                            Next
                            rowNr = 2
                        End If ' If rowNr = 1 Then
                        ' The offset is reset for every record, so the data cells land under the
                        ' same headers as row 1.
                        ColCount = 1

                        Dim i2 As Integer
                        For i2 = 0 To rdr.FieldCount - 1

                            ' A null field leaves its cell empty. Only the offset moves, and only
                            ' for date columns, which keeps later columns aligned.
                            If rdr.IsDBNull(i2) Then
                                ' kein value hineinschreiben 
                                ' weil da ja nix ist 
                                ' An empty date column still takes its three extra cells.
                                If rdr.GetFieldType(i2).Name = "DateTime" Then
                                    ColCount += 3
                                End If
                            Else

                                ' The choice is made on the .NET type name of the column. Types
                                ' not listed, for example Guid or binary columns, leave their cell
                                ' empty without shifting the columns after them.
                                Select Case rdr.GetFieldType(i2).Name
                                    Case "Int16"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetInt16(i2).ToString
                                    Case "Int32"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetInt32(i2).ToString
                                    Case "Int64"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetInt64(i2).ToString
                                    Case "String"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetString(i2)
                                    Case "DateTime"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetDateTime(i2).ToString
                                        ColCount += 1
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetDateTime(i2).ToLongDateString
                                        ColCount += 1
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetDateTime(i2).ToShortDateString
                                        ColCount += 1
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetDateTime(i2).ToShortTimeString
                                    Case "Float"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetFloat(i2)
                                    Case "Double"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetDouble(i2)
                                    Case "Decimal"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetDecimal(i2)
                                    Case "Byte"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetByte(i2).ToString
                                    Case "Boolean"
                                        cll.Cells(rowNr, i2 + ColCount) = rdr.GetBoolean(i2).ToString
                                End Select
                            End If
                        Next
                    End While
                End If

            Catch e As Exception

            End Try
            Return _xlworkSheet
        End Function

        ''' <summary>
        ''' Fills the sheet from a collection by reflection: property names form row 1 and each item
        ''' fills one row from row 2 on. Col is used late-bound, so it needs a count member and must
        ''' be enumerable.
        ''' </summary>
        Public Sub CreateExcelDataSourceByObjekt(ByVal JustDate As Boolean, ByVal Col As Object)
            Dim rectNr As Integer = 0
            Dim i As Integer = 0
            ' A Nothing or empty collection leaves the sheet empty, and the empty workbook is
            ' still saved.
            If Col Is Nothing Then
                Exit Sub
            End If
            With _xlworkSheet
                Try

                    ' Nach Spaltenüberschriften aufzählen 
                    If Col.count = 0 Then
                        Exit Sub

                    Else
                        ' rectNr is the target row. The first item writes headers in row 1 and its
                        ' values in row 2; afterwards rectNr is raised to 2, so the second item
                        ' increments it to 3.
                        For Each Coll As Object In Col
                            rectNr += 1
                            ' i is the column shift for date properties and restarts at 1 for each
                            ' item, so every item uses the same column layout.
                            i = 1
                            Dim Pi() As System.Reflection.PropertyInfo = Coll.GetType.GetProperties

                            For j As Integer = 0 To Pi.Length - 1
                                Dim k As System.Reflection.PropertyInfo = Pi(j)


                                Try

                                    Dim tstr As String = k.Name.ToString

                                    ' Property j goes to column j + i. A Nothing value leaves the
                                    ' cell empty, and a failure on one property skips only that
                                    ' property.
                                    If rectNr = 1 Then
                                        .Cells(rectNr, j + i) = tstr
                                        If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                            .Cells(rectNr + 1, j + i) = k.GetValue(Coll, Nothing)
                                        End If
                                    Else
                                        If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                            .Cells(rectNr, j + i) = k.GetValue(Coll, Nothing)
                                        End If

                                    End If
                                    ' ToShortDateString is called late-bound on every property.
                                    ' For a property that is not a date, or is Nothing, it throws
                                    ' and the per-property Catch skips it. So with JustDate set,
                                    ' only date properties get their value cell replaced by the
                                    ' short date.
                                    If JustDate Then

                                        .Cells(If(rectNr = 1, rectNr + 1, rectNr), j + i) = k.GetValue(Coll, Nothing).ToShortDateString
                                    Else
                                        ' Only properties declared exactly as DateTime expand to
                                        ' four columns. A nullable date has a different type name,
                                        ' so it gets a single column.
                                        Dim dType As String = k.PropertyType.Name
                                        ' Hier lange sayu Version, kurz und Zeit ausgeben
                                        Select Case dType
                                            Case "DateTime"
                                                ' Each extra date column shifts all later properties
                                                ' one to the right. A DateTime property at index 0
                                                ' therefore fills columns 1 to 4, and the property
                                                ' at index 1 goes to column 5.
                                                i = i + 1
                                                If rectNr = 1 Then
                                                    .Cells(rectNr, (j + i)) = tstr & "_Formatiert"
                                                    If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                                        .Cells(rectNr + 1, (j + i)) = k.GetValue(Coll, Nothing).ToLongDateString
                                                    End If
                                                Else
                                                    If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                                        .Cells(rectNr, (j + i)) = k.GetValue(Coll, Nothing).ToLongDateString
                                                    End If

                                                End If

                                                ' hier kurze Version 
                                                i = i + 1
                                                If rectNr = 1 Then
                                                    .Cells(rectNr, (j + i)) = tstr & "_Kurz"
                                                    If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                                        .Cells(rectNr + 1, (j + i)) = k.GetValue(Coll, Nothing).ToShortDateString
                                                    End If
                                                Else
                                                    If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                                        .Cells(rectNr, (j + i)) = k.GetValue(Coll, Nothing).ToShortDateString
                                                    End If

                                                End If
                                                i = i + 1
                                                ' hier nur die Zeit 
                                                If rectNr = 1 Then
                                                    .Cells(rectNr, (j + i)) = tstr & "_Nur_Uhrzeit"
                                                    If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                                        .Cells(rectNr + 1, (j + i)) = k.GetValue(Coll, Nothing).ToShortTimeString
                                                    End If
                                                Else
                                                    If Not k.GetValue(Coll, Nothing) Is Nothing Then
                                                        .Cells(rectNr, (j + i)) = k.GetValue(Coll, Nothing).ToShortTimeString
                                                    End If

                                                End If
                                        End Select
                                    End If
                                Catch ex As Exception

                                End Try
                            Next
                            ' This runs only after the first item, so that item's header row and
                            ' value row are not overwritten by the next item.
                            If rectNr = 1 Then
                                rectNr += 1
                            End If
                        Next
                    End If
                Catch ex As Exception

                End Try

            End With
        End Sub
    End Class

    ''' <summary>
    ''' Order matters: CheckAfterClose reads _WordDoc, so the field may be cleared only afterwards.
    ''' Clearing it also detaches the handler from the closed document.
    ''' </summary>
    Private Sub _WordDoc_Close() Handles _WordDoc.Close
        RaiseEvent DocumentClosed()
        CheckAfterClose()

        _WordDoc = Nothing

    End Sub

    ''' <summary>
    ''' Records the current document's path and does nothing when no document is tracked.
    ''' </summary>
    Public Sub CheckAfterClose()
        If _WordDoc Is Nothing Then
            Return
        End If

        With _WordDoc
            checkEntry(.FullName)
        End With
    End Sub

    ' Hier wird der übergebenen Pfadname in die Datenbank als Eintrag überfürt. 
    Public Function checkEntry(ByVal FileName As String) As Boolean
        ' Names beginning with "Dokument" are never recorded, and the function returns False for
        ' them.
        If FileName.StartsWith("Dokument") Then
            Exit Function
        End If

        ' A path counts as known when any tblTexte row has the same txtName; the comparison is on
        ' the full string.
        Dim dt As New OfficeDokumenteDataContext
        Dim cnt As Integer = (From txt In dt.tblTexte Where txt.txtName = FileName).Count

        If cnt = 0 Then
            ' A new row takes its link, user, type and title from the current property values.
            ' Without AllowInsert nothing is written and the function falls through to False,
            ' while an existing entry gives True.
            If _DocumentInsertState = DocInsertState.AllowInsert Then
                Dim tbl As New tblTexte
                With tbl
                    .txtName = FileName
                    .txt_FremdID = _foreignKey
                    .txtUser = _userName
                    .txtTyp = _DocumentType
                    .txtTitel = _Titel
                End With
                dt.tblTexte.InsertOnSubmit(tbl)
                dt.SubmitChanges()
                Return True
            End If

        Else
            Return True

        End If

    End Function
    ''' <summary>
    ''' Reopens the clicked file itself in a new Word instance and links it to fresh merge data
    ''' built from the SQL property. All errors here are swallowed.
    ''' </summary>
    Private Sub fDoks_LinkKlicked(ByVal FileName As String) Handles fDoks.LinkKlicked
        Dim wrdApp As New Microsoft.Office.Interop.Word.Application
        Dim connstring As String = main.CreateOfficeConnection(connectionString, _userId, _userpwd)
        Dim xlDatasource As New ExcelDatasource(UserName, connectionString, SQL, False)
        Try
            ' Assigning the opened file to _WordDoc means its later Close is recorded through
            ' _WordDoc_Close.
            _WordDoc = wrdApp.Documents.Open(FileName)
            With _WordDoc
                .MailMerge.MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
                .MailMerge.MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdFormLetters
                ' MailMerge.OpenDataSource(Name, [ReadOnly], [LinkToSource], ,
                '                           [AddToRecentFiles], [PasswordDocument],
                '                           [PasswordTemplate], [Revert], [WritePasswordDocument],
                '                           [WritePasswordTemplate])
                .MailMerge.OpenDataSource(xlDatasource.WorkBookName, wdOpenFormatAuto, False, False, True, False, "", "", False, "", "", xlDatasource.WorkSheetName, , , , wdMergeSubTypeWord2000)
            End With
            wrdApp.Visible = True
        Catch ex As Exception

        End Try

    End Sub


    ' Hier soll eine Email erzeugt werden , die nur im Kopf und im Betreff
    ' gefüllt ist. der Rest wird dem User überlassen.
    Public Function SendMail(Optional ByVal MailSubject As String = "Email aus quatanex,net generiert ", Optional ByVal Attachments As String() = Nothing) As Boolean
        ' Prepares an Outlook mail with a subject, a fixed placeholder body and no recipient, and
        ' shows it for the user to finish rather than sending it.
        Dim olApp As New Microsoft.Office.Interop.Outlook.Application
        Dim lookItem As Microsoft.Office.Interop.Outlook.MailItem = olApp.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
        lookItem.Subject = MailSubject
        lookItem.Body = "Hello World" & vbCr & vbCr
        lookItem.To = ""
        If Not Attachments Is Nothing Then
            For Each Att As String In Attachments

                ' The display name is the last segment of the path, so "C:\a\b\Bericht.pdf" is
                ' shown as "Bericht.pdf".
                Dim slices As String() = Att.Split("\"c)
                Dim nam As String = slices.Last

                ' The position is the current body length plus one, which places each attachment
                ' after the body text.
                Dim position As String = CStr(lookItem.Body.Length)
                Dim at As Microsoft.Office.Interop.Outlook.Attachment = lookItem.Attachments.Add(Att, _
                                                                                                  , _
                    CDbl(position) + 1, nam)
            Next
        End If

        ' Display opens the mail window. Sending is left to the user.
        lookItem.Display()
    End Function

End Class
