''' <summary>
''' Hides the values the add-in keeps in the registry (Q1, Q2, Q3). This copy holds no key and no
''' cipher: EncryptData stores nothing that can be read back, and DecryptData recovers nothing,
''' so every caller gets an empty string.
''' </summary>
Public NotInheritable Class Simple3Des

    Public Sub New(ByVal key As String)
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Return ""
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String
        Return ""
    End Function

End Class
