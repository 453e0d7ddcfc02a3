Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts the registration key kept in the registry: AES, with a random IV in front of the
''' cipher text, all in Base64.
''' </summary>
Public Class Security
    Private Shared ReadOnly CipherKey As Byte() = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("KeyboardTester registration key"))

    Public Shared Function Encrypt(ByVal plainText As String) As String
        Using cipher As Aes = Aes.Create()
            cipher.Key = CipherKey
            Dim plain As Byte() = Encoding.UTF8.GetBytes(plainText)
            Dim encrypted As Byte() = cipher.CreateEncryptor().TransformFinalBlock(plain, 0, plain.Length)
            Return Convert.ToBase64String(cipher.IV.Concat(encrypted).ToArray())
        End Using
    End Function

    Public Shared Function Decrypt(ByVal cipherText As String) As String
        Dim data As Byte() = Convert.FromBase64String(cipherText)
        Using cipher As Aes = Aes.Create()
            cipher.Key = CipherKey
            cipher.IV = data.Take(16).ToArray()
            Return Encoding.UTF8.GetString(cipher.CreateDecryptor().TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Function
End Class
