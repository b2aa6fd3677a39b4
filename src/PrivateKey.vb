Imports System.Security.Cryptography

''' <summary>
''' Passwords in Clients.ini are stored as Base64 text of AES-128-CBC cipher text (PKCS7 padding)
''' made with this module's fixed key and IV. The README shows how to make such a value.
''' </summary>
Module PrivateKey
    Private ReadOnly Key As Byte() = {&HE, &HF1, &H7F, &HA6, &H7B, &H89, &H97, &HC8, &H3E, &H27, &H3, &HB7, &H56, &HBC, &HEC, &HC5}
    Private ReadOnly IV As Byte() = {&HEA, &H79, &H28, &H7C, &H32, &H91, &HEC, &H43, &H34, &HE, &HF2, &H5F, &H41, &H95, &HDF, &H1F}

    Public Function Decrypt(ByVal text As String) As String
        Using aes As Aes = Aes.Create(), decryptor As ICryptoTransform = aes.CreateDecryptor(Key, IV)
            Dim cipher As Byte() = Convert.FromBase64String(text)
            Return System.Text.Encoding.UTF8.GetString(decryptor.TransformFinalBlock(cipher, 0, cipher.Length))
        End Using
    End Function
End Module
