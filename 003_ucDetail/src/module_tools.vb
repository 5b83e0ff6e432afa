Imports System
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Module module_tools
#Region "Verschlüsselung"

    Public Function Encrytp_Rijndael(ByVal Eingabe As String) As String
        Dim verschlüsselt As String = ""
        '        Mit dieser Methode werden die Daten, welche über die Leitung gehen 
        '        verschlüsselt. Dabei wird der Rijndael-Verschlüsselungsalgorithmus verwendet.

        Dim intArrayLen As Integer
        'Create the managed Rijndael cipher object.
        Dim objRijndael As RijndaelManaged = New RijndaelManaged() ' Erzeugt die entsprechende Klasse.
        'Convert the cookie string to an array of bytes.
        Dim cookieBytes() As Byte ' Verschlüsselung
        Dim entcookieBytes() As Byte ' Verschlüsselung
        'Create an MD5CryptoServiceProvider object to generate a key for Rijndael.
        Dim md5 As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        'Compute the key from the key string and use it for
        'the Key property of RijndaelManaged object.
        Dim bKey() As Byte
        bKey = md5.ComputeHash(Encoding.UTF8.GetBytes("ENCRYPTION_KEY_PLACEHOLDER")) ' Hashwert berechnen und zurückgeben
        md5.Clear()
        objRijndael.Key = bKey
        'Generate an initialization vector (IV) for the RijndaelManaged cipher object.
        objRijndael.GenerateIV() ' Erzeugt einen Zufallsvektor, welcher bei der Verschlüsselung und Entschlüsselung verwendet wird.
        Dim G() As Byte = objRijndael.IV ' InitialisierungsVektor
        Dim w As MemoryStream = New MemoryStream()
        Dim u As CryptoStream ' Verschlüsselung
        'Write the initialization vector byte array to the stream without
        'encrypting it.
        w.Write(G, 0, G.Length)
        'Create an encryptor to perform the stream transform.
        'Then create a CryptoStream to write the data to the
        'MemoryStream through the encryptor.
        u = New CryptoStream(w, objRijndael.CreateEncryptor(), CryptoStreamMode.Write)
        'First, convert the string to a byte array.
        cookieBytes = Encoding.UTF8.GetBytes(Eingabe)
        'Write the array of encrypted bytes to the memory stream.
        u.Write(cookieBytes, 0, cookieBytes.Length)
        'Be sure to flush the final block of bytes out of the encrypting stream.
        u.FlushFinalBlock()
        'Convert the encrypted data to a byte array.
        entcookieBytes = w.ToArray()
        'Convert the byte array to a Base64 string.
        verschlüsselt = Convert.ToBase64String(entcookieBytes)
        Return verschlüsselt
    End Function


    Public Function Decrytp_Rijndael(ByVal Eingabe As String)
        Dim entschlüsselt As String = ""
        Dim pn As Integer
        ' Mit dieser Methode werden die Antworten wieder Entschlüsselt.
        Dim intArrayLen As Integer = 16 ' IV precedes the encrypted data.
        Dim objRijndael As RijndaelManaged = New RijndaelManaged()
        Dim u As CryptoStream ' Entschlüsselung
        'Create an MD5CryptoServiceProvider object to generate a key for Rijndael.
        'Compute the key from the key-string defined in the source.
        Dim cookieBytes() As Byte
        Dim entcookieBytes() As Byte
        Dim md5 As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim bKey() As Byte = md5.ComputeHash(Encoding.UTF8.GetBytes("ENCRYPTION_KEY_PLACEHOLDER"))
        md5.Clear()
        ' Das übergebene Parameter in ein Array konvertiert
        entcookieBytes = Convert.FromBase64String(Eingabe)
        Dim w As MemoryStream = New MemoryStream(entcookieBytes)
        'Extract the IV from the encrypted string.
        Dim bIV(15) As Byte
        'The IV was written first by the encryption method.
        w.Read(bIV, 0, intArrayLen)
        'Set the IV property for the Rijndael object, noting that the IV
        'length is the same as the block size.
        objRijndael.IV = bIV
        'Set the Key for the Rijndael object to the key computed from the
        'key string in the source code.
        objRijndael.Key = bKey
        'Create a decryptor to perform the stream transform.
        u = New CryptoStream(w, objRijndael.CreateDecryptor(), CryptoStreamMode.Read)
        'Declare a new byte array to receive the decrypted data.
        'The decrypted data cannot be larger than the encrypted data.
        ReDim cookieBytes(w.Length - intArrayLen)
        'Read the byte array in the crypto stream.
        pn = u.Read(cookieBytes, 0, cookieBytes.Length)
        'Convert the decrypted bytes to a string.
        entschlüsselt = System.Text.Encoding.UTF8.GetString(cookieBytes, 0, pn)
        'Clean up the cryptographic objects.
        u.Close()
        objRijndael.Clear()
        Return entschlüsselt

    End Function
#End Region


End Module
