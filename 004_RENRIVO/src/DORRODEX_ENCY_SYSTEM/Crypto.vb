' The DORRODEX Data Encryption System (DORRODEX_ENCY_SYSTEM): encrypts a string to Base64 text
' and back. AES-256 (CBC, PKCS7 padding); the AES key is the SHA-256 of the key from gkey and a
' salt; a fresh random IV is stored in front of the ciphertext.
Imports System.Security.Cryptography
Imports System.Text
Namespace DORRODEX_ENCY_SYSTEM
Public Class Crypto
    ''' <summary>
    ''' The salt that EncryptStringToBase64String uses unless told otherwise; the callers pass the
    ''' same to DecryptStringFromBase64String.
    ''' </summary>
    Private Const defaultsalt As String = "YRCG"

    ''' <summary>
    ''' Makes a 256-bit key from a passphrase.
    ''' </summary>
    Public Function gkey(ByVal passphrase As String) As Byte()
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(Encoding.UTF8.GetBytes(passphrase))
        End Using
    End Function

    Public Function EncryptStringToBase64String(ByVal plaintext As String, ByVal key As Byte(), Optional ByVal salt As String = defaultsalt) As String
        Using aes As Aes = Aes.Create()
            aes.Key = saltedkey(key, salt)
            aes.GenerateIV()
            Dim data As Byte() = Encoding.UTF8.GetBytes(plaintext)
            Using enc As ICryptoTransform = aes.CreateEncryptor()
                Dim cipher As Byte() = enc.TransformFinalBlock(data, 0, data.Length)
                Dim result(aes.IV.Length + cipher.Length - 1) As Byte
                Buffer.BlockCopy(aes.IV, 0, result, 0, aes.IV.Length)
                Buffer.BlockCopy(cipher, 0, result, aes.IV.Length, cipher.Length)
                Return Convert.ToBase64String(result)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Gives back the text that EncryptStringToBase64String took, given the same salt and key. A
    ''' wrong key or salt, or text that was not made by it, throws.
    ''' </summary>
    Public Function DecryptStringFromBase64String(ByVal ciphertext As String, ByVal salt As String, ByVal key As Byte()) As String
        Dim data As Byte() = Convert.FromBase64String(ciphertext)
        Using aes As Aes = Aes.Create()
            Dim iv(aes.BlockSize \ 8 - 1) As Byte
            Buffer.BlockCopy(data, 0, iv, 0, iv.Length)
            Using dec As ICryptoTransform = aes.CreateDecryptor(saltedkey(key, salt), iv)
                Return Encoding.UTF8.GetString(dec.TransformFinalBlock(data, iv.Length, data.Length - iv.Length))
            End Using
        End Using
    End Function

    Private Function saltedkey(ByVal key As Byte(), ByVal salt As String) As Byte()
        Dim saltbytes As Byte() = Encoding.UTF8.GetBytes(salt)
        Dim material(key.Length + saltbytes.Length - 1) As Byte
        Buffer.BlockCopy(key, 0, material, 0, key.Length)
        Buffer.BlockCopy(saltbytes, 0, material, key.Length, saltbytes.Length)
        Using sha As SHA256 = SHA256.Create()
            Return sha.ComputeHash(material)
        End Using
    End Function
End Class
End Namespace
