''' <summary>
''' Hashing of the access code, so that only its hash is stored in the settings.
''' </summary>
Public Module Security

    ''' <summary>
    ''' Returns the MD5 hash of the text (UTF-8) as 32 hexadecimal digits.
    ''' </summary>
    Public Function EncryptStringMD5(ByVal Value As String) As String
        Using Hasher As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Return BitConverter.ToString(Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Value))).Replace("-", "")
        End Using
    End Function

End Module
