' Stand-in for the host program Microsoft Outlook (its interop Microsoft.Office.Interop.Outlook),
' with only the members that galroTix's clsOffice calls. Display shows the mail by printing its
' recipient, subject, body and attachments on standard output.
Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Class Application
        Public Function CreateItem(ByVal ItemType As OlItemType) As Object
            Return New MailItem
        End Function
    End Class

    Public Class MailItem
        Public Property [To] As String
        Public Property Subject As String
        Public Property Body As String
        Public ReadOnly Property Attachments As New Attachments

        Public Sub Display(Optional ByVal Modal As Object = Nothing)
            Console.WriteLine("An: " & [To])
            Console.WriteLine("Betreff: " & Subject)
            Console.WriteLine(Body)
            For Each att In Attachments.Items
                Console.WriteLine("Anlage: " & att.DisplayName & " (" & att.PathName & ")")
            Next
        End Sub
    End Class

    Public Class Attachments
        Friend ReadOnly Items As New List(Of Attachment)

        Public Function Add(ByVal Source As Object, Optional ByVal Type As Object = Nothing, Optional ByVal Position As Object = Nothing, Optional ByVal DisplayName As Object = Nothing) As Attachment
            Dim att As New Attachment With {.PathName = CStr(Source), .DisplayName = CStr(DisplayName)}
            Items.Add(att)
            Return att
        End Function
    End Class

    Public Class Attachment
        Public Property PathName As String
        Public Property DisplayName As String
    End Class

End Namespace
