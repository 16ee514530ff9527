' Round-trips one text through CCryptorEngine.Encrypt and Decrypt, with and without key hashing,
' checking that the cipher differs from the text and decrypts back to it.
Imports ValmeLor

Public Class CCryptorEngineTests

    <Theory>
    <InlineData(True, "any key text")>
    <InlineData(False, "a 24-byte key, as is ...")>
    Public Sub Decrypt_GivesBackTheEncryptedText(v_bUseHashing As Boolean, v_sKey As String)
        Dim l_sCipher As String = CCryptorEngine.Encrypt("01/02/2024 10:30:00@@@USER01###secret", v_bUseHashing, v_sKey)
        Assert.NotEqual("01/02/2024 10:30:00@@@USER01###secret", l_sCipher)
        Assert.Equal("01/02/2024 10:30:00@@@USER01###secret", CCryptorEngine.Decrypt(l_sCipher, v_bUseHashing, v_sKey))
    End Sub

End Class
