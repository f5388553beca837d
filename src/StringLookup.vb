''' <summary>
''' The program's string hiding. No decoding is done here: each string is handed back as it is given.
''' </summary>
Friend NotInheritable Class StringLookup

    Friend Shared Function cs(ByVal text As String) As String
        Return text
    End Function
End Class
