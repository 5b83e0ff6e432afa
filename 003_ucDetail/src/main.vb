Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Data

''' <summary>
''' The module's public fields are program-wide shared state: conn, Defaults, QuatanexUser and the
''' rest. Any code that uses the module reads and writes them, with no locking.
''' </summary>
Public Module main
    'DBA declarations
    Public ErrorControlsCollection As Collection
    ''' <summary>
    ''' The Alias binds the ANSI entry point, so the strings are marshalled as ANSI. cbRemoteName is
    ''' ByRef so the API can write back a buffer length.
    ''' </summary>
    Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer
    Public DBVersion As String = "002.00"
    Public VersionURL As String = "version203"
    Public DataBaseName As String = ""
    Public ServerName As String = ""
    Public Const panel2_frame_width = 15
    Structure Adresse
        Public id As Integer
        Public Name1 As String
        Public Name2 As String
        Public Name3 As String
        Public Strasse As String
        Public PLZ As String
        Public Ort As String
        Public ArztNummer As String
        Public Betriebsstaettennummer As String
        Public Institutskennzeichen As String
        Public LEGS As String
        Public Ansprechpartner As String
        Public RufbereitschaftTelefon As String
    End Structure
    Public Structure UserStruktur
        Public UserID As String
        Public UserMitarbeiterID As Integer
        Public UserName As String
        Public UserPWD As String
        Public UserIstArzt As Boolean
        Public UserIstAdmin As Boolean
    End Structure
    ''' <summary>
    ''' fStart hands this user's UserName to every clsOffice it creates. UserPWD, UserIstArzt and
    ''' UserIstAdmin keep their defaults: Nothing, False and False.
    ''' </summary>
    Public QuatanexUser As UserStruktur = New UserStruktur With {.UserID = "sapv", .UserMitarbeiterID = 4, .UserName = "testUser"}
    Public id_Heimatadresse As Integer
    Public Defaults As DefaultStructure
    Public Heimatadresse As Adresse
    Public ErrorOpeningDB As Boolean = False
    'Defaultswerte ermitteln und setzen
    Dim dt As DataTable
    Dim DefaultsSet As Boolean = False

    Public AssessmentTrackbar As tbAssStructure
    Structure tbAssStructure
        Public Wertestring As String
        Public Delimiter As String
        Public Minimum As Integer
        Public Maximum As Integer
        Public Faktor As Double
    End Structure
    Public Verordnungsregeln As Verordnungsregel_Struktur
    Structure Verordnungsregel_Struktur
        Public TageKHArzt As Integer
        Public TageVertragsarzt As Integer
        Public MaximaleAnzahlVerordnungen As Integer
        Public Pruefen As Boolean
        Public TageAmpelGelb As Integer
        Public TageAmpelRot As Integer
    End Structure
    Public SystemIDs As SystemIDStructure
    Structure SystemIDStructure
        Public ArztKennung As Integer
        Public PflegeKennung As Integer
        Public ZuHauseSterbeOrt As Integer
        Public TelefonatLeistung As Integer
    End Structure
    ''' <summary>
    ''' The connection is created without a connection string. It stays closed until some caller
    ''' sets ConnectionString and opens it.
    ''' </summary>
    Public conn As New SqlConnection

    Public AdminUser As Administrator
    Structure Administrator
        Public user As String
        Public pwd As String
        Public LoggedIn As Boolean
    End Structure
    Public IsDebug As Boolean = False


    Public Sub Login()

    End Sub

    Public Sub Change_Kennwort(ByVal Kennwort As String)

    End Sub


    ''' <summary>
    ''' The members start at 1. A DefaultStructure whose HautOberflächenBerechnungsFormel was never
    ''' set holds 0, which matches no member.
    ''' </summary>
    Public Enum HautOberflächenBerechnungsart
        Mosteller = 1
        Haycock = 2
        Dubois = 3
        Gehan_George = 4
        Boyd = 5
        Fujimoto = 6
        Takahira = 7
        MostellerOriginal = 8
        BoydOriginal = 9
        Schlich = 10
    End Enum

    'Defaultswerte ermitteln und setzen
    Public Structure DefaultStructure

        Public lndid As Integer
        Public adaid As Integer
        Public anrid As Integer
        Public kstid As Integer
        Public stvid As Integer
        Public GeburtsdatumPatient As String
        Public GeburtsdatumMitarbeiter As String
        Public IstSAPPV As Boolean
        Public DruckeSummeInLeistungsnachweis As Boolean
        Public LeistungsNachweiMarginLeft As Integer
        Public LeistungsNachweiMarginTop As Integer
        Public MaximumGelesen As Integer
        Public Zeitplan As String
        Public TimerIntervall As Integer
        Public IstSicherungAktiv As Boolean
        Public Sicherungspfad As String
        Public SicherungsWarnPeriode As Integer
        Public DokumentenPfad As String
        Public ReportPfad As String
        Public ReportPfadVerwenden As Boolean
        Public Dokumentunterodner As String
        Public Verlaufstage_Aktuell As Integer
        Public EinzelVerordnungenAndrucken As Boolean
        Public AlleFachdiensteAndrucken As Boolean
        Public KommentarUpps As String
        Public HautOberflächenBerechnungsFormel As HautOberflächenBerechnungsart

    End Structure
    Public Enum JuristischerStatusDesAngehoerigen
        ohne = 0
        Vollmacht = 1
        Betreuer = 2
    End Enum
    Public Enum PflegeStatusDesAngehoerigen
        ohne = 0
        Grundpflege = 1
        Behandlungspflege = 2
    End Enum
    Public Enum ButtonState
        Normal = 0
        Locked = 1
        NewRecord = 2
        Locked_NewPossible = 3
    End Enum
    Public Sub InitDefaults()

    End Sub
    ''' <summary>
    ''' Save, Delete, Print, Add and Undo are looked up by name and must exist. A missing one makes
    ''' the indexer return Nothing, and setting Enabled then throws; the Catch below reports this.
    ''' Buttons changed before the failing line keep their new state. Copy and Karte are optional
    ''' and are checked for Nothing first.
    ''' </summary>
    Public Sub SetToolStripButtons(ByVal ts As ToolStrip, ByVal State As ButtonState)
        Try
            ' A State value outside the four members matches no Case and leaves every button as it
            ' was.
            Select Case State
                Case ButtonState.Normal
                    ts.Items("ToolStripButton_Save").Enabled = True
                    ts.Items("ToolStripButton_Delete").Enabled = True
                    ts.Items("ToolStripButton_Print").Enabled = True
                    ts.Items("ToolStripButton_Add").Enabled = True
                    ts.Items("ToolStripButton_Undo").Enabled = True

                    If Not ts.Items("ToolStripButton_Copy") Is Nothing Then ts.Items("ToolStripButton_Copy").Enabled = True
                    If Not ts.Items("ToolStripButton_Karte") Is Nothing Then ts.Items("ToolStripButton_Karte").Enabled = True

                ' A new record can be saved or deleted, but printing, adding, undoing and copying
                ' are switched off.
                Case ButtonState.NewRecord
                    ts.Items("ToolStripButton_Save").Enabled = True
                    ts.Items("ToolStripButton_Delete").Enabled = True
                    ts.Items("ToolStripButton_Print").Enabled = False
                    ts.Items("ToolStripButton_Add").Enabled = False
                    ts.Items("ToolStripButton_Undo").Enabled = False

                    If Not ts.Items("ToolStripButton_Copy") Is Nothing Then ts.Items("ToolStripButton_Copy").Enabled = False
                    If Not ts.Items("ToolStripButton_Karte") Is Nothing Then ts.Items("ToolStripButton_Karte").Enabled = False

                ' Of the five required buttons, only Add stays enabled.
                Case ButtonState.Locked_NewPossible
                    ts.Items("ToolStripButton_Save").Enabled = False
                    ts.Items("ToolStripButton_Delete").Enabled = False
                    ts.Items("ToolStripButton_Print").Enabled = False
                    ts.Items("ToolStripButton_Add").Enabled = True
                    ts.Items("ToolStripButton_Undo").Enabled = False

                    If Not ts.Items("ToolStripButton_Copy") Is Nothing Then ts.Items("ToolStripButton_Copy").Enabled = False
                    If Not ts.Items("ToolStripButton_Karte") Is Nothing Then ts.Items("ToolStripButton_Karte").Enabled = False

                ' Everything is switched off except Karte, which stays enabled when present. This
                ' differs from NewRecord and Locked_NewPossible.
                Case ButtonState.Locked
                    ts.Items("ToolStripButton_Save").Enabled = False
                    ts.Items("ToolStripButton_Delete").Enabled = False
                    ts.Items("ToolStripButton_Print").Enabled = False
                    ts.Items("ToolStripButton_Add").Enabled = False
                    ts.Items("ToolStripButton_Undo").Enabled = False

                    If Not ts.Items("ToolStripButton_Copy") Is Nothing Then ts.Items("ToolStripButton_Copy").Enabled = False
                    If Not ts.Items("ToolStripButton_Karte") Is Nothing Then ts.Items("ToolStripButton_Karte").Enabled = True

            End Select
        Catch ex As Exception
            zalranexTools.msg(zalranexTools.DialogArt.Systeminformation_Kritisch, "Fehler beim Setzen der Toolstrip-Buttuns: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' The program's default look of a data grid: bold column headers and alternating row colours.
    ''' </summary>
    Public Sub SetDGVDefaultsCellStyle(ByVal dgv As DataGridView)
        ' The bold font is derived from the grid's current font. Set dgv.Font before calling this
        ' if the headers should follow it.
        dgv.ColumnHeadersDefaultCellStyle.Font = New Font(dgv.Font, FontStyle.Bold)
        ' Only every second row gets the light blue (235, 242, 250); the other rows keep the
        ' default background.
        dgv.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(235, 242, 250)
    End Sub

    ''' <summary>
    ''' The connection string that Office (OLE DB) uses for the same SQL Server database, with that user and password.
    ''' </summary>
    Public Function CreateOfficeConnection(ByVal ConnectionString As String, ByVal UserID As String, ByVal Password As String) As String
        ' The builder parses the SqlClient string and throws ArgumentException on an unknown
        ' keyword. Only DataSource and InitialCatalog are carried over; the credentials come from
        ' the parameters instead. For example, "Data Source=srv;Initial Catalog=db;Integrated
        ' Security=True" with user u and password p yields Provider, srv, db, u and p, but no
        ' Integrated Security.
        Dim sqlBuilder As New SqlConnectionStringBuilder(ConnectionString)
        ' A generic DbConnectionStringBuilder takes the OLE DB keywords without validating them,
        ' and it quotes values that contain ";" or "=" when it builds the string.
        Dim officeBuilder As New Common.DbConnectionStringBuilder
        officeBuilder.Item("Provider") = "SQLOLEDB.1"
        officeBuilder.Item("Data Source") = sqlBuilder.DataSource
        officeBuilder.Item("Initial Catalog") = sqlBuilder.InitialCatalog
        officeBuilder.Item("User ID") = UserID
        officeBuilder.Item("Password") = Password
        Return officeBuilder.ConnectionString
    End Function

    ''' <summary>
    ''' True when the form may close. With unsaved changes the change question decides: Yes closes
    ''' and sets SaveData, No closes without saving, Cancel keeps the form open.
    ''' </summary>
    Public Function CloseForm(ByVal IsDirty As Boolean, ByRef SaveData As Boolean) As Boolean
        ' SaveData is reset first, so a clean form or a cancelled question never passes a True
        ' from an earlier call back to the caller.
        SaveData = False
        If Not IsDirty Then Return True
        ' Any answer other than Yes or No falls through to Return False, and the form stays open.
        Select Case zalranexTools.msg(zalranexTools.DialogArt.Aenderungsanfrage)
            Case MsgBoxResult.Yes
                SaveData = True
                Return True
            Case MsgBoxResult.No
                Return True
        End Select
        Return False
    End Function
End Module
