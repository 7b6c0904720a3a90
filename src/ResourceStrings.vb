' Stand-in: the program keeps these strings hidden, and they are not decoded here. Each id gives a
' placeholder, its own decimal text, so distinct ids stay distinct entries.
Module ResourceStrings
    Public Function GetString(ByVal id As Integer) As String
        Return id.ToString()
    End Function
End Module
