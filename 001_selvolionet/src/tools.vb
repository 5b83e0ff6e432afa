' Wraps message boxes and the parameter table for the rest of the program. msg maps each DialogArt
' value to a MsgBox style and title and returns the button the user clicked. ReadParameter and
' WriteParameter share one lazily created parameterDataContext. WriteParameter calls ReadParameter
' first, so a record that is found is tracked by that same context, and SubmitChanges saves the
' copied fields as an update.
Imports System.Data.Linq
Imports System.Linq.Expressions
Public Class tools

    ''' <summary>
    ''' This writes the quatanexConnectionString setting, which the default
    ''' parameterDataContext constructor reads.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            My.Settings.ConnectionString = value
        End Set
    End Property

    Enum DialogArt
        Systeminformation = 0
        Benutzerinformation = 1
        Sicherheitsnachfrage_Ja_Nein_Abbruch = 2
        Sicherheitsnachfrage_Ja_Nein = 3
        Nachfrage_Ja_Nein_Abbruch = 5
        Nachfrage_Ja_Nein = 6
        Loeschanfrage = 8
        Aenderungsanfrage = 11
        Systeminformation_Ausrufezeichen = 15
        Systeminformation_Kritisch = 20
        ' The names that the other parts call.
        Dialog = Systeminformation
        Exklamation = Systeminformation_Ausrufezeichen
        Achtung = Systeminformation_Kritisch
        YesNo = Sicherheitsnachfrage_Ja_Nein
        Frage = Loeschanfrage
    End Enum

    Public ErrorControlsCollection As Collection

    ''' <summary>
    ''' Values with no Case, such as 4, show nothing. The information, warning and critical cases
    ''' never assign ValueReturn, so they return its default of 0, which is not a button result.
    ''' Only the question cases return the button the user clicked (Yes, No or Cancel).
    ''' </summary>
    Public Shared Function msg(ByVal Art As DialogArt, Optional ByVal Meldung As String = "") As MsgBoxResult
        Dim ValueReturn As MsgBoxResult
        Dim Inhalt As String
        Dim ProgName As String = "quatanex.net"

        Select Case Art
            Case DialogArt.Systeminformation
                MsgBox(Meldung, MsgBoxStyle.Information, ProgName & " - Systeminformation")
            Case DialogArt.Benutzerinformation
                MsgBox(Meldung, MsgBoxStyle.Information, ProgName & " - Information")
            Case DialogArt.Sicherheitsnachfrage_Ja_Nein_Abbruch
                ValueReturn = MsgBox(Meldung, MsgBoxStyle.YesNoCancel, ProgName & " - Sicherheitsnachfrage")
            Case DialogArt.Sicherheitsnachfrage_Ja_Nein
                ValueReturn = MsgBox(Meldung, MsgBoxStyle.YesNo, ProgName & " - Sicherheitsnachfrage")
            Case DialogArt.Nachfrage_Ja_Nein_Abbruch
                ValueReturn = MsgBox(Meldung, MsgBoxStyle.YesNoCancel, ProgName & " - Frage an Benutzer")
            Case DialogArt.Nachfrage_Ja_Nein
                ValueReturn = MsgBox(Meldung, MsgBoxStyle.YesNo, ProgName & " - Frage an Benutzer")
            ' An empty or Nothing Meldung is replaced with a default question, and the same
            ' happens for Aenderungsanfrage.
            Case DialogArt.Loeschanfrage
                Inhalt = Meldung
                If String.IsNullOrEmpty(Inhalt) Then
                    Inhalt = "Wirklich löschen?"
                End If
                ValueReturn = MsgBox(Inhalt, MsgBoxStyle.YesNo, ProgName & " - Löschbestätigung")
            Case DialogArt.Aenderungsanfrage
                Inhalt = Meldung
                If String.IsNullOrEmpty(Inhalt) Then
                    Inhalt = "Ihre Änderungen gehen verloren, wenn Sie sie jetzt nicht speichern. Sollen die Daten jetzt gesichert werden?"
                End If
                ValueReturn = MsgBox(Inhalt, MsgBoxStyle.YesNoCancel, ProgName & " - Änderungsbestätigung")
            Case DialogArt.Systeminformation_Ausrufezeichen
                MsgBox(Meldung, MsgBoxStyle.Exclamation, ProgName & " - Warnung")
            Case DialogArt.Systeminformation_Kritisch
                MsgBox(Meldung, MsgBoxStyle.Critical, ProgName & " - Achtung!!")
        End Select

        Return ValueReturn
    End Function

    ''' <summary>
    ''' Ersatz für ?: Operation, soweit vorhanden
    ''' </summary>
    Public Shared Function MakeNodeText(ByVal Teil1 As String, Optional ByVal Trenner As String = "", Optional ByVal Teil2 As String = "")
        Dim ValueReturn As String = Teil1
        If Not String.IsNullOrEmpty(Teil2) Then
            ValueReturn &= Trenner & Teil2
        End If
        Return ValueReturn
    End Function

#Region "Datenzugriff über Linq to SQL"
    ''' <summary>
    ''' Created on the first ReadParameter call and reused after that. Records read through it stay
    ''' tracked, which is how WriteParameter can update them without an explicit attach.
    ''' </summary>
    Private Shared _dbPar As parameterDataContext

    Public Shared Sub WriteParameter(ByVal Parameter As tblParameter)
        Dim recPar As tblParameter
        Dim AddFlag As Boolean = False
        ' Records are keyed by the pair parBereich and parName. A match is overwritten in place,
        ' and a miss starts a new record.
        recPar = ReadParameter(Parameter.parBereich, Parameter.parName)
        If recPar Is Nothing Then
            recPar = New tblParameter
            AddFlag = True
        End If
        With Parameter
            recPar.parBereich = .parBereich
            recPar.parBeschreibung = .parBeschreibung
            recPar.parbool1 = .parbool1
            recPar.parbool2 = .parbool2
            recPar.parDefault = .parDefault
            recPar.parfloat1 = .parfloat1
            recPar.parfloat2 = .parfloat2
            recPar.parint1 = .parint1
            recPar.parint2 = .parint2
            recPar.parName = .parName
            recPar.parStringValue1 = .parStringValue1
            recPar.parStringValue2 = .parStringValue2
            recPar.parStringValue3 = .parStringValue3
            recPar.parStringValue4 = .parStringValue4
            recPar.parvisible = .parvisible
        End With
        ' Only new records are queued for insert, because an existing record is already tracked by
        ' _dbPar.
        If AddFlag = True Then
            _dbPar.tblParameter.InsertOnSubmit(recPar)
        End If
        ' This submits every pending change on the shared context, not just this record.
        _dbPar.SubmitChanges()
    End Sub
    Public Shared Function ReadParameter(ByVal parBereich As String, ByVal parName As String, Optional ByVal ConnString As String = "") As tblParameter
        ' Copies the arguments into locals that the query lambda captures.
        Dim k = parName
        Dim b = parBereich
        ' A non-empty ConnString is stored in the settings. The empty default keeps the current
        ' setting.
        If ConnString.Length > 0 Then
            My.Settings.ConnectionString = ConnString
        End If
        If My.Settings.quatanexConnectionString Is Nothing Then
            Return Nothing
        End If
        Dim csvParameter As New tblParameter
        ' Once the context exists it is never rebuilt, so a ConnString passed on a later call does
        ' not change the context already in use.
        If _dbPar Is Nothing Then
            _dbPar = New parameterDataContext
        End If
        With _dbPar
            ' FirstOrDefault returns Nothing when no row matches, which replaces the placeholder
            ' created just above.
            csvParameter = .tblParameter.Where(Function(p) p.parName.Equals(k) And p.parBereich.Equals(b)).FirstOrDefault
        End With
        Return csvParameter
    End Function

#End Region

End Class
