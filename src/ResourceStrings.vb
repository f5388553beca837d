''' <summary>
''' The program's hidden resource strings. No decoding is done here: each name is handed back as it is
''' given, so "" gives "" (ComboBox.Items.Add refuses Nothing).
''' </summary>
Friend NotInheritable Class ResourceStrings

    Friend Shared Function GetString(ByVal name As String) As String
        Return name
    End Function
End Class
