''' <summary>
''' How this part shows a person.
''' </summary>
Public Module module_person

    ''' <summary>
    ''' The display name of a person, perName1 and perName2 joined with ", ", or an empty string
    ''' for no person.
    ''' </summary>
    Public Function GetShowNameByPerson(ByVal person As tblpersonen) As String
        If person Is Nothing Then Return ""
        Return selvolio.net.tools.MakeNodeText(person.perName1, ", ", person.perName2)
    End Function

End Module
