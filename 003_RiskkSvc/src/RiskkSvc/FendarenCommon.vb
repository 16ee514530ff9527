Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Text

Imports ValmeLor

Namespace RiskkSvc
    Public Class FendarenCommon

        Public Shared ApplicationLanguage As String

        Public Shared Property ConnectionString() As String
            Get

                If String.IsNullOrEmpty(_connectionString) Then
                    Dim strConnStr As String = ""
                    Using objStreamReader As New System.IO.StreamReader(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Version.txt"))
                        strConnStr = objStreamReader.ReadToEnd()
                    End Using
                    _connectionString = strConnStr
                End If

                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Private Shared _connectionString As String
        Public Shared Function GetConnection() As SqlConnection
            Dim conn As New SqlConnection
            conn.ConnectionString = ConnectionString
            Return conn
        End Function

        Public Shared Function SqlDataEncryptionKey() As String
            Return "<SQL_DATA_ENCRYPTION_KEY>"
        End Function

        Public Shared Function EncryptConnectionString(ByVal Str As String) As String
            Return CCryptorEngine.Encrypt(Str, True, "<CONNECTION_STRING_ENCRYPTION_KEY>")
        End Function

        Private Shared Function DecryptConnectionString(ByVal Str As String) As String
            Return CCryptorEngine.Decrypt(Str, True, "<CONNECTION_STRING_ENCRYPTION_KEY>")
        End Function

        Public Shared Function EncryptString(input As String, key As String) As String
            Dim objRijndaelManaged As New RijndaelManaged()
            Dim objMD5CryptoServiceProvider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
            Dim bytHash(31), bytBuff() As Byte

            ' Create a hash key from the password - using MD5, so the 
            ' hash will always be 128bit which is good for AES since 
            ' valid key sizes are 128, 192 and 256 bits. 
            bytBuff = objMD5CryptoServiceProvider.ComputeHash(Encoding.ASCII.GetBytes(key))
            ' Create a 256 bit key (32 bytes) from the 128 bit MD5 hash.
            Array.Copy(bytBuff, 0, bytHash, 0, 16)
            Array.Copy(bytBuff, 0, bytHash, 15, 16)

            ' Set the secret key for the RijndaelManaged object
            objRijndaelManaged.Key = bytHash
            objRijndaelManaged.Mode = CipherMode.ECB

            ' Create our encryptor 
            Dim objCryptoTransform As ICryptoTransform = objRijndaelManaged.CreateEncryptor
            bytBuff = Encoding.ASCII.GetBytes(input)

            Return Convert.ToBase64String(objCryptoTransform.TransformFinalBlock(bytBuff, 0, bytBuff.Length))
        End Function

        ' Symmetric Decryption Of Supplied Data With Supplied Key
        Public Shared Function DecryptString(input As String, key As String) As String
            Dim objRijndaelManaged As New RijndaelManaged()
            Dim objMD5CryptoServiceProvider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
            Dim bytHash(31), bytBuff() As Byte
            Dim strOutput As String = ""

            Try

                ' Create a hash key from the password - using MD5, so the 
                ' hash will always be 128bit which is good for AES since 
                ' valid key sizes are 128, 192 and 256 bits. 
                bytBuff = objMD5CryptoServiceProvider.ComputeHash(Encoding.ASCII.GetBytes(key))
                ' Create a 256 bit key (32 bytes) from the 128 bit MD5 hash.
                Array.Copy(bytBuff, 0, bytHash, 0, 16)
                Array.Copy(bytBuff, 0, bytHash, 15, 16)

                ' Set the secret key for the RijndaelManaged object
                objRijndaelManaged.Key = bytHash
                objRijndaelManaged.Mode = CipherMode.ECB

                ' Create our decryptor 
                Dim objCryptoTransform As ICryptoTransform = objRijndaelManaged.CreateDecryptor
                bytBuff = Convert.FromBase64String(input)
                Dim bytArray As Byte() = objCryptoTransform.TransformFinalBlock(bytBuff, 0, bytBuff.Length)
                strOutput = Encoding.ASCII.GetString(bytArray)
            Catch ex As Exception

            End Try

            Return strOutput
        End Function

    End Class
End Namespace
