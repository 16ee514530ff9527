Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Reversible text encryption (Triple DES, ECB, PKCS7 padding) with the text given as Base64.
''' With v_bUseHashing the key is the MD5 hash of v_sKey, so any key text serves; without it the
''' UTF-8 bytes of v_sKey are the key itself and must be 16 or 24 bytes long.
''' </summary>
Public Class CCryptorEngine

    Public Shared Function Encrypt(ByVal v_sText As String, ByVal v_bUseHashing As Boolean, ByVal v_sKey As String) As String
        Dim l_bytText() As Byte = Encoding.UTF8.GetBytes(v_sText)
        Using l_oTripleDES As TripleDES = CreateTripleDES(v_bUseHashing, v_sKey), l_oTransform As ICryptoTransform = l_oTripleDES.CreateEncryptor()
            Return Convert.ToBase64String(l_oTransform.TransformFinalBlock(l_bytText, 0, l_bytText.Length))
        End Using
    End Function

    Public Shared Function Decrypt(ByVal v_sCipherText As String, ByVal v_bUseHashing As Boolean, ByVal v_sKey As String) As String
        Dim l_bytCipher() As Byte = Convert.FromBase64String(v_sCipherText)
        Using l_oTripleDES As TripleDES = CreateTripleDES(v_bUseHashing, v_sKey), l_oTransform As ICryptoTransform = l_oTripleDES.CreateDecryptor()
            Return Encoding.UTF8.GetString(l_oTransform.TransformFinalBlock(l_bytCipher, 0, l_bytCipher.Length))
        End Using
    End Function

    Private Shared Function CreateTripleDES(ByVal v_bUseHashing As Boolean, ByVal v_sKey As String) As TripleDES
        Dim l_oTripleDES As New TripleDESCryptoServiceProvider()
        If v_bUseHashing Then
            Using l_oMD5 As New MD5CryptoServiceProvider()
                l_oTripleDES.Key = l_oMD5.ComputeHash(Encoding.UTF8.GetBytes(v_sKey))
            End Using
        Else
            l_oTripleDES.Key = Encoding.UTF8.GetBytes(v_sKey)
        End If
        l_oTripleDES.Mode = CipherMode.ECB
        l_oTripleDES.Padding = PaddingMode.PKCS7
        Return l_oTripleDES
    End Function

End Class
