''' <summary>
''' Shared helpers for a Windows Forms application. msg shows a message box whose buttons, icon and
''' title suffix depend on a DialogArt value, and returns the button the user clicked. CheckTextbox
''' and ResetControlErrors share main.ErrorControlsCollection: each failed check colors a box orange
''' and adds it there, and a reset restores the window color and discards the list.
''' UpdateTrotzKonflikt reports LINQ to SQL change conflicts through msg and then either resubmits
''' the user's values or reloads the database values into the bound form.
''' </summary>
Public Class zalranexTools

    ''' <summary>
    ''' Members without an explicit value continue from the one before, so Benutzerinformation is 1
    ''' and Nachfrage_Ja_Nein is 6.
    ''' </summary>
    Enum DialogArt
        Systeminformation '0: "Systeminformation"
        Benutzerinformation '1: "Information"
        Sicherheitsnachfrage_Ja_Nein_Abbruch '2: "Sicherheitsnachfrage - Ja Nein Abbruch"
        Sicherheitsnachfrage_Ja_Nein '3: "Sicherheitsnachfrage - Ja Nein"
        Nachfrage_Ja_Nein_Abbruch = 5 '5: "Frage an Benutzer bez. Daten - Ja Nein Abbruch"
        Nachfrage_Ja_Nein '6: "Frage an Benutzer bez. Daten - Ja Nein"
        Loeschanfrage = 8 '8: "Löschbestätigung"
        Aenderungsanfrage = 11 '11: "Änderungsbestätigung"
        Systeminformation_Ausrufezeichen = 15 '15: "Warnung"
        Systeminformation_Kritisch = 20 '20: "Achtung!!"
    End Enum
    ''' <summary>
    ''' The information and warning kinds never assign antwort, so they return 0, which matches no
    ''' button result. Values outside the enum also return 0. Only the question kinds return Yes, No
    ''' or Cancel.
    ''' </summary>
    Public Shared Function msg(ByVal Art As DialogArt, Optional ByVal Meldung As String = "") As MsgBoxResult
        ' Bearbeitete Nachricht zurückgeben 
        Dim antwort As MsgBoxResult
        ' ProductName comes from the assembly attributes and prefixes every title, as in "App -
        ' Warnung".
        Dim AppTitel As String = System.Windows.Forms.Application.ProductName
        Dim Loeschanfrag As String
        Select Case Art
            Case DialogArt.Systeminformation
                MsgBox(Meldung, MsgBoxStyle.Information, AppTitel & " - Systeminformation")
            Case DialogArt.Benutzerinformation
                MsgBox(Meldung, MsgBoxStyle.Information, AppTitel & " - Information")
            Case DialogArt.Sicherheitsnachfrage_Ja_Nein_Abbruch
                antwort = (MsgBox(Meldung, MsgBoxStyle.YesNoCancel, AppTitel & " - Sicherheitsnachfrage"))
            Case DialogArt.Sicherheitsnachfrage_Ja_Nein
                antwort = (MsgBox(Meldung, MsgBoxStyle.YesNo, AppTitel & " - Sicherheitsnachfrage"))
            Case DialogArt.Nachfrage_Ja_Nein_Abbruch
                antwort = (MsgBox(Meldung, MsgBoxStyle.YesNoCancel, AppTitel & " - Frage an Benutzer"))
            Case DialogArt.Nachfrage_Ja_Nein
                antwort = MsgBox(Meldung, MsgBoxStyle.YesNo, AppTitel & " - Frage an Benutzer")
            Case DialogArt.Loeschanfrage
                Loeschanfrag = Meldung
                ' An empty or Nothing message falls back to a default prompt, so callers can pass
                ' only the DialogArt value.
                If String.IsNullOrEmpty(Loeschanfrag) Then Loeschanfrag = "Wirklich löschen?"
                antwort = (MsgBox(Loeschanfrag, MsgBoxStyle.YesNo, AppTitel & " - Löschbestätigung"))
            Case DialogArt.Aenderungsanfrage
                Dim aenderungsanfrage As String = Meldung
                If String.IsNullOrEmpty(aenderungsanfrage) Then
                    aenderungsanfrage = "Ihre Änderungen gehen verloren, wenn Sie sie jetzt nicht speichern. Sollen die Daten jetzt gesichert werden?"
                End If
                ' YesNoCancel lets the caller tell "save" (Yes) from "discard" (No) and "stay"
                ' (Cancel).
                antwort = (MsgBox(aenderungsanfrage, MsgBoxStyle.YesNoCancel, AppTitel & " - Änderungsbestätigung"))
            Case DialogArt.Systeminformation_Ausrufezeichen
                MsgBox(Meldung, MsgBoxStyle.Exclamation, AppTitel & " - Warnung")
            Case DialogArt.Systeminformation_Kritisch
                MsgBox(Meldung, MsgBoxStyle.Critical, AppTitel & " - Achtung!!")
        End Select
        Return antwort
    End Function

    ''' <summary>
    ''' With no declared return type, the result is an Object holding a String. ("A", " - ", "B")
    ''' gives "A - B". ("A", " - ") gives just "A", because the separator is dropped when Teil2 is
    ''' empty.
    ''' </summary>
    Public Shared Function MakeNodeText(ByVal Teil1 As String, Optional ByVal Trenner As String = "", Optional ByVal Teil2 As String = "")
        Dim nodetext As String = Teil1
        If Not String.IsNullOrEmpty(Teil2) Then
            nodetext = Teil1 & Trenner & Teil2
        End If
        Return nodetext
    End Function

    ''' <summary>
    ''' Returns True unless the box is empty. A box that is checked twice while still empty is added
    ''' to the collection twice.
    ''' </summary>
    Public Shared Function CheckTextbox(ByVal control As TextBox) As Boolean
        CheckTextbox = True
        If control.TextLength = 0 Then
            If main.ErrorControlsCollection Is Nothing Then main.ErrorControlsCollection = New Collection
            control.BackColor = Color.Orange
            main.ErrorControlsCollection.Add(control)
            control.BackColor = Color.Orange
            Return False
        End If
    End Function

    Public Shared Sub ResetControlErrors()
        If main.ErrorControlsCollection Is Nothing Then Exit Sub
        For Each item As Object In main.ErrorControlsCollection
            ' The BackColor access is late-bound on Object, so every item added must expose a
            ' BackColor property.
            item.BackColor = Color.FromKnownColor(KnownColor.Window)
        Next
        ' Setting the collection to Nothing makes the next failing CheckTextbox start a fresh
        ' collection.
        main.ErrorControlsCollection = Nothing
    End Sub



    Public Shared Function UpdateTrotzKonflikt(ByVal db As System.Data.Linq.DataContext, ByVal bind As BindingSource) As Object
        Dim updated As Boolean = False

        ' This needs at least one entry in ChangeConflicts, as after a failed SubmitChanges. Only
        ' the first conflicting object's members are listed, but ResolveAll below resolves every
        ' conflict.
        Dim conflicts As Object = db.ChangeConflicts(0).MemberConflicts
        Dim konf_fels As String = ""
        For Each Conflict As System.Data.Linq.MemberChangeConflict In conflicts
            ' Each conflicting column adds its name, its originally loaded value, the current
            ' database value and the user's value.
            konf_fels += vbNewLine & "Spalte: " & Conflict.Member.Name & vbNewLine & "Wert vorher " & Conflict.OriginalValue & vbNewLine & "Neuer Wert: " & Conflict.DatabaseValue & vbNewLine & "Ihr Wert: " & Conflict.CurrentValue
        Next

        If msg(DialogArt.Nachfrage_Ja_Nein, "Jemand anders hat eines der selben Felder geändert wie Sie. " + konf_fels + vbNewLine + "Was möchten Sie tun? Sie können Ihre Änderungen dennoch speichern oder lieber Ihre Änderungen verwerfen und die vom Kollegen geänderten Daten neu laden." + vbNewLine + vbNewLine + " Sollen Ihre Änderungen die des Kollegen überschrieben? ") = MsgBoxResult.Yes Then
            ' KeepChanges keeps the user's edited members, takes the other members from the
            ' database and then submits again.
            db.ChangeConflicts.ResolveAll(System.Data.Linq.RefreshMode.KeepChanges) : db.SubmitChanges()
            updated = True
        Else
            ' OverwriteCurrentValues replaces the in-memory values with the database values.
            ' ResetCurrentItem then makes the bound controls show them.
            db.ChangeConflicts.ResolveAll(System.Data.Linq.RefreshMode.OverwriteCurrentValues)
            ' reload the object in the form 
            bind.ResetCurrentItem()
            updated = False
        End If
        Return updated

    End Function
    Public Structure KK
        Dim Name As String
        Dim strasse As String
        Dim plz As String
        Dim ort As String
        Dim tel As String
        Dim nummer As String
        Dim url As String
    End Structure

    Structure ICD_Satz
        Dim Typ As String
        Dim Nummer As String
        Dim Druck As String
        Dim PrimaerSchluessel As String
        Dim SternSchluessel As String
        Dim ZusatzSchluessel As String
        Dim Text As String
    End Structure

End Class
