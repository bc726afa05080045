Imports System.Text
Imports System.IO
Imports System.Security.Cryptography


Public NotInheritable Class Crypto
    'Variabile Privata 
    Private TripleDes As TripleDESCryptoServiceProvider
    'Funzioni Particolari 
    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim sha1 As New SHA1CryptoServiceProvider
        'Questa funzione prende la nostra chiave,
        'ne calcola l'hash SHA1 e lo adatta alla lunghezza richiesta per la Triple DES Key o l'Initialisation vector 
        Dim Hash() As Byte = Encoding.Unicode.GetBytes(key)
        Hash = sha1.ComputeHash(Hash)

        ReDim Preserve Hash(length - 1)
        Return Hash
    End Function

    Sub New(ByVal key As String)
        'Inizializza il gestore Triple DES 
        TripleDes = New TripleDESCryptoServiceProvider
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8) 'Nessuna stringa 
    End Sub

    'Metodi Pubblici 

    Public Function EncryptData( _
    ByVal textinput As String) As String
        'Converte la stringa in un Byte Array 
        Dim plaintext() As Byte = System.Text.Encoding.Unicode.GetBytes(textinput)

        'Crea il codificatore oggetto per il nostro stream 
        Dim ms As New MemoryStream
        Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), _
        CryptoStreamMode.Write)

        'Scrive il CypherText finale come Byte Array 
        encStream.Write(plaintext, 0, plaintext.Length)

        encStream.FlushFinalBlock()
        'Ritorniamo il risultato come una stringa Base64.
        Return Convert.ToBase64String(ms.ToArray)

    End Function
    Function DecryptData( ByVal encryptedtext As String) As String
        'Trasforma la stringa in Byte Array 
        Dim encryptedData() As Byte = Convert.FromBase64String(encryptedtext)
        'Crea il decodificatore di flusso 
        Dim ms As New MemoryStream
        Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)
        If encryptedtext > "" Then
            decStream.Write(encryptedData, 0, encryptedData.Length)

            decStream.FlushFinalBlock()
        End If
        'Ritorna il risultato come stringa 
        Return System.Text.Encoding.Unicode.GetString(ms.ToArray)
    End Function
End Class
